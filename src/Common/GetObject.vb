''' <summary>
''' GetObject for the program. There is no COM here: a moniker such as "winmgmts://localhost" names,
''' before its colon, the ProgId of one of the program's own classes (or its libraries'), which
''' CreateObject makes. Like CreateObject, this sits in the root namespace, so every bare GetObject
''' in the program comes here instead of to Microsoft.VisualBasic.Interaction.
''' </summary>
Public Module ObjectMonikers

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If [Class] <> "" Then Return CreateObject([Class])
        Dim colon As Integer = PathName.IndexOf(":"c)
        Return CreateObject(If(colon > 0, PathName.Substring(0, colon), PathName))
    End Function

End Module
