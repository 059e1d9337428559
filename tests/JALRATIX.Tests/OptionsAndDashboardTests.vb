Imports JALRATIX.DAO.simplyTouchForTakeaway

''' <summary>
''' The POS options (back office, Tools > POS Options) kept as saved, and the dashboard's
''' top products and categories under their headings.
''' </summary>
Public Class OptionsAndDashboardTests

    ''' <summary>Settings: two happy-hour boxes and the scale (Yes, COM3, 9600) saved are shown ticked and set when Settings is opened again.</summary>
    <Fact>
    Public Sub HappyHourAndScaleAreKept()
        Dim st As New simplyTouchDAOImpl
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim hours = st.getHappyHour(0).OrderBy(Function(h) h.t_dayProperty).ToList()
                        Dim scale = st.getScaleSettings()
                        Try
                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            Dim f = Screens.Forms.frmOptions
                            f.chk_1_1.Checked = True
                            f.chk_3_15.Checked = True
                            f.cboScale.SelectedItem = "Yes"
                            f.t_portName.Text = "COM3"
                            f.t_baudRate.Text = "9600"
                            Screens.Press(f.btnOK)

                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            f = Screens.Forms.frmOptions
                            Assert.True(f.chk_1_1.Checked)
                            Assert.True(f.chk_3_15.Checked)
                            Assert.False(f.chk_2_1.Checked)
                            Assert.Equal("Yes", f.cboScale.SelectedItem)
                            Assert.Equal("COM3", f.t_portName.Text)
                            Assert.Equal("9600", f.t_baudRate.Text)
                            f.Close()
                        Finally
                            If hours.Count = 7 Then st.updateHappyHour(hours)
                            If scale.Count = 1 Then st.updateScaleSettings(scale(0))
                            JALRATIX.Common.Constants.isScaleEnabled = 0
                        End Try
                    End Sub)
    End Sub

    ''' <summary>A start reads the happy hours and the scale as Settings stored them: the seven days are loaded and a weighed product asks for its weight.</summary>
    <Fact>
    Public Sub StartLoadsHappyHoursAndScale()
        Dim st As New simplyTouchDAOImpl
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Scale Prawns")
                     Dim prawns = TillData.NewProduct(name, "Scale Test", 30)
                     Till.Scalar("update products set t_scale = 1 where t_productID = @p0", prawns)
                     ' Menu 1, category 5 is homepage column 5.
                     TillData.PutOnButton(prawns, name, 5, 1)
                     Till.ReloadCache()
                     Dim scale = st.getScaleSettings()(0)
                     Db.Query("update scale set isActive = 1")
                     Try
                         ' What a new process holds before its start.
                         JALRATIX.Common.Constants.happyHour.Clear()
                         JALRATIX.Common.Constants.isScaleEnabled = 0
                         m.checkIfTrial()
                         Till.Click(m.btnOkayGotIt)
                         Till.Login()
                         Assert.Equal(7, JALRATIX.Common.Constants.happyHour.Count)

                         Till.Click(m.btnGetTakeaway)
                         Till.Click(m.btn_left_cat_1)
                         Till.Click(m.btn_cat_5)
                         Till.ClearDialogs()
                         Till.Tap(m.btn_pro_1)
                         Assert.Contains(Till.Dialogs, Function(d) d.StartsWith("frmGetWeight"))
                     Finally
                         st.updateScaleSettings(scale)
                         JALRATIX.Common.Constants.isScaleEnabled = 0
                     End Try
                 End Sub)
    End Sub

    ''' <summary>A start reads each day's happy hours (Constants.happyHour by DayOfWeek) from the row Settings shows for that day: Mon (row 1) .. Sun (row 7).</summary>
    <Fact>
    Public Sub StartReadsEachDaysHappyHoursFromItsSettingsRow()
        Dim st As New simplyTouchDAOImpl
        Dim hours = st.getHappyHour(0).OrderBy(Function(h) h.t_dayProperty).ToList()
        Try
            Screens.Run(Sub()
                            Dim back = BackOfficeTests.Enter()
                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            Dim f = Screens.Forms.frmOptions
                            ' Row r has its r-th box ticked.
                            For Each box In {f.chk_1_1, f.chk_2_2, f.chk_3_3, f.chk_4_4, f.chk_5_5, f.chk_6_6, f.chk_7_7}
                                box.Checked = True
                            Next
                            Screens.Press(f.btnOK)
                        End Sub)
            Till.Run(Sub()
                         JALRATIX.Common.Constants.happyHour.Clear()
                         Till.Main.checkIfTrial()
                         Till.Click(Till.Main.btnOkayGotIt)
                         Till.Login()
                         ' DayOfWeek: Sunday 0 (row 7), Monday 1 (row 1) .. Saturday 6 (row 6).
                         For d = 0 To 6
                             Dim h = JALRATIX.Common.Constants.happyHour(d)
                             Dim slots = {h.t_12Property, h.t_12_halfProperty, h.t_13Property, h.t_13_halfProperty, h.t_14Property, h.t_14_halfProperty, h.t_15Property}
                             Assert.Equal(If(d = 0, 7, d), Array.IndexOf(slots, 1) + 1)
                         Next
                     End Sub)
        Finally
            st.updateHappyHour(hours)
        End Try
    End Sub

    ''' <summary>Settings: a page name with an apostrophe is stored and shown as typed, in Settings and on the till's page button.</summary>
    <Fact>
    Public Sub PageNameKeepsItsApostrophe()
        Dim st As New simplyTouchDAOImpl
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim before = st.getOtherSettings()
                        Try
                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            Dim f = Screens.Forms.frmOptions
                            f.t_page_1.Text = "Chef's Specials"
                            Screens.Press(f.btnOK)
                            Assert.Equal("Chef's Specials", st.getOtherSettings().t_page_1Property)
                            Assert.Equal("Chef's Specials", Till.Main.btn_left_cat_1.Text)

                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            f = Screens.Forms.frmOptions
                            Assert.Equal("Chef's Specials", f.t_page_1.Text)
                            f.Close()
                        Finally
                            st.updateOtherSettings(before)
                            JALRATIX.Common.Constants.otherSettings = before
                        End Try
                    End Sub)
    End Sub

    ''' <summary>Dashboard: a sale of two at $11 reads $22.00 under Total and 2 under Quantity, for its product and its category.</summary>
    <Fact>
    Public Sub TopProductAndCategoryReadTotalThenQuantity()
        Screens.Run(Sub()
                        Dim category = Db.Unique("Desserts")
                        Dim name = Db.Unique("Tiramisu")
                        OrderTests.NewOrder("TAKEAWAY: 100", Products.Add(name, category, 11), name, 11, 2, 22)
                        ' The dashboard reads today's sales when it opens, at the back office login.
                        BackOfficeTests.Enter()
                        Dim d = Screens.Forms.frmDashboard
                        Dim rowOf = Function(grid As DataGridView, first As String) grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) CStr(r.Cells(0).Value) = first)
                        Screens.WaitFor(Function() rowOf(d.dg_Product, name) IsNot Nothing AndAlso rowOf(d.dg_Category, category) IsNot Nothing)
                        For Each row In {rowOf(d.dg_Product, name), rowOf(d.dg_Category, category)}
                            Assert.Equal(String.Format("{0:C}", 22), CStr(row.Cells(1).Value))
                            Assert.Equal(2.0, CDbl(row.Cells(2).Value))
                        Next
                    End Sub)
    End Sub

    ''' <summary>Settings' start-up boxes: unticking "OFF" (no entry yet) registers the program to run at start-up, unticking "ON" removes the entry.</summary>
    <Fact>
    Public Sub StartUpBoxesWriteAndRemoveTheRunEntry()
        Const runKey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"
        ' Windows always has the Run key; the entry is not there yet.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey(runKey).DeleteValue("Simply POS", False)
        Dim entry = Function() Microsoft.Win32.Registry.LocalMachine.OpenSubKey(runKey).GetValue("Simply POS")
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Screens.Menu(back.POSOptionsToolStripMenuItem)
                        Dim f = Screens.Forms.frmOptions
                        Assert.True(f.chk10_2.Checked)
                        Screens.Press(f.chk10_2)
                        Assert.True(f.chk10_1.Checked)
                        Assert.NotNull(entry())
                        Screens.Press(f.chk10_1)
                        Assert.True(f.chk10_2.Checked)
                        Assert.Null(entry())
                        f.Close()
                    End Sub)
    End Sub
End Class
