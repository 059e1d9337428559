Option Strict Off
Option Explicit On

Namespace renvelixWS

    ''' <summary>
    ''' Each entry is written as an "int" element, as iTakeOutWS.ArrayOfInt is for its service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfInt", [Namespace]:="http://www.renvelix.example/renvelix", ItemName:="int"),  _
     System.SerializableAttribute()>  _
    Public Class ArrayOfInt
        Inherits System.Collections.Generic.List(Of Integer)

    End Class
End Namespace
