Imports JALRATIX
Imports JALRATIX.Common
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Staff

''' <summary>
''' The till's start, the login keypad and clock-in/clock-out, through frmMain's own
''' buttons on the till's UI thread (Till.Run). Each test adds its own staff member and PIN, and
''' leaves the seeded admin (PIN 1234) logged in on the floor as it found it.
''' </summary>
Public Class FrontLoginTests

    ''' <summary>
    ''' One shared generator supplies every PIN drawn in this class.
    ''' </summary>
    Private Shared ReadOnly pins As New Random()

    ''' <summary>A staff member as the staff screen saves one; returns the ID, sets the PIN.</summary>
    Private Shared Function newStaff(ByVal prefix As String, ByRef pin As String, Optional ByRef name As String = Nothing, Optional ByVal admin As Integer = 0,
                                     Optional ByVal menu As Integer = 1, Optional ByVal category As Integer = 1,
                                     Optional ByVal menu2 As Integer = 1, Optional ByVal category2 As Integer = 1,
                                     Optional ByVal fromHour As Integer = 0, Optional ByVal untilHour As Integer = 0,
                                     Optional ByVal fromHour2 As Integer = 0, Optional ByVal untilHour2 As Integer = 0) As Integer
        ' The name comes from Db.Unique and is handed back through ByRef name, so callers can find
        ' this member's clock rows. The PIN goes back through ByRef pin.
        Dim dao As New staffDAOImpl
        name = Db.Unique(prefix)
        ' Next excludes its upper bound, so test PINs are six digits from 600000 to 999998. They
        ' are stored as an integer in T_pass.
        pin = CStr(pins.Next(600000, 999999))
        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Floor", .T_passProperty = CInt(pin), .t_adminProperty = admin,
            .t_catProperty = menu, .t_sub_catProperty = category, .t_cat_2Property = menu2, .t_sub_cat_2Property = category2,
            .t_fromProperty = fromHour, .t_untilProperty = untilHour, .t_from_2Property = fromHour2, .t_until_2Property = untilHour2})
        ' The lookup by name finds exactly this new row, because the name is unique.
        Return dao.getStaffID(name)
    End Function

    ''' <summary>Logs out from the floor and types the PIN on the start keypad.</summary>
    Private Shared Sub typePin(ByVal pin As String)
        ' Logging out from the floor first puts the start keypad on screen. Every call therefore
        ' starts from a fresh keypad, which is why each clock action below types the PIN again.
        Dim m = Till.Main
        Till.Click(m.btnLogoutFromFloor)
        Dim keys() As Button = {m.btn_0_Login_New, m.btn_1_Login_New, m.btn_2_Login_New, m.btn_3_Login_New, m.btn_4_Login_New,
                                m.btn_5_Login_New, m.btn_6_Login_New, m.btn_7_Login_New, m.btn_8_Login_New, m.btn_9_Login_New}
        For Each c As Char In pin
            ' The digit's character code minus that of "0" gives the key's index: "7" selects
            ' keys(7). A character outside 0–9 falls outside the array and throws.
            Till.Click(keys(AscW(c) - AscW("0"c)))
        Next
    End Sub

    Private Shared Sub adminBack()
        ' Logging the seeded admin back in restores the state the class summary says each test
        ' leaves behind.
        typePin("1234")
        Till.Click(Till.Main.btnLogin_Login_New)
    End Sub

    Private Shared Function shiftsToday(ByVal list As List(Of staffDTO), ByVal name As String) As Integer
        ' The count is this member's rows only, because the name is unique.
        Return list.Where(Function(x) x.t_nameProperty = name).Count()
    End Function

    <Fact>
    Public Sub StartShowsTheTrialNoticeThenTheKeypad()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Assert.True(m.Visible)
                     ' The free version is expected both before and after checkIfTrial, so
                     ' re-checking the licence must not change it.
                     Assert.Equal(1, Constants.isTrial)
                     Try
                         ' Every start (frmStartup.doLaunchPOS, frmMain's Load) checks the licence again.
                         m.checkIfTrial()
                         Assert.Equal(1, Constants.isTrial)
                         ' Panels are shown by placing them below x 1000 and hidden by moving them
                         ' beyond it. The checks read Location for that reason.
                         Assert.True(m.xPanel_Trial.Location.X < 1000)
                         Assert.True(m.lnkBuyNow.Visible)
                         ' "Buy now" hands the shop's page to the desktop's opener; the till stays up.
                         Screens.Follow(m.lnkBuyNow)
                         Assert.True(m.Visible)
                         ' Dismissing the notice moves the trial panel off screen and brings the
                         ' login keypad on.
                         Till.Click(m.btnOkayGotIt)
                         Assert.True(m.xPanel_Trial.Location.X > 1000)
                         Assert.True(m.xPanel_LoginFirst.Location.X < 1000)
                         Assert.Equal(1, Constants.isTrial)
                     Finally
                         ' The admin is logged back in even when an assertion above fails.
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub PinLogsInOnTheStaffsDefaultPage()
        Dim pin As String = Nothing
        Dim product As String = Db.Unique("Soup")
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' Menu 3, category 5 is homepage column 17.
                     TillData.PutOnButton(TillData.NewProduct(product, "Login Test", 9), product, 17, 1)
                     ' The cache is reloaded so the till sees the new button before anyone logs
                     ' in.
                     Till.ReloadCache()
                     ' Menu 3, category 5 is this member's first default page.
                     Dim id = newStaff("Host", pin, menu:=3, category:=5)
                     Try
                         typePin(pin)
                         Till.Click(m.btnLogin_Login_New)
                         Assert.Equal(id, frmMain.theStaffID)
                         Assert.Equal(1, Constants.isLoggedIn)
                         Assert.True(m.xPanel_Floor.Visible)
                         ' The floor panel's on-screen position is (15, 20), the same spot the
                         ' other panels use when shown.
                         Assert.Equal(New Point(15, 20), m.xPanel_Floor.Location)
                         Assert.True(m.xPanel_LoginFirst.Location.X > 1000)
                         ' DimGray marks the selected menu and category, which shows that login
                         ' opened the member's default page.
                         Assert.Equal(Color.DimGray, m.btn_left_cat_3.BackColor)
                         Assert.Equal(Color.DimGray, m.btn_cat_5.BackColor)
                         Assert.Equal(product, m.btn_pro_1.Text)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub WrongPinIsRefused()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim pin As String = "0" & CStr(pins.Next(100000, 199999))
                     Assert.Equal(0, New staffDAOImpl().staffLogin(CInt(pin)).t_staffIDProperty)
                     Try
                         typePin(pin)
                         Till.Click(m.btnLogin_Login_New)
                         ' A refused PIN shows the wrong-password label, leaves theStaffID at 0
                         ' and keeps the keypad on screen.
                         Assert.True(m.lblWrongPass_Login_New.Visible)
                         Assert.Equal(0, frmMain.theStaffID)
                         Assert.True(m.xPanel_LoginFirst.Location.X < 1000)
                         Assert.False(m.xPanel_Floor.Visible)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClockInAndClockOutEachRecordARow()
        Dim pin As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim dao As New staffDAOImpl
                     Dim name As String = Nothing
                     Dim id = newStaff("Runner", pin, name)
                     Try
                         typePin(pin)
                         Till.Click(m.btnClockIn_Login_New)
                         Assert.Equal(1, dao.checkClock(id))
                         Assert.Equal(1, shiftsToday(dao.getAllClockedIn(), name))
                         Assert.Contains("clocked in", m.lblClock_Login_New.Text)

                         typePin(pin)
                         Till.Click(m.btnClockOut_Login_New)
                         Assert.Equal(2, dao.checkClock(id))
                         Assert.Equal(1, shiftsToday(dao.getAllClockedOut(), name))
                         Assert.Contains("clocked out", m.lblClock_Login_New.Text)
                         ' Clocking is not a login.
                         Assert.Equal(0, frmMain.theStaffID)
                         Assert.True(m.xPanel_LoginFirst.Location.X < 1000)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClockingInTwiceIsRefused()
        Dim pin As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim dao As New staffDAOImpl
                     Dim name As String = Nothing
                     newStaff("Barback", pin, name)
                     Try
                         typePin(pin)
                         Till.Click(m.btnClockIn_Login_New)
                         typePin(pin)
                         ' The second clock-in must be refused and still leave a single clock-in
                         ' row for the name.
                         Till.Click(m.btnClockIn_Login_New)
                         Assert.Contains("already clocked in", m.lblClock_Login_New.Text)
                         Assert.Equal(1, shiftsToday(dao.getAllClockedIn(), name))
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClockingOutWithoutClockingInIsRefused()
        Dim pin As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim dao As New staffDAOImpl
                     Dim name As String = Nothing
                     Dim id = newStaff("Porter", pin, name)
                     Try
                         typePin(pin)
                         Till.Click(m.btnClockOut_Login_New)
                         Assert.Contains("not clocked in", m.lblClock_Login_New.Text)
                         ' The refused clock-out records no row, and the member's clock state
                         ' stays 0.
                         Assert.Equal(0, shiftsToday(dao.getAllClockedOut(), name))
                         Assert.Equal(0, dao.checkClock(id))
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub WrongPinClocksNobodyIn()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim dao As New staffDAOImpl
                     ' The count is taken before typing, so any clock-in by the wrong PIN would
                     ' show as a difference.
                     Dim before = dao.getAllClockedIn().Count
                     Try
                         typePin("0" & CStr(pins.Next(100000, 199999)))
                         Till.Click(m.btnClockIn_Login_New)
                         Assert.True(m.lblWrongPass_Login_New.Visible)
                         Assert.Equal(before, dao.getAllClockedIn().Count)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub SecondShiftOpensTheSecondDefaultPage()
        Dim pin As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' Worked example of the Mod 24 wrap: at h = 23 the first shift runs 1 to 2
                     ' and the second runs 23 to 0.
                     Dim h As Integer = Now.Hour
                     ' The first shift starts two hours from now; the second one is on now.
                     Dim id = newStaff("Night", pin, menu:=1, category:=2, menu2:=2, category2:=6,
                                       fromHour:=(h + 2) Mod 24, untilHour:=(h + 3) Mod 24, fromHour2:=h, untilHour2:=(h + 1) Mod 24)
                     Try
                         typePin(pin)
                         Till.Click(m.btnLogin_Login_New)
                         Assert.Equal(id, frmMain.theStaffID)
                         ' The second shift's page (menu 2, category 6) must be selected, and the
                         ' first shift's menu 1 must not be.
                         Assert.Equal(Color.DimGray, m.btn_left_cat_2.BackColor)
                         Assert.Equal(Color.DimGray, m.btn_cat_6.BackColor)
                         Assert.NotEqual(Color.DimGray, m.btn_left_cat_1.BackColor)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub PosSettingsOpenForAdministratorsOnly()
        Dim pin As String = Nothing
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' The default admin flag of 0 makes this member a waiter.
                     newStaff("Waiter", pin)
                     Try
                         typePin(pin)
                         Till.Click(m.btnLogin_Login_New)
                         ' mainFunctions.restrictAccess takes the POS settings from a waiter's till.
                         Assert.False(m.btnPOSSettings.Enabled)
                     Finally
                         adminBack()
                     End Try
                     ' The free version's administrator has the POS settings.
                     Till.ClearDialogs()
                     ' Dialogs are cleared first, so the check below sees only what this click
                     ' opened as the admin.
                     Till.Click(m.btnPOSSettings)
                     Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmOptions"))
                 End Sub)
    End Sub

    ''' <summary>The start keypad: eleven digits (more than a PIN can hold) are refused like a wrong PIN.</summary>
    <Fact>
    Public Sub OverlongPinIsRefused()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Try
                         ' Eleven digits exceed the largest Int32, 2,147,483,647. The test expects
                         ' the same wrong-PIN outcome as for an unknown PIN.
                         typePin("12345678901")
                         Till.Click(m.btnLogin_Login_New)
                         Assert.True(m.lblWrongPass_Login_New.Visible)
                         Assert.Equal(0, frmMain.theStaffID)
                         Assert.False(m.xPanel_Floor.Visible)
                     Finally
                         adminBack()
                     End Try
                 End Sub)
    End Sub
End Class
