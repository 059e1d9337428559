Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Staff

''' <summary>
''' Drives staffDAOImpl directly, without any screen: staff records, roster shifts and clock-ins.
''' Each test ends by checking that no database error was logged while it ran.
''' </summary>
Public Class StaffTests
    ''' <summary>frmMaintainStaff.btnSave: add, read back, update a staff member.</summary>
    <Fact>
    Public Sub StaffIsAddedReadBackAndUpdated()
        ' The last error is taken before any DAO call, so Db.ErrorsSince can show at the end that
        ' none of these calls logged one.
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New staffDAOImpl
        Dim name = Db.Unique("Cook")
        ' Every field is filled so the read-back can check a few of them, among them the second
        ' category and a fractional wage.
        Dim s As New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Chef", .t_wagesProperty = 25.5, .T_passProperty = 4321,
            .t_adminProperty = 0, .t_defaultProperty = 1, .t_phoneProperty = "0400111222", .t_priorityProperty = 2, .t_dayProperty = 3,
            .t_monthProperty = 4, .t_yearProperty = 1985, .t_catProperty = 1, .t_sub_catProperty = 2, .t_cat_2Property = 3,
            .t_sub_cat_2Property = 4, .t_fromProperty = 9, .t_from_2Property = 17, .t_untilProperty = 15, .t_until_2Property = 22}
        dao.setDefault()
        ' addStaff returns 1 when it succeeds. getLastStaff then reads the newest member, which is
        ' this one as long as no other staff is added in between.
        Assert.Equal(1, dao.addStaff(s))
        Dim added = dao.getLastStaff()
        Assert.Equal(name, added.t_nameProperty)
        Assert.Equal(3, added.t_cat_2Property)
        Assert.Equal(25.5, added.t_wagesProperty)

        added.t_positionProperty = "Head Chef"
        added.t_wagesProperty = 30
        Assert.Equal(1, dao.updateStaff(added))
        ' The "Staff ID" lookup takes the ID as text and must find exactly one member, carrying
        ' the updated position and wage.
        Dim found = dao.getStaff(CStr(added.t_staffIDProperty), "Staff ID")
        Assert.Single(found)
        Assert.Equal("Head Chef", found(0).t_positionProperty)
        Assert.Equal(30.0, found(0).t_wagesProperty)
        ' The name search gets only the part of the unique name from its sixth character,
        ' upper-cased, so it must match on part of a name and ignore case.
        Assert.Contains(dao.getStaff(name.Substring(5).ToUpper(), "Staff Name"), Function(x) x.t_staffIDProperty = added.t_staffIDProperty)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmAddRoster and frmRoster: a shift added for today shows in the week and in today's roster.</summary>
    <Fact>
    Public Sub RosterShiftIsAddedAndShown()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New staffDAOImpl
        Dim s As New staffDTO With {.t_nameProperty = Db.Unique("Waiter"), .t_positionProperty = "Floor", .t_phoneProperty = "0400333444"}
        dao.addStaff(s)
        Dim id = dao.getLastStaff().t_staffIDProperty
        Dim today = Now.Date
        ' The shift's start and end are passed as plain numbers and read back unchanged below.
        Assert.Equal(1, dao.addRoster(id, 900, 1700, today))
        ' The week asked for begins two days before today and still takes in today's shift.
        Dim week = dao.getStaffRosterFor(today.AddDays(-2), id)
        Assert.Single(week)
        Assert.Equal(900, week(0).t_fromProperty)
        Assert.Equal(1700, week(0).t_toProperty)
        Assert.Equal(today, week(0).t_dateProperty.Date)
        Assert.Contains(dao.getTodayRoster(today), Function(x) x.t_staffIDProperty = id)
        Assert.Contains(dao.getRosterForWeek(today), Function(x) x.t_staffIDProperty = id)
        ' The shift is deleted and today's roster for the member is checked empty, so later runs
        ' don't find it.
        Assert.Equal(1, dao.deleteRoster(id, today))
        Assert.Empty(dao.getTodayRosterFor(today, id))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMain clock in / clock out on the login screen.</summary>
    <Fact>
    Public Sub StaffClocksInAndOut()
        Db.Ready()
        Dim since = Db.LastError()
        Dim dao As New staffDAOImpl
        Dim name = Db.Unique("Barista")
        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Bar", .T_passProperty = 5555})
        Dim id = dao.getStaffID(name)
        Assert.True(id > 0)
        ' ClockIn and ClockOut take no staff argument and act for frmMain's current staff. It is
        ' set here and reset in Finally so later tests don't inherit it.
        JALRATIX.frmMain.theStaffID = id
        JALRATIX.frmMain.theStaffName = name
        Try
            ' checkClock gives 0 before any clock-in, 1 while clocked in and 2 after clocking out.
            Assert.Equal(0, dao.checkClock(id))
            Assert.Equal(1, dao.ClockIn())
            Assert.Equal(1, dao.checkClock(id))
            Assert.Contains(dao.getAllClockedIn(), Function(x) x.t_nameProperty = name)
            Assert.Equal(1, dao.ClockOut())
            Assert.Equal(2, dao.checkClock(id))
        Finally
            JALRATIX.frmMain.theStaffID = 0
            JALRATIX.frmMain.theStaffName = ""
        End Try
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
