Imports JALRATIX.DAO.Staff
Imports JALRATIX.DTO.Staff

''' <summary>
''' The back office (frmBack and its menu), entered through frmBackLogin, each job done
''' on its screen and read back through the DAO.
''' </summary>
Public Class BackOfficeTests

    ''' <summary>
    ''' Builds a PIN entry the way a user does: Clear first, then one keypad button per character,
    ''' found by the name btn_&lt;digit&gt;_Login_New, then Login. For "1234" it presses btn_1,
    ''' btn_2, btn_3 and btn_4 in that order.
    ''' </summary>
    Private Shared Sub typePin(ByVal login As JALRATIX.frmBackLogin, ByVal pin As String)
        ' Clearing first keeps digits left over from an earlier, refused attempt from being joined
        ' to this PIN, so one login form can be typed into again and again.
        Screens.Press(login.btnClear_Login_New)
        For Each digit As Char In pin
            ' Screens.Member looks the keypad button up by its name on the form, so each character
            ' of the PIN must have a matching btn_<char>_Login_New button.
            Screens.Press(Screens.Member(Of Button)(login, "btn_" & digit & "_Login_New"))
        Next
        ' Nothing is checked here; callers read the result from the login form's visibility,
        ' frmBack's menu strip and frmMain.theStaffID.
        Screens.Press(login.btnLogin_Login_New)
    End Sub

    ''' <summary>The back office with its login in front, as the dashboard's closing leaves it.</summary>
    Private Shared Function loginScreen() As JALRATIX.frmBackLogin
        ' frmBack is the MDI parent the login is shown in, so it has to be visible before the
        ' login is attached to it.
        Dim back = Screens.Forms.frmBack
        If Not back.Visible Then back.Show()
        Till.Pump()
        ' A visible menu strip marks a back office already logged in. Closing frmDashboard is the
        ' step this function relies on to bring the back office back to its login state.
        If back.MenuStrip1.Visible Then Screens.Forms.frmDashboard.Close()
        Dim login = Screens.Forms.frmBackLogin
        ' The login is shown only when hidden, so calling this twice in a row reuses the same form
        ' rather than showing it again.
        If Not login.Visible Then
            ' MdiParent is set before Show so the login opens inside frmBack.
            login.MdiParent = back
            login.Show()
        End If
        Till.Pump()
        Return login
    End Function

    ''' <summary>frmBack with the admin logged in (PIN 1234).</summary>
    Friend Shared Function Enter() As JALRATIX.frmBack
        ' Logs in only when the back office is hidden or its menu is hidden. A test that calls
        ' Enter while already logged in keeps the open session and does not type the PIN again.
        Dim back = Screens.Forms.frmBack
        If Not back.Visible OrElse Not back.MenuStrip1.Visible Then typePin(loginScreen(), "1234")
        ' If PIN 1234 did not open the menu, the test fails here rather than at a later menu
        ' click.
        Assert.True(back.MenuStrip1.Visible)
        Return back
    End Function

    ''' <summary>frmDocketOffers (Docket Offers): the offer switched off, its value left empty, is saved.</summary>
    <Fact>
    Public Sub DocketOfferIsSwitchedOffWithItsValueEmpty()
        Screens.Run(Sub()
                        Dim back = Enter()
                        ' Screens.Menu clicks the item on frmBack's menu, which opens
                        ' frmDocketOffers. The form is then read from Screens.Forms.
                        Screens.Menu(back.DocketOffersToolStripMenuItem)
                        Dim d = Screens.Forms.frmDocketOffers
                        ' The case under test is switched off with an empty value, so the save
                        ' must go through with no number in t_value.
                        d.isEnabled.Checked = False
                        d.t_value.Text = ""
                        ' The message read back after the save must equal this one, which ties the
                        ' stored settings to this save.
                        Dim message = Db.Unique("See you soon")
                        d.t_message.Text = message
                        Screens.Press(d.btnOK)
                        ' getDocketInformation reads the settings back through the DAO. The
                        ' unchecked box is expected to be stored as 0.
                        Dim saved = New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl().getDocketInformation()
                        Assert.Equal(0, saved.isEnabledProperty)
                        Assert.Equal(message, saved.t_messageProperty)
                    End Sub)
    End Sub

    ''' <summary>frmBackLogin: a staff PIN without admin rights is refused, the admin's opens the back office.</summary>
    <Fact>
    Public Sub BackLoginRefusesStaffAndAdmitsAdmin()
        Screens.Run(Sub()
                        ' Random.Next excludes its upper bound, so the PIN falls between 600000
                        ' and 699998 and always has six digits.
                        Dim pin = New Random().Next(600000, 699999)
                        Dim dao As New staffDAOImpl
                        ' t_adminProperty = 0 makes this member a non-admin, which is the case the
                        ' back office must refuse.
                        dao.addStaff(New staffDTO With {.t_nameProperty = Db.Unique("Runner"), .t_positionProperty = "Floor", .T_passProperty = pin, .t_adminProperty = 0})
                        Dim login = loginScreen()
                        ' theStaffID is zeroed so the later check can show that the refused login
                        ' set no staff ID.
                        JALRATIX.frmMain.theStaffID = 0
                        typePin(login, CStr(pin))
                        ' A refused PIN leaves the keypad up and the menu hidden.
                        Assert.True(login.Visible)
                        Assert.False(Screens.Forms.frmBack.MenuStrip1.Visible)
                        Assert.Equal(0, JALRATIX.frmMain.theStaffID)

                        ' The same login form is typed into again; typePin's Clear removes the six
                        ' digits of the refused attempt.
                        typePin(login, "1234")
                        Assert.False(login.Visible)
                        Assert.True(Screens.Forms.frmBack.MenuStrip1.Visible)
                        ' staffLogin(1234) returns the admin's record through the DAO, and the
                        ' back office must have stored that member's ID in frmMain.theStaffID.
                        Assert.Equal(dao.staffLogin(1234).t_staffIDProperty, JALRATIX.frmMain.theStaffID)
                        Assert.True(Screens.Forms.frmDashboard.Visible)
                    End Sub)
    End Sub

    ''' <summary>frmMaintainStaff: Staff > Add saves a new member; Staff > Modify (found through frmSearch) changes the position.</summary>
    <Fact>
    Public Sub StaffIsAddedAndEdited()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim name = Db.Unique("Cook")
                        ' AddToolStripMenuItem is Staff > Add here. The products and customers
                        ' have their own numbered Add items.
                        Screens.Menu(back.AddToolStripMenuItem)
                        Dim f = Screens.Forms.frmMaintainStaff
                        f.t_name.Text = name
                        f.t_position.Text = "Chef"
                        ' Typed as "24.5" and later compared with the double 24.5 from the DAO.
                        f.t_wages.Text = "24.5"
                        ' A six-digit PIN between 700000 and 799998, since the upper bound is
                        ' excluded.
                        f.t_pass.Text = CStr(New Random().Next(700000, 799999))
                        f.t_phone.Text = "0400111222"
                        Screens.Press(f.btnSave)
                        Dim dao As New staffDAOImpl
                        ' getStaffID finds the member by name. An ID above 0 shows the save
                        ' reached the database.
                        Dim id = dao.getStaffID(name)
                        Assert.True(id > 0)
                        ' getStaff takes the search text and a search option, here "Staff ID".
                        ' Single fails the test unless exactly one member matches.
                        Dim added = dao.getStaff(CStr(id), "Staff ID").Single()
                        Assert.Equal("Chef", added.t_positionProperty)
                        Assert.Equal(24.5, added.t_wagesProperty)

                        ' Screens.Answer registers what to do when frmSearch opens. It comes
                        ' before the Modify click because that click is what opens the search.
                        ' FormJobTests.Pick chooses the row with this name and ID.
                        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, name, id))
                        Screens.Menu(back.ModifyToolStripMenuItem)
                        ' Modify opens frmMaintainStaff again, now loaded with the picked member.
                        ' The name field shows that the right record was loaded.
                        f = Screens.Forms.frmMaintainStaff
                        Assert.Equal(name, f.t_name.Text)
                        f.t_position.Text = "Head Chef"
                        Screens.Press(f.btnSave)
                        ' "Updated!" is the status the form shows for a change, as against
                        ' "Added!" for a new record.
                        Assert.Equal("Updated!", f.lblStatus.Text)
                        f.Close()
                        Assert.Equal("Head Chef", dao.getStaff(CStr(id), "Staff ID").Single().t_positionProperty)
                    End Sub)
    End Sub

    ''' <summary>frmRoster (Staff > Roster) and frmAddRoster: a 9:00 to 17:00 shift in the member's row.</summary>
    <Fact>
    Public Sub RosterShiftIsAdded()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Waiter")
                        ' The member is added through the DAO with a name, position and phone
                        ' only, so the roster has a row to find.
                        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Floor", .t_phoneProperty = "0400333444"})
                        Dim id = dao.getStaffID(name)
                        ' Filled in inside the frmAddRoster handler from the shared
                        ' frmAddRoster.theDate. It is used afterwards to query the saved shift for
                        ' the day the form worked on.
                        Dim shiftDate As Date
                        ' This handler runs when the roster cell is pressed inside the frmRoster
                        ' handler below. Both are registered before the Roster menu click that
                        ' starts the chain.
                        Screens.Answer("frmAddRoster", Sub(a)
                                                           Dim add = CType(a, JALRATIX.frmAddRoster)
                                                           shiftDate = JALRATIX.frmAddRoster.theDate
                                                           Assert.Equal(name, add.lblName.Text)
                                                           ' Index 36 and index 68 are the entries the test
                                                           ' expects to be stored as 900 and 1700.
                                                           add.cboFrom_1.SelectedIndex = 36
                                                           add.cboTo_1.SelectedIndex = 68
                                                           Screens.Press(add.btnSave)
                                                       End Sub)
                        Screens.Answer("frmRoster", Sub(r)
                                                        ' The roster is searched over five pages of ten rows
                                                        ' each, so at most fifty rows. Each page is reached
                                                        ' by pressing btn_1 to btn_5.
                                                        For page = 1 To 5
                                                            Screens.Press(Screens.Member(Of Button)(r, "btn_" & page))
                                                            For row = 1 To 10
                                                                ' A row's btnTable_<row> button carries the staff ID
                                                                ' in its Name, which is how the member's row is told
                                                                ' apart.
                                                                If Screens.Member(Of Button)(r, "btnTable_" & row).Name = CStr(id) Then
                                                                    ' (DayOfWeek + 6) Mod 7 + 1 numbers the day columns
                                                                    ' Monday = 1 to Sunday = 7. Sunday (0) gives 6 Mod 7
                                                                    ' + 1 = 7, and Monday (1) gives 7 Mod 7 + 1 = 1.
                                                                    Dim cell = Screens.Member(Of Button)(r, "btn_day_" & ((Date.Today.DayOfWeek + 6) Mod 7 + 1) & "_" & row)
                                                                    ' Pressing today's cell opens frmAddRoster, whose
                                                                    ' handler saves the shift. Afterwards the cell's
                                                                    ' text is expected to hold a "~", which the test
                                                                    ' takes as a filled shift.
                                                                    Screens.Press(cell)
                                                                    Assert.Contains("~", cell.Text)
                                                                    ' Return leaves the handler at the first matching
                                                                    ' row, so the failure below is reached only when no
                                                                    ' row in the five pages matched.
                                                                    Return
                                                                End If
                                                            Next
                                                        Next
                                                        Assert.True(False, "no roster row for " & name)
                                                    End Sub)
                        Screens.Menu(back.RosterToolStripMenuItem)
                        ' shiftDate is set only if frmAddRoster opened. getTodayRosterFor must
                        ' return exactly one shift, stored as 900 to 1700.
                        Dim shifts = dao.getTodayRosterFor(shiftDate, id)
                        Assert.Single(shifts)
                        Assert.Equal(900, shifts(0).t_fromProperty)
                        Assert.Equal(1700, shifts(0).t_toProperty)
                    End Sub)
    End Sub

    ''' <summary>frmMaintainPopups (Product > Popups, names through InputBox), frmMaintainProduts (Product > Add) and frmManageAppends (Product > Modifiers).</summary>
    <Fact>
    Public Sub ProductIsSavedWithAPopupAndAModifier()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim popup = Db.Unique("Milk Popup")
                        Screens.Menu(back.PopupsToolStripMenuItem)
                        Dim p = Screens.Forms.frmMaintainPopups
                        ' Screens.Reply queues the answer to the next InputBox, so it is given
                        ' before the link that asks for the popup's name.
                        Screens.Reply(popup)
                        Screens.Follow(p.lnkAddpopup)
                        ' The new popup is selected before btn1, and "Milk" is queued as the name
                        ' the category link will ask for.
                        p.lstMain.SelectedItem = popup
                        Screens.Press(p.btn1)
                        Screens.Reply("Milk")
                        Screens.Follow(p.lstAddNewCategory)
                        ' The first category, Milk, is selected before btn2. "Soy" and "0.50" are
                        ' then queued in the order the subcategory link asks for them: name, then
                        ' price.
                        p.lstCategory.SelectedIndex = 0
                        Screens.Press(p.btn2)
                        Screens.Reply("Soy")
                        Screens.Reply("0.50")
                        Screens.Follow(p.lnkAddSubCategory)
                        ' The list items are turned into strings so they can be searched for
                        ' "Soy".
                        Assert.Contains("Soy", p.lstSubCategory.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToList())
                        p.Close()

                        Dim name = Db.Unique("Latte")
                        Screens.Menu(back.AddToolStripMenuItem2)
                        Dim f = Screens.Forms.frmMaintainProduts
                        f.t_product.Text = name
                        f.t_category.Text = "Coffee"
                        f.t_stock.Text = "40"
                        f.t_IncTax_s.Text = "4.5"
                        ' The popup is chosen by its name, so the saved product must carry that
                        ' popup's ID.
                        f.cbopopup.SelectedItem = popup
                        Screens.Press(f.btnSave)
                        Assert.Equal("Added!", f.lblStatus.Text)
                        f.Close()
                        ' Looked up with the "Product Description Exact" option. Single fails
                        ' unless exactly one product has this name.
                        Dim product = New JALRATIX.DAO.Product.ProductDAOImpl().getProduct(name, "Product Description Exact", 0, 0).Single()
                        Dim popups As New JALRATIX.DAO.Popups.popupDAOImpl
                        ' getpopupID with 0 and 0 finds the popup by its name; the product must
                        ' point at it.
                        Assert.Equal(popups.getpopupID(0, 0, popup), product.t_popupIDProperty)
                        Assert.Equal(4.5, product.t_IncTax_sProperty)
                        ' getpopupID with 1 and the product's popup ID finds the Milk category
                        ' under that popup. Soy's price is then read from it and compared to two
                        ' decimals, so "0.50" gives 0.5.
                        Dim milk = popups.getpopupID(1, product.t_popupIDProperty, "Milk")
                        Assert.Equal(0.5, popups.getPopupPrice(milk, "Soy"), 2)

                        Screens.Menu(back.ModifiersToolStripMenuItem)
                        Dim m = Screens.Forms.frmManageAppends
                        ' Registered before the tap, because tapping btn_pro_60 is what opens
                        ' frmUpdateAppend.
                        Screens.Answer("frmUpdateAppend", Sub(u)
                                                              Dim upd = CType(u, JALRATIX.frmUpdateAppend)
                                                              upd.t_item.Text = "Extra Shot"
                                                              upd.t_cost.Text = "0.8"
                                                              Screens.Press(upd.btnOK)
                                                          End Sub)
                        Screens.Tap(m.btn_pro_60)
                        m.Close()
                        ' The 60th modifier button is read as index 59 of getAllAppends, since the
                        ' list starts at 0. The saved modifier is expected to be shown, with
                        ' t_showProperty = 1.
                        Dim modifier = New JALRATIX.DAO.Product.ProductDAOImpl().getAllAppends()(59)
                        Assert.Equal("Extra Shot", modifier.t_itemProperty)
                        Assert.Equal(0.8, modifier.t_costProperty, 2)
                        Assert.Equal(1, modifier.t_showProperty)
                    End Sub)
    End Sub

    ''' <summary>frmMaintainPopups (Product > Popups), Duplicate: the copy's category keeps its keep-open setting.</summary>
    <Fact>
    Public Sub DuplicatedPopupKeepsItsKeepOpenCategory()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim popups As New JALRATIX.DAO.Popups.popupDAOImpl
                        Dim popup = Db.Unique("Tea Popup")
                        Dim copy = Db.Unique("Tea Popup Copy")
                        ' The popup is built through the DAO: a Sugar category is inserted under
                        ' it, and updatePopupLoop sets Sugar's keep-open value to 1. Only the copy
                        ' is made on screen.
                        popups.createpopup(popup)
                        popups.insetIntopopup(1, popups.getpopupID(0, 0, popup), "Sugar", 0, 0)
                        popups.updatePopupLoop(popups.getpopupID(0, 0, popup), "Sugar", 1)
                        Screens.Menu(back.PopupsToolStripMenuItem)
                        Dim p = Screens.Forms.frmMaintainPopups
                        p.lstMain.SelectedItem = popup
                        ' The copy's name is queued before lnkDuplicate asks for it.
                        Screens.Reply(copy)
                        Screens.Follow(p.lnkDuplicate)
                        ' The duplication reports "Your popup has been duplicated" when done.
                        ' Waiting for that message makes sure the copy is written before it is
                        ' read.
                        Screens.WaitFor(Function() Screens.SaidAny("Your popup has been duplicated"))
                        ' The copy's Sugar category must carry the same keep-open value, 1.
                        Assert.Equal(1, popups.getPopupLoop(popups.getpopupID(0, 0, copy), "Sugar"))
                    End Sub)
    End Sub

    ''' <summary>frmQuickSetup (Product > Setup Homepage) and frmUpdateCategory: a homepage category is renamed.</summary>
    <Fact>
    Public Sub HomepageCategoryIsRenamed()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim category = Db.Unique("Desserts")
                        Screens.Menu(back.SetupHomepageToolStripMenuItem)
                        Dim q = Screens.Forms.frmQuickSetup
                        Screens.Answer("frmUpdateCategory", Sub(u)
                                                                Dim upd = CType(u, JALRATIX.frmUpdateCategory)
                                                                upd.t_category.Text = category
                                                                Screens.Press(upd.btnOK)
                                                            End Sub)
                        ' The fifth rename link matches index 4 of getQuickCategories(1), since
                        ' that list starts at 0. frmUpdateCategory's handler supplies the new
                        ' name.
                        Screens.Follow(q.lnkRename_cat_5)
                        Dim saved = New JALRATIX.DAO.Product.ProductDAOImpl().getQuickCategories(1)
                        Assert.Equal(category, saved(4).categoryProperty)
                        ' A renamed category is expected to be shown, with t_showProperty = 1.
                        Assert.Equal(1, saved(4).t_showProperty)
                        q.Close()
                    End Sub)
    End Sub

    ''' <summary>frmOptions (Tools > POS Options): the printers are saved and used at once.</summary>
    <Fact>
    Public Sub PrinterOptionsAreSaved()
        ' Program.Start runs first because the settings DAO calls below happen before Screens.Run.
        Program.Start()
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        ' setAllSettings loads the saved settings. The options and a copy of the label list are
        ' kept so the Finally block can put them back.
        st.setAllSettings()
        Dim before = st.getOptions()
        ' The List constructor copies the names, so later changes to printerNames do not touch
        ' this snapshot.
        Dim labels = New List(Of String)(JALRATIX.Common.Constants.printerNames)
        ' The Finally block restores both the database and the in-memory constants, even when an
        ' assertion fails, so later tests see the printers as they were.
        Try
            Screens.Run(Sub()
                            Dim back = Enter()
                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            Dim f = Screens.Forms.frmOptions
                            ' The first three printers are checked through getOptions. The two
                            ' label names are checked by opening the screen again.
                            f.t_networkPrinter.Text = "Receipt"
                            f.t_barPrinter.Text = "Bar"
                            f.t_pizzaPrinter.Text = "Pizza"
                            f.t_printer1.Text = "Kitchen"
                            f.t_printer2.Text = "Drinks"
                            Screens.Press(f.btnOK)
                            Dim saved = st.getOptions()
                            Assert.Equal("Receipt", saved.T_printerNameProperty)
                            Assert.Equal("Bar", saved.T_sentToPrinterBarProperty)
                            Assert.Equal("Pizza", saved.T_sentToPrinterPizzaProperty)
                            ' Opened again, the screen shows the label names saved, and a second Save keeps them.
                            Screens.Menu(back.POSOptionsToolStripMenuItem)
                            f = Screens.Forms.frmOptions
                            Assert.Equal("Kitchen", f.t_printer1.Text)
                            Assert.Equal("Drinks", f.t_printer2.Text)
                            Screens.Press(f.btnOK)
                            ' setAllSettings reloads Constants from the database. The new label
                            ' names and bar printer must then be in printerNames and optionsDTO,
                            ' which is the "used at once" the summary means.
                            st.setAllSettings()
                            Assert.Equal({"Kitchen", "Drinks"}, JALRATIX.Common.Constants.printerNames.Take(2).ToArray())
                            Assert.Equal("Bar", JALRATIX.Common.Constants.optionsDTO.T_sentToPrinterBarProperty)
                        End Sub)
        Finally
            ' The database is written back first, then the in-memory copies, so both hold the
            ' values from before the test.
            st.updateOptions(before)
            st.updatePrinterLabelNames(labels)
            JALRATIX.Common.Constants.printerNames = labels
            JALRATIX.Common.Constants.optionsDTO = before
        End Try
    End Sub

    ''' <summary>frmMaintainCustomers (Customer > Add) and frmMaintainGiftVouchers (General > Add Voucher) in the customer's name.</summary>
    <Fact>
    Public Sub CustomerIsAddedAndGivenAVoucher()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim name = Db.Unique("Olivia")
                        Screens.Menu(back.AddToolStripMenuItem1)
                        Dim c = Screens.Forms.frmMaintainCustomers
                        c.t_name.Text = name
                        c.t_surname.Text = "Nguyen"
                        c.t_mobile.Text = "0411222333"
                        c.t_email.Text = "olivia@example.com"
                        ' An empty loyalty discount is part of the case: the save must accept it.
                        c.t_loyaltyDiscount.Text = ""
                        ' A ticked account box is expected to be stored as 1.
                        c.t_account.Checked = True
                        Screens.Press(c.btnSave)
                        Assert.Equal("Added!", c.lblStatus.Text)
                        c.Close()
                        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
                        ' Searched with the "Name / Phone Number" option. Single fails unless only
                        ' this customer matches.
                        Dim customer = customers.getCustomer(name, "Name / Phone Number", 0, 0).Single()
                        Assert.Equal("0411222333", customer.t_mobileProperty)
                        Assert.Equal(1, customer.t_accountProperty)

                        ' An eight-digit voucher number between 10000000 and 99999998.
                        Dim voucher = CStr(New Random().Next(10000000, 99999999))
                        Screens.Menu(back.AddVoucherToolStripMenuItem)
                        Dim v = Screens.Forms.frmMaintainGiftVouchers
                        v.t_voucherID.Text = voucher
                        v.t_name.Text = name & " Nguyen"
                        v.t_value.Text = "50"
                        v.t_phone.Text = customer.t_mobileProperty
                        ' The payment is set to cash before the voucher is saved.
                        Screens.Press(v.btnCash)
                        Screens.Press(v.btnSave)
                        ' searchVoucher is given 1 and the voucher number. The stored value is
                        ' converted with CDbl before it is compared with 50.
                        Dim sold = customers.searchVoucher(1, voucher).Single()
                        Assert.Equal(name & " Nguyen", sold.t_nameProperty)
                        Assert.Equal(50.0, CDbl(sold.t_valueProperty))
                    End Sub)
    End Sub

    ''' <summary>frmReports (Report > Export Reports): today's product sales to the report viewer and to a spreadsheet.</summary>
    <Fact>
    Public Sub SalesReportGoesToTheViewerAndToExcel()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim name = Db.Unique("Report Pie")
                        ' Two of the new product at 6.50 give the total of 13 that the report row
                        ' is checked against: 2 × 6.5 = 13.
                        OrderTests.NewOrder("TAKEAWAY: 100", Products.Add(name, "Pies", 6.5), name, 6.5, 2, 13)
                        Screens.Menu(back.ExportReportsToolStripMenuItem)
                        Dim r = Screens.Forms.frmReports
                        Screens.Press(r.btn_report_product)
                        Dim shown As List(Of JALRATIX.DTO.Printing.printSalesReportDTO) = Nothing
                        ' Both handlers are registered before the PDF export opens those forms.
                        ' The category picker is closed without a choice, and the viewer handler
                        ' copies the shared printController.saleDTO into shown.
                        Screens.Answer("frmSelectReportCategory", Sub(c) c.Close())
                        Screens.Answer("printController", Sub(v) shown = JALRATIX.printController.saleDTO)
                        Screens.Press(r.bt_export_pdf)
                        ' shown stays Nothing unless the viewer opened, so this checks that the
                        ' report reached it.
                        Assert.NotNull(shown)
                        Dim row = shown.Single(Function(x) x.t_productProperty = name)
                        Assert.Equal(2.0, CDbl(row.t_quantityProperty))
                        Assert.Equal(13.0, CDbl(row.t_valueProperty), 2)
                        ' NewSpreadsheets collects the spreadsheets made while the action runs.
                        ' The Excel export must make exactly one.
                        Assert.Single(Screens.NewSpreadsheets(Sub() Screens.Press(r.bt_export_excel)))
                        r.Close()
                    End Sub)
    End Sub

    ''' <summary>frmStockReport (Report > Stock): this month's stock to the report viewer and to a spreadsheet.</summary>
    <Fact>
    Public Sub StockReportGoesToTheViewerAndToExcel()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim name = Db.Unique("Stock Tart")
                        Products.Add(name, "Pies", 5)
                        Screens.Menu(back.StockToolStripMenuItem)
                        Dim s = Screens.Forms.frmStockReport
                        Dim shown As List(Of JALRATIX.DTO.Printing.printStockReportDTO) = Nothing
                        Screens.Answer("printController", Sub(v) shown = JALRATIX.printController.stockDTO)
                        Screens.Press(s.btnExportPDF)
                        Assert.NotNull(shown)
                        ' StartsWith is used because the report's product text may run on past the
                        ' name.
                        Assert.Contains(shown, Function(x) x.t_productProperty.StartsWith(name))
                        Assert.Single(Screens.NewSpreadsheets(Sub() Screens.Press(s.btnExportExcel)))
                        s.Close()
                    End Sub)
    End Sub

    ''' <summary>frmStaffClockReport (Staff > Export Clock-In): the clock-ins go to a spreadsheet.</summary>
    <Fact>
    Public Sub ClockInReportIsExported()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Barista")
                        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Bar", .T_passProperty = New Random().Next(800000, 899999)})
                        ' ClockIn is run with theStaffID and theStaffName set to the new member.
                        ' The admin's ID is kept here and put back right after, so the back office
                        ' session stays the admin's.
                        Dim admin = JALRATIX.frmMain.theStaffID
                        JALRATIX.frmMain.theStaffID = dao.getStaffID(name)
                        JALRATIX.frmMain.theStaffName = name
                        dao.ClockIn()
                        JALRATIX.frmMain.theStaffID = admin
                        Screens.Menu(back.ExportClockInToolStripMenuItem)
                        Dim f = Screens.Forms.frmStaffClockReport
                        ' Yesterday to tomorrow brackets today's clock-in, whatever the hour.
                        f.dateFrom.Value = Now.Date.AddDays(-1)
                        f.dateUntil.Value = Now.Date.AddDays(1)
                        Assert.Single(Screens.NewSpreadsheets(Sub() Screens.Press(f.btnExportExcel)))
                        ' Each grid row is flattened to its cell texts joined by spaces, with
                        ' empty cells as "", so the name can be searched for in plain text.
                        Dim rows = f.dgSales.Rows.Cast(Of DataGridViewRow).Select(Function(row) String.Join(" ", row.Cells.Cast(Of DataGridViewCell).Select(Function(cell) CStr(If(cell.Value, ""))))).ToList()
                        ' name.Substring(8) is the name from its ninth character on, the same
                        ' slice the next test compares with Surname. On failure, every row is
                        ' shown.
                        Assert.True(rows.Exists(Function(row) row.Contains(name.Substring(8))), String.Join(" // ", rows))
                        f.Close()
                    End Sub)
    End Sub

    ''' <summary>frmStaffClockReport on a month-first setting (en-US) for the 20th: the midnight re-clock-in and the
    ''' 11:59 PM clock-out are in, a 22.50 wage is paid exactly, and the admin's empty wage drops no later staff.</summary>
    <Fact>
    Public Sub ClockInReportKeepsMidnightFractionalWageAndLaterStaff()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim dao As New staffDAOImpl
                        Dim name = Db.Unique("Barista")
                        ' A wage of 22.5, so two hours must pay exactly $45.00.
                        dao.addStaff(New staffDTO With {.t_nameProperty = name, .t_positionProperty = "Bar", .T_passProperty = New Random().Next(800000, 899999), .t_wagesProperty = 22.5})
                        ' The 20th has a day number above 12, so it cannot pass for a month and is
                        ' read one way only once the culture is month-first.
                        Dim day As New Date(2019, 5, 20)
                        ' Clock rows are written straight into staffClockInOut. As used here, 1 is
                        ' a clock-in and 2 a clock-out.
                        Dim clock = Sub(who As String, at As Date, inOut As Integer) Screens.Rows("insert into staffClockInOut (t_staffID, t_staffName, t_date, t_in_out) values (@p0, @p1, @p2, @p3)", dao.getStaffID(who), who, at, inOut)
                        ' The admin's clock-in puts a member with no wage set into the same day
                        ' alongside the new member, whose rows must still appear.
                        clock("Admin", day.AddHours(10), 1)
                        ' Midnight to 2 AM gives the "12:00 AM" Time_In and 2 × 22.50 = $45.00 in
                        ' Wages.
                        clock(name, day, 1)
                        clock(name, day.AddHours(2), 2)
                        ' 10 PM to 3 ms before the next midnight ends at 23:59:59.997, which is
                        ' expected to show as "11:59 PM".
                        clock(name, day.AddHours(22), 1)
                        clock(name, day.AddDays(1).AddMilliseconds(-3), 2)
                        Screens.Menu(back.ExportClockInToolStripMenuItem)
                        Dim f = Screens.Forms.frmStaffClockReport
                        ' The current culture is kept and switched to en-US before the date
                        ' pickers are set, and put back in Finally even if an assertion fails.
                        Dim shop = Threading.Thread.CurrentThread.CurrentCulture
                        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
                        Try
                            f.dateFrom.Value = day
                            f.dateUntil.Value = day
                            ' beforeExport gives the rows the export would write. They are kept
                            ' only where Surname equals the name from its ninth character on.
                            Dim rows = f.beforeExport().Where(Function(r) r.Surname = name.Substring(8)).ToList()
                            Assert.Contains(rows, Function(r) r.Time_In = "12:00 AM" AndAlso r.Wages = "$45.00")
                            Assert.Contains(rows, Function(r) r.Time_Out = "11:59 PM")
                        Finally
                            Threading.Thread.CurrentThread.CurrentCulture = shop
                            f.Close()
                        End Try
                    End Sub)
    End Sub

    ''' <summary>frmSearch (Order > View), option "Customer Name": the customer's order is listed, another customer's is not.</summary>
    <Fact>
    Public Sub OrderIsFoundByCustomerName()
        Screens.Run(Sub()
                        Dim back = Enter()
                        Dim surname = Db.Unique("Turner")
                        Dim product = Db.AddProduct(Db.Unique("Search Soup"), "Entree", 9)
                        ' Both orders use the same product. Only the first carries the unique
                        ' surname, so a search by that surname must list one and not the other.
                        Dim mine = OrderTests.NewOrder("TAKEAWAY: 100", product, "Soup", 9, 1, 9, customer:="Sophie " & surname)
                        Dim other = OrderTests.NewOrder("TAKEAWAY: 100", product, "Soup", 9, 1, 9, customer:="Liam Walker")
                        Dim ids As New List(Of Integer)
                        Screens.Answer("frmSearch", Sub(s)
                                                        Dim f = CType(s, JALRATIX.frmSearch)
                                                        f.cboSearchOption_customer.SelectedItem = "Customer Name"
                                                        f.t_search_customer.Text = surname
                                                        Screens.Press(f.btnSearch_customer)
                                                        ' On failure, the form's please-search label text is
                                                        ' shown, which tells why the grid stayed hidden.
                                                        Assert.True(f.dg_Search.Visible, f.lblPleaseSearch_customer.Text)
                                                        ' The first cell of each grid row is read as an
                                                        ' order ID.
                                                        ids.AddRange(f.dg_Search.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)))
                                                    End Sub)
                        ' Opening Order > View shows frmSearch, whose handler has run and filled
                        ' ids by the time this call returns.
                        Screens.Menu(back.ViewOrderToolStripMenuItem)
                        Assert.Contains(mine, ids)
                        Assert.DoesNotContain(other, ids)
                    End Sub)
    End Sub

    ''' <summary>frmBackLogin: eleven digits (more than a PIN can hold) are refused, the keypad stays.</summary>
    <Fact>
    Public Sub BackLoginRefusesAnOverlongPin()
        Screens.Run(Sub()
                        Dim login = loginScreen()
                        ' Eleven digits are typed. The test expects a refusal, not a login.
                        typePin(login, "12345678901")
                        ' A refused PIN leaves the keypad visible and the back office menu hidden.
                        Assert.True(login.Visible)
                        Assert.False(Screens.Forms.frmBack.MenuStrip1.Visible)
                    End Sub)
    End Sub
End Class
