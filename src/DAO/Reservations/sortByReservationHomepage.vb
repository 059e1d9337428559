''' <summary>
''' Orders homepage reservation panel rows by the property named (t_startingProperty).
''' </summary>
Public Class sortByReservationHomepage
    Inherits sortByProperty(Of DTO.Reservations.reservationPanelHomepageDTO)

    Public Sub New(ByVal sortProperty As String)
        MyBase.New(sortProperty)
    End Sub
End Class
