''' <summary>
''' Orders reservation panel rows by the property named (t_startingProperty).
''' </summary>
Public Class sortByReservationNew
    Inherits sortByProperty(Of DTO.Reservations.reservationPanelDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
