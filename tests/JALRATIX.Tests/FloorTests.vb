Imports JALRATIX.DAO.Reservations

''' <summary>
''' Bookings, the floor, the floor map designer, loyalty credit and gift vouchers, from
''' the screens the till and the back office open.
''' </summary>
Public Class FloorTests

    ''' <summary>The search screen for bookings: type the name, search, pick the booking.</summary>
    Friend Shared Sub pickBooking(ByVal f As Form, ByVal name As String, ByVal id As Integer)
        ' The cast throws if the form handed in is not the booking search screen, so this helper
        ' is only for answers to frmSearchReservation.
        Dim s = CType(f, JALRATIX.frmSearchReservation)
        s.t_search_customer.Text = name
        ' The grid is filled by the search press, so the name must be typed first; the loop below
        ' has no rows to scan without it.
        Screens.Press(s.btnSearch_customer)
        ' The booking is picked by the ID in the first cell, not by name, because one name can
        ' have several bookings. If several rows match, the last match stays current; if none
        ' match, the current cell is left as the search set it.
        For Each row As DataGridViewRow In s.dg_Search.Rows
            If CInt(row.Cells(0).Value) = id Then s.dg_Search.CurrentCell = row.Cells(0)
        Next
        ' Select acts on whichever cell is current, which the loop has just moved to the wanted
        ' booking.
        Screens.Press(s.btnSelect_Search)
    End Sub

    ''' <summary>A new customer, recharged from the customer screen (Recharge: the keys and tender pressed, then OK); returns the customer's ID.</summary>
    Friend Shared Function rechargeNewCustomer(ByVal back As JALRATIX.frmBack, ByVal name As String, ByVal mobile As String, ByVal press As Action(Of JALRATIX.frmRechargeLoyalty)) As Integer
        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
        ' Every text field is set to an empty string and show is 1. This is so the new customer
        ' can be found by the name search below.
        customers.addCustomer(New JALRATIX.DTO.Customer.customerDTO With {.t_nameProperty = name, .t_surnameProperty = "", .t_companyProperty = "", .t_salutProperty = "",
            .t_phoneProperty = "", .t_mobileProperty = mobile, .t_emailProperty = "", .t_add1_1Property = "", .t_add2_1Property = "", .t_add3_1Property = "",
            .t_city_1Property = "", .t_postcode_1Property = "", .t_region_1Property = "", .t_country_1Property = "", .t_showProperty = 1, .t_dayProperty = 1, .t_monthProperty = 1, .t_yearProperty = 1980}, "")
        ' Single throws unless exactly one customer matches the name, so callers must pass a
        ' unique name (the tests use Db.Unique).
        Dim id = customers.getCustomer(name, "Name / Phone Number", 0, 0).Single().t_customerIDProperty
        ' The search screen that the Modify menu opens is answered by picking the row whose
        ' t_customerIDProperty equals id. The answer is set before the menu click that leads to
        ' it.
        Screens.Answer("frmSearch", Sub(s) FormJobTests.Pick(s, name, id, "t_customerIDProperty"))
        Screens.Menu(back.ModifyToolStripMenuItem1)
        Dim c = Screens.Forms.frmMaintainCustomers
        ' The caller's press sets the amount and tender, and OK is pressed only after it. A press
        ' that leaves the amount empty still reaches OK.
        Screens.Answer("frmRechargeLoyalty", Sub(f)
                                                 Dim r = CType(f, JALRATIX.frmRechargeLoyalty)
                                                 press(r)
                                                 Screens.Press(r.btnOK)
                                             End Sub)
        ' The recharge dialog opens from the link, so its answer must already be set, as it is
        ' above.
        Screens.Follow(c.lnkRecharge)
        ' The customer screen is closed before returning, so the next screen the test opens is not
        ' stacked on it.
        c.Close()
        Return id
    End Function

    ''' <summary>
    ''' frmFloorReservation (bookings over the floor plan) and frmAddReservation: table 12 at 7 pm in
    ''' two days; frmSearchReservation, frmUpdateReservation and frmChangeDateReservation move it a
    ''' day later, then it is marked seated.
    ''' </summary>
    <Fact>
    Public Sub ReservationIsAddedFoundMovedAndSeated()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        ' The error mark is taken before any work, so the failure message below
                        ' reports only the database errors this test caused.
                        Dim since = Db.LastError()
                        Till.Login()
                        Dim name = Db.Unique("Harper")
                        ' Now.Date drops the time, so the date built from the stored year, month
                        ' and day compares equal to it.
                        Dim day = Now.Date.AddDays(2)
                        Screens.Answer("frmAddReservation", Sub(f)
                                                                Dim a = CType(f, JALRATIX.frmAddReservation)
                                                                a.t_name.Text = name
                                                                a.t_contact.Text = "0400999888"
                                                                a.t_covers.Text = "4"
                                                                a.t_duration.SelectedItem = "1 Hour"
                                                                Screens.Press(a.btnSave)
                                                            End Sub)
                        ' The floor screen's answer sets the date, then presses Button36 and table
                        ' 12. The check below reads the t_19 and t_19_half columns, which hold the
                        ' 7 PM hour and its half hour.
                        Screens.Answer("frmFloorReservation", Sub(f)
                                                                  Dim r = CType(f, JALRATIX.frmFloorReservation)
                                                                  r.cboDate.Value = day
                                                                  Screens.Press(r.Button36)
                                                                  Screens.Press(r.tbl12)
                                                              End Sub)
                        Screens.Press(m.lnkAddReservation)
                        Dim dao As New reservationDAOImpl
                        Dim booking = dao.searchReservations(name).Single()
                        Assert.Equal(day, New Date(booking.t_yearProperty, booking.t_monthProperty, booking.t_dayProperty))
                        ' The filter is passed as raw SQL text. It accepts a slot in either half
                        ' of the 7 PM hour, since a one-hour booking may be stored in either.
                        Assert.Equal(1, dao.isAvailable(day.Year, day.Month, day.Day, 12, "where (t_19 = 1 or t_19_half = 1)"))
                        Dim id = booking.t_reservationIDProperty

                        ' The move is one day past the original date, so the same date check can
                        ' only pass if the date really changed.
                        Dim moved = day.AddDays(1)
                        Screens.Answer("frmSearchReservation", Sub(f) pickBooking(f, name, id))
                        Screens.Answer("frmUpdateReservation", Sub(f) Screens.Follow(CType(f, JALRATIX.frmUpdateReservation).LinkLabel1))
                        Screens.Answer("frmChangeDateReservation", Sub(f)
                                                                       Dim c = CType(f, JALRATIX.frmChangeDateReservation)
                                                                       c.dateFrom.Value = moved
                                                                       ' 8:00 PM is stored in column t_20, which is the
                                                                       ' column the check after the move looks for.
                                                                       c.t_time.SelectedItem = "8:00 PM"
                                                                       Screens.Press(c.btnSave)
                                                                   End Sub)
                        Screens.Press(m.lnkSearchBookings)
                        booking = dao.searchReservations(name).Single()
                        Assert.Equal(moved, New Date(booking.t_yearProperty, booking.t_monthProperty, booking.t_dayProperty))
                        Assert.Equal(1, dao.isAvailable(moved.Year, moved.Month, moved.Day, 12, "where (t_20 = 1)"))
                        Dim listed = dao.getReservations(moved.Year, moved.Month, moved.Day)
                        ' On failure, the message lists every booking on that day as
                        ' bookingID:name, plus the database errors logged since the start.
                        Assert.True(listed.Exists(Function(r) r.t_nameProperty = name), String.Join(", ", listed.Select(Function(r) r.t_bookingIDProperty & ":" & r.t_nameProperty)) & " " & Db.ErrorsSince(since))

                        Screens.Answer("frmSearchReservation", Sub(f) pickBooking(f, name, id))
                        ' Marking the booking seated is expected to take it off the day's list,
                        ' which the next assertion checks.
                        Screens.Answer("frmUpdateReservation", Sub(f) Screens.Press(CType(f, JALRATIX.frmUpdateReservation).btnSeated))
                        Screens.Press(m.lnkSearchBookings)
                        Assert.DoesNotContain(dao.getReservations(moved.Year, moved.Month, moved.Day), Function(r) r.t_nameProperty = name)
                    End Sub)
    End Sub

    ''' <summary>
    ''' frmMain's floor: a table booked for now warns (frmTableBooked) and stays closed when the
    ''' warning is cancelled; a table booked for the next half hour warns (frmTableIsBooked) and opens.
    ''' </summary>
    <Fact>
    Public Sub BookedTableWarnsWhenOpened()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        m.Activate()
                        Dim dao As New reservationDAOImpl
                        ' The column names the current half hour. For example, at 14:10 it is
                        ' t_14, and at 14:40 it is t_14_half.
                        Dim nowSlot = "t_" & Now.Hour & If(Now.Minute >= 30, "_half", "")
                        ' The column names the half hour after the current one. For example, at
                        ' 14:10 it is t_14_half, at 14:40 it is t_15, and at 23:40 it is t_24.
                        Dim nextSlot = If(Now.Minute < 30, "t_" & Now.Hour & "_half", "t_" & (Now.Hour + 1))
                        Dim nowName = Db.Unique("Booked Now")
                        Dim nextName = Db.Unique("Booked Next")
                        Dim ids As New List(Of Integer)
                        ' From 23:30 the next half hour is tomorrow's: only the booking for now is made.
                        Dim nextToday As Boolean = nextSlot <> "t_24"
                        ' Table 44 gets the booking for now and table 43 the booking for the next
                        ' half hour. Take keeps only the first booking when the next half hour is
                        ' past midnight.
                        For Each booking In {New With {.table = 44, .slot = nowSlot, .name = nowName}, New With {.table = 43, .slot = nextSlot, .name = nextName}}.Take(If(nextToday, 2, 1))
                            ' A duration of 0.5 is half an hour, so each booking fills the one
                            ' slot written below. The returned ID ties the contact and the time
                            ' rows to the booking.
                            Dim id = dao.addReservation(New JALRATIX.DTO.Reservations.reservationDTO With {.t_staffIDProperty = 1, .tableIDProperty = booking.table,
                                .t_yearProperty = Now.Year, .t_monthProperty = Now.Month, .t_dayProperty = Now.Day, .t_durationProperty = 0.5, .t_notesProperty = "", .t_KitchenNotesProperty = ""})
                            dao.addReservationContact(New JALRATIX.DTO.Reservations.reservationContactDTO With {.reservationIDProperty = id, .t_nameProperty = booking.name,
                                .t_contactProperty = "0400000000", .t_emailProperty = "", .t_coversProperty = "2"})
                            ' The slot column name is concatenated into the insert. Only that one
                            ' column is set to 1 for the booking.
                            dao.addReservationTime("insert into reservationTime (reservationID, " & booking.slot & ") values (" & id & ", 1)")
                            ' The IDs are kept so that both bookings can be marked seated at the
                            ' end of the test.
                            ids.Add(id)
                        Next
                        Till.Login()
                        ' The test waits until table 44 shows one of two colours and does not test
                        ' once. The message gives the colour and visibility the button had on
                        ' failure.
                        Assert.True(Till.WaitFor(Function() m.tbl44.BackColor = Color.FromArgb(51, 51, 51) Or m.tbl44.BackColor = Color.FromArgb(245, 152, 41)), m.tbl44.BackColor.ToString() & " visible " & m.tbl44.Visible)

                        ' The warning is cancelled, so the table must not open.
                        Screens.Answer("frmTableBooked", Sub(f) Screens.Press(CType(f, JALRATIX.frmTableBooked).btnCancel))
                        Screens.Tap(m.tbl44)
                        Assert.True(Screens.SaidAny("Table is Booked for"), String.Join(" // ", Screens.Said))
                        Assert.True(Screens.SaidAny(nowName))
                        ' A covers panel still at X of 1000 or more is taken to mean the table did
                        ' not open. The booked-next case below expects it under 1000.
                        Assert.True(m.xPanel_covers.Location.X >= 1000)

                        If nextToday Then
                            ' Logging in again puts the till back on the floor before the second
                            ' table is tapped.
                            Till.Login()
                            Screens.Tap(m.tbl43)
                            Assert.True(Screens.SaidAny("This table is booked"), String.Join(" // ", Screens.Said))
                            Assert.True(m.xPanel_covers.Location.X < 1000)
                        End If
                        Till.Login()
                        ' Bookings for the hour it is now may fall before the first hour the booking screens
                        ' show (7 AM): they are marked seated, which takes them off the lists.
                        For Each id In ids
                            Db.Query("update reservations set t_isSeated = 1 where ID = " & id)
                        Next
                    End Sub)
    End Sub

    ''' <summary>frmFloorMap (Tools > Floor Map Setup): table 41 moved and the layout saved under a name; frmRenameTables names it.</summary>
    <Fact>
    Public Sub FloorMapLayoutAndTableNamesAreSaved()
        Program.Start()
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        ' The table names are read before anything changes, so the Finally block can write them
        ' back even when an assertion fails.
        Dim names = st.getTableNames()
        Try
            Screens.Run(Sub()
                            Dim back = BackOfficeTests.Enter()
                            ' The snapshot of table 41 is taken before the moves, so the check
                            ' below tests the change rather than fixed coordinates. Single throws
                            ' if the map has no table 41, or more than one.
                            Dim before = st.getFloorMap().Single(Function(t) t.tableNumberProperty = 41)
                            Screens.Menu(back.FloorMapSetupToolStripMenuItem)
                            Dim f = Screens.Forms.frmFloorMap
                            Screens.Press(f.tbl41)
                            ' Two presses right and one press down are expected to shift the
                            ' stored position by X plus 2 and Y plus 1, one unit per press.
                            Screens.Press(f.btnRight)
                            Screens.Press(f.btnRight)
                            Screens.Press(f.btnDown)
                            Dim after = st.getFloorMap().Single(Function(t) t.tableNumberProperty = 41)
                            Assert.Equal(before.theXProperty + 2, after.theXProperty)
                            Assert.Equal(before.theYProperty + 1, after.theYProperty)
                            Dim nick = Db.Unique("Summer")
                            ' The reply is set before the Save As link, so the name prompt it
                            ' opens receives the unique layout name.
                            Screens.Reply(nick)
                            Screens.Follow(f.lnkSaveAs)
                            Assert.True(st.doesFloorNameExit(nick) > 0)
                            f.Close()

                            Screens.Menu(back.RenameTablesToolStripMenuItem)
                            Dim r = Screens.Forms.frmRenameTables
                            ' The list is indexed from zero, so entry 40 is taken as table 41's
                            ' name. The assertion checks this against the box on the form.
                            Assert.Equal(names(40).tableNameProperty, r.tab_41.Text)
                            r.tab_41.Text = "Patio"
                            ' The saved names are read back from the database afterwards, so this
                            ' press must store the edited name.
                            Screens.Press(r.btnReset)
                            Assert.Equal("Patio", st.getTableNames()(40).tableNameProperty)
                        End Sub)
        Finally
            ' The names are restored whatever happens, so the Patio name does not carry over into
            ' other tests.
            st.saveTableNames(names)
        End Try
    End Sub

    ''' <summary>frmRechargeLoyalty (customer screen, Recharge) adds 20.00; paying 12.00 of a takeaway by loyalty (split bill) uses it.</summary>
    <Fact>
    Public Sub LoyaltyCreditIsRechargedAndUsed()
        Screens.Run(Sub()
                        Dim back = BackOfficeTests.Enter()
                        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
                        ' The keys 2 and 0, then Cash, recharge 20.00. The credit check that
                        ' follows expects exactly that sum.
                        Dim id = rechargeNewCustomer(back, Db.Unique("Loyal"), "0422333444", Sub(r)
                                                                                                Screens.Press(r.btn_2)
                                                                                                Screens.Press(r.btn_0)
                                                                                                Screens.Press(r.btnCash)
                                                                                            End Sub)
                        Assert.Equal(20.0, customers.getTotalCreditRemaining(id), 2)

                        Dim product = Db.Unique("Loyal Wrap")
                        ' The order for takeaway 95 is given the customer's ID, so the loyalty
                        ' payment below can draw on the credit just recharged.
                        OrderTests.NewOrder("TAKEAWAY: 95", Products.Add(product, "Mains", 15), product, 15, 2, 0, id)
                        Screens.Answer("frmSplitBill", Sub(f)
                                                           Dim s = CType(f, JALRATIX.frmSplitBill)
                                                           s.t_amount.Text = "12"
                                                           Screens.Press(s.btnLoyalty)
                                                           Screens.Press(s.btnCash)
                                                       End Sub)
                        ' The split-bill answer is set before this payment, so pressing Split
                        ' leads into it. Paying 12 by loyalty leaves 20 minus 12, which is 8.00.
                        PaymentTests.PayFromBoard(Function(b) b.tbl95, Sub(p) Screens.Press(p.btnSplit))
                        Assert.Equal(8.0, customers.getTotalCreditRemaining(id), 2)
                    End Sub)
    End Sub

    ''' <summary>frmMaintainGiftVouchers sells a 50.00 voucher; at the till frmGiftVouchers takes 12.00 of it for a takeaway.</summary>
    <Fact>
    Public Sub GiftVoucherIsSoldAndRedeemed()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        ' A random eight-digit code keeps this voucher apart from vouchers left by
                        ' earlier runs.
                        Dim voucher = CStr(New Random().Next(10000000, 99999999))
                        Dim v = Screens.Open(Screens.Forms.frmMaintainGiftVouchers)
                        v.t_voucherID.Text = voucher
                        v.t_name.Text = "Gift for Sam"
                        v.t_value.Text = "50"
                        Screens.Press(v.btnEftpos)
                        Screens.Press(v.btnSave)
                        Dim customers As New JALRATIX.DAO.Customer.CustomerDAOImpl
                        Assert.Equal(50.0, customers.searchVoucherToUse(voucher).Single().t_remainingProperty, 2)

                        m.Activate()
                        Dim cake = TillData.NewProduct("Voucher Cake", "Voucher Test", 12)
                        ' The product is put on category 4, button 3. The cache is reloaded after
                        ' this, so the till shows the new button before it is pressed.
                        TillData.PutOnButton(cake, "Voucher Cake", 4, 3)
                        Till.ReloadCache()
                        Till.Login()
                        Till.Click(m.btnGetTakeaway)
                        Till.Click(m.btn_cat_4)
                        Till.Tap(m.btn_pro_3)
                        ' One cake at 12 makes the order total exactly 12.00. This is the sum the
                        ' voucher should cover.
                        Assert.Equal(12.0, JALRATIX.frmMain.orderTotal)
                        Till.Click(m.btnPayTake)
                        ' The gift voucher screen's answer types the code, checks that the search
                        ' panel is shown, and sends. It is set before the button that opens the
                        ' screen.
                        Screens.Answer("frmGiftVouchers", Sub(f)
                                                              Dim g = CType(f, JALRATIX.frmGiftVouchers)
                                                              g.t_search.Text = voucher
                                                              Assert.True(g.pnl_search.Visible)
                                                              Screens.Press(g.btnSend)
                                                          End Sub)
                        Screens.Press(m.btnGiftVoucher2)
                        ' Pending messages are processed before the balance is read, so the
                        ' redemption has finished when it is checked.
                        Till.Pump()
                        ' The voucher balance is expected to be 50 minus 12, which is 38.00.
                        Assert.Equal(38.0, customers.searchVoucherToUse(voucher).Single().t_remainingProperty, 2)
                        ' The newest voucher payment's order is taken as this sale. Its payments
                        ' must add up to the full 12.00 total.
                        Dim orderID = CInt(Till.Scalar("select max(t_orderID) from payments where t_paymentMethod = 'Voucher'"))
                        Assert.Equal(12.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0", orderID)), 2)
                    End Sub)
    End Sub

    ''' <summary>After the start, every table shown on the floor's first level is the control under its centre (none lies under the floor's header).</summary>
    <Fact>
    Public Sub EachTableOnTheFloorIsTheControlUnderItsCentre()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Click(m.btn1)
                     ' Tables 1 to 50 are looked up by name, and hidden ones are dropped.
                     ' Requiring 50 then means every table is visible.
                     Dim tables = Enumerable.Range(1, 50).Select(Function(n) Screens.Member(Of Button)(m, "tbl" & n)).Where(Function(t) t.Visible).ToList()
                     Assert.Equal(50, tables.Count)
                     ' The centre is the location plus half the width and half the height, using
                     ' integer division. A table counts as covered when the floor reports any
                     ' other control at that point, with invisible ones skipped.
                     Dim covered = tables.Where(Function(t) m.xPanel_Floor.GetChildAtPoint(t.Location + New Size(t.Width \ 2, t.Height \ 2), GetChildAtPointSkip.Invisible) IsNot t)
                     ' Joining the covered tables' texts gives an empty string only when none are
                     ' covered. Otherwise the failure shows which tables are covered.
                     Assert.Equal("", String.Join(" ", covered.Select(Function(t) t.Text)))
                 End Sub)
    End Sub
End Class
