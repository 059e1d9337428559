''' <summary>
''' Orders reservation report rows by the property named (ID).
''' </summary>
Public Class sortByReservationNewCaldavel
    Inherits sortByProperty(Of DTO.Reservations.reservationReportNewDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
