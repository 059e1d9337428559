''' <summary>
''' Orders a list by the property whose name is given to the constructor. Values that both read as
''' numbers are compared as numbers (so "10" comes after "9"); anything else is compared as text.
''' The named comparers (sortCartItems, sortLoyalty, sortByReservation...) are this for one DTO.
''' </summary>
Public Class sortByProperty(Of T)
    Implements IComparer(Of T)

    Private sortProperty As String

    Public Sub New(ByVal sortProperty As String)
        Me.sortProperty = sortProperty
    End Sub

    Public Function Compare(ByVal x As T, ByVal y As T) As Integer Implements IComparer(Of T).Compare
        Dim theProperty As Reflection.PropertyInfo = GetType(T).GetProperty(sortProperty)
        Dim a As Object = theProperty.GetValue(x, Nothing)
        Dim b As Object = theProperty.GetValue(y, Nothing)
        If IsNumeric(a) And IsNumeric(b) Then
            Return CDbl(a).CompareTo(CDbl(b))
        End If
        Return String.Compare(CStr(a), CStr(b), StringComparison.CurrentCulture)
    End Function
End Class
