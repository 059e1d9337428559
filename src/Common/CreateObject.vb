Imports System.Reflection
Imports System.Runtime.InteropServices

''' <summary>
''' CreateObject for the program. There is no COM here, so the object a ProgId names is one of the
''' program's own classes (or its libraries'): the class whose ProgId attribute or full name is
''' that ProgId. This module sits in the root namespace, so every bare CreateObject in the program
''' comes here instead of to Microsoft.VisualBasic.Interaction.
''' </summary>
Public Module ObjectFactory

    Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
        Dim assemblies As New List(Of Assembly)(AppDomain.CurrentDomain.GetAssemblies())
        Try
            Dim stubs As Assembly = Assembly.Load("Stubs.Libraries")
            If Not assemblies.Contains(stubs) Then assemblies.Add(stubs)
        Catch ex As Exception
        End Try

        For Each asm As Assembly In assemblies
            Dim types As Type()
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types
            End Try
            For Each t As Type In types
                If t Is Nothing OrElse Not t.IsClass OrElse t.IsAbstract Then Continue For
                Dim progIdAttr As ProgIdAttribute = Nothing
                Try
                    progIdAttr = CType(Attribute.GetCustomAttribute(t, GetType(ProgIdAttribute), False), ProgIdAttribute)
                Catch ex As Exception
                End Try
                If (progIdAttr IsNot Nothing AndAlso String.Equals(progIdAttr.Value, ProgId, StringComparison.OrdinalIgnoreCase)) _
                    OrElse String.Equals(t.FullName, ProgId, StringComparison.OrdinalIgnoreCase) Then
                    Return Activator.CreateInstance(t)
                End If
            Next
        Next

        Throw New Exception("Cannot create ActiveX component.")
    End Function

End Module
