''' <summary>
''' Orders reservation report rows by the property named (Starting).
''' </summary>
Public Class sortByReservation
    Inherits sortByProperty(Of DTO.Reservations.reservationReportDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
