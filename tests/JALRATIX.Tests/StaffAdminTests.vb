Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Staff

''' <summary>
''' The back office's staff jobs beside the staff record: wage advances (frmAdvancesWages) and
''' the adjustment of today's clock-ins (frmAdjustClockIn).
''' </summary>
Public Class StaffAdminTests

    ''' <summary>frmMaintainStaff (Staff > Modify) lnkAdvancedWages, frmAdvancesWages btnSave: the advances are stored and shown again.</summary>
    <Fact>
    Public Sub WageAdvancesAreSavedAndShownAgain()
        ' The member is added through the Add form, not the DAO, so its ID is then looked up by
        ' name; that ID feeds both the search answer and the DAO checks.
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Porter")
                        Screens.Menu(back.AddToolStripMenuItem)
                        Dim added = Screens.Forms.frmMaintainStaff
                        added.t_name.Text = name
                        added.t_position.Text = "Kitchen"
                        Screens.Press(added.btnSave)
                        Dim id = dao.getStaffID(name)
                        ' The answer is registered before Modify is opened, so the search form
                        ' that Modify shows is answered by picking this member by name and ID.
                        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, name, id))
                        Screens.Menu(back.ModifyToolStripMenuItem)
                        Dim f = Screens.Forms.frmMaintainStaff
                        ' This handler is set up before the link is followed. Inside it, a newly
                        ' added member's first level reads "0" before anything is typed.
                        Screens.Answer("frmAdvancesWages", Sub(a)
                                                               Dim w = CType(a, JALRATIX.frmAdvancesWages)
                                                               Assert.Equal("0", w.t_level1.Text)
                                                               w.t_level1.Text = "150"
                                                               w.t_level2.Text = "75.5"
                                                               Screens.Press(w.btnSave)
                                                           End Sub)
                        Screens.Follow(f.lnkAdvancedWages)
                        ' The DAO gives back five levels. The two typed values come back as 150
                        ' and 75.5, and the three untouched levels as 0.
                        Assert.Equal({150.0, 75.5, 0.0, 0.0, 0.0}, dao.getStaffAdvancedWages(id).ToArray())
                        Dim shown As String = Nothing
                        ' This second handler reads the first three levels and saves nothing, so
                        ' the text it sees is whatever the form loads from the stored advances.
                        Screens.Answer("frmAdvancesWages", Sub(a)
                                                               Dim w = CType(a, JALRATIX.frmAdvancesWages)
                                                               shown = w.t_level1.Text & " " & w.t_level2.Text & " " & w.t_level3.Text
                                                           End Sub)
                        Screens.Follow(f.lnkAdvancedWages)
                        f.Close()
                        ' The values are shown without trailing zeros and the untouched third
                        ' level as "0", so 150, 75.5 and nothing join into "150 75.5 0".
                        Assert.Equal("150 75.5 0", shown)
                    End Sub)
    End Sub

    ''' <summary>frmAdjustClockIn (Staff > Adjust Clock-In): a clock-in of today is put 30 minutes back and marked adjusted.</summary>
    <Fact>
    Public Sub ClockInIsPutBack()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Dishwasher")
                        ' Only the name matters later. The pass is drawn at random from a range.
                        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Kitchen", .T_passProperty = New Random().Next(500000, 599999)})
                        ' dao.ClockIn takes no staff argument and acts for frmMain's current
                        ' staff. The admin's ID and name are kept, the new member stands in for
                        ' the clock-in, and the admin is then put back so the adjustment is
                        ' recorded against the admin.
                        Dim admin = JALRATIX.frmMain.theStaffID
                        Dim adminName = JALRATIX.frmMain.theStaffName
                        JALRATIX.frmMain.theStaffID = dao.getStaffID(name)
                        JALRATIX.frmMain.theStaffName = name
                        dao.ClockIn()
                        JALRATIX.frmMain.theStaffID = admin
                        JALRATIX.frmMain.theStaffName = adminName
                        ' Single fails unless exactly one clock-in row carries this name. Its ID
                        ' and time are kept to compare after the adjustment.
                        Dim clockIn = Screens.Rows("select ID, t_date from staffClockInOut where t_staffName = @p0", name).Single()

                        Screens.Menu(back.AdjustClockInToolStripMenuItem)
                        Dim f = Screens.Forms.frmAdjustClockIn
                        ' The combo lists each staff entry as the name followed by " @:". Choosing
                        ' this member's entry shows Panel2, where the adjustment is entered; if
                        ' nothing matches, FindIndex gives -1 and no entry is selected.
                        f.cboAllStaff.SelectedIndex = f.cboAllStaff.Items.Cast(Of Object).ToList().FindIndex(Function(x) CStr(x).StartsWith(name & " @:"))
                        Assert.True(f.Panel2.Visible)
                        ' Index 0 is the direction that moves the time back, as the minus 30
                        ' minutes checked below shows.
                        f.cboBackOrForward.SelectedIndex = 0
                        f.t_minutes.Text = "30"
                        ' btnPrintReport is the button that applies the adjustment to the selected
                        ' clock-in.
                        Screens.Press(f.btnPrintReport)
                        Dim adjusted = Screens.Rows("select t_date, t_staffName from staffClockInOut where ID = @p0", clockIn(0)).Single()
                        ' A clock-in at 08:15 becomes 07:45. The row's staff name gains "
                        ' (Adjusted by " plus the admin's staff ID and a closing bracket.
                        Assert.Equal(CDate(clockIn(1)).AddMinutes(-30), CDate(adjusted(0)))
                        Assert.Equal(name & " (Adjusted by " & admin & ")", CStr(adjusted(1)))
                    End Sub)
    End Sub

    ''' <summary>frmAdvancesWages btnSave with a level left empty: the advances are stored, the empty level as 0.</summary>
    <Fact>
    Public Sub WageAdvanceLeftEmptyIsSavedAsNought()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Runner")
                        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Floor"})
                        Dim id = dao.getStaffID(name)
                        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, name, id))
                        Screens.Menu(back.ModifyToolStripMenuItem)
                        Dim f = Screens.Forms.frmMaintainStaff
                        Screens.Answer("frmAdvancesWages", Sub(a)
                                                               Dim w = CType(a, JALRATIX.frmAdvancesWages)
                                                               w.t_level1.Text = "120"
                                                               ' Level 2 is cleared to check that an empty entry is
                                                               ' saved rather than refused.
                                                               w.t_level2.Text = ""
                                                               Screens.Press(w.btnSave)
                                                           End Sub)
                        Screens.Follow(f.lnkAdvancedWages)
                        f.Close()
                        ' Only level 1 holds a value. The emptied level and the three untouched
                        ' ones all read 0.
                        Assert.Equal({120.0, 0.0, 0.0, 0.0, 0.0}, dao.getStaffAdvancedWages(id).ToArray())
                    End Sub)
    End Sub
End Class
