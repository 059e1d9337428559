''' <summary>
''' Orders loyalty report rows by the printCustomerLoyaltyReportDTO property named (Invoice).
''' </summary>
Public Class sortLoyalty
    Inherits sortByProperty(Of DTO.Printing.printCustomerLoyaltyReportDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
