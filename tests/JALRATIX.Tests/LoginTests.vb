''' <summary>
''' Checks the staff DAO directly after Program.Start: the seeded PIN 1234 must return a staff
''' member with a positive ID, and PIN 987654 must return Nothing or an ID of 0.
''' </summary>
Public Class LoginTests
    <Fact>
    Public Sub StaffPinLogsInAndWrongPinIsRefused()
        Program.Start()
        Dim dao As New JALRATIX.DAO.Staff.staffDAOImpl()
        Dim admin = dao.staffLogin(1234)
        Assert.NotNull(admin)
        Assert.True(admin.t_staffIDProperty > 0)
        Dim nobody = dao.staffLogin(987654)
        Assert.True(nobody Is Nothing OrElse nobody.t_staffIDProperty = 0)
    End Sub
End Class
