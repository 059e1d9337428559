Imports JALRATIX

''' <summary>
''' Tables on the floor, customers and delivery at the till, the bookings panel, through
''' frmMain's own buttons. Each test uses its own tables.
''' </summary>
Public Class TableTests

    ''' <summary>
    ''' These are the back colours the floor gives a table, taken while it holds an open order and
    ''' free otherwise. The tests wait for these exact values.
    ''' </summary>
    Friend Shared ReadOnly taken As Color = Color.FromArgb(0, 173, 238)
    Friend Shared ReadOnly free As Color = Color.FromArgb(51, 51, 51)

    ''' <summary>
    ''' Follows one table order from start to finish: covers, send, reopen, move to table 6, bill
    ''' and cash payment, ending with the table free again.
    ''' </summary>
    <Fact>
    Public Sub TableIsOpenedWithCoversSentMovedBilledAndPaid()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' The product is made for this test at 30. The cache is reloaded before
                     ' logging in so the till can see the product.
                     Dim steak = TillData.NewProduct("Table Steak", "Table Test", 30)
                     Till.ReloadCache()
                     Till.Login()
                     ' btn1 shows the level that holds table 5. The colour is polled with WaitFor,
                     ' and a failure message carries the till state and the table's colour and
                     ' visibility.
                     Till.Click(m.btn1)
                     Assert.True(Till.WaitFor(Function() m.tbl5.BackColor = free), Till.State() & "; tbl5 " & m.tbl5.BackColor.ToString() & If(m.tbl5.Visible, "", " hidden"))

                     ' A free table asks for its covers, then opens for ordering.
                     Till.Tap(m.tbl5)
                     ' Panels slide in from off-screen. An X under 1000 means this panel is
                     ' showing, and over 1000 (checked in a later test) that it has closed.
                     Assert.True(m.xPanel_covers.Location.X < 1000, Till.State())
                     Assert.Equal("Table 5", m.lblTableForCovers.Text)
                     Till.Click(m.btn_4_covers)
                     ' Choosing four covers opens the table for ordering and puts its name on
                     ' btnSelectTable.
                     Assert.Equal("TABLE: 5", m.btnSelectTable.Text)

                     ' updateCart puts the product straight into the cart, without the product
                     ' buttons.
                     m.updateCart(steak, "", 0)
                     Till.Click(m.btnAccount_2)
                     ' The order just sent is the one with the highest ID. The table is stored in
                     ' its notes as "TABLE: 5" and the covers in numberOfPeople.
                     Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orders"))
                     Assert.Equal("TABLE: 5", CStr(Till.Scalar("select t_orderNotes from orders where t_orderID = @p0", orderID)))
                     Assert.Equal(4, CInt(Till.Scalar("select numberOfPeople from orders where t_orderID = @p0", orderID)))
                     Assert.Equal(1, Till.Count("select count(*) from orderItems where t_orderID = @p0 and t_productID = @p1", orderID, steak))

                     ' The floor shows the table taken; touching it opens what it has ordered.
                     Assert.True(Till.WaitFor(Function() m.tbl5.BackColor = taken), Till.State() & "; tbl5 " & m.tbl5.BackColor.ToString() & If(m.tbl5.Visible, "", " hidden"))
                     ' Tapping a taken table loads its order instead of asking for covers. One
                     ' cart row at 30 gives a table total of 30.
                     Till.Tap(m.tbl5)
                     Assert.Equal("TABLE: 5", m.lblTableNumber.Text)
                     Assert.Equal("Covers: 4", m.btnCovers.Text)
                     Assert.Equal(30.0, CDbl(m.lblTableTotal.Text))
                     Assert.Equal(1, m.dgTableCart.RowCount)

                     ' Moved to table 6, picked on the floor plan.
                     Till.Answer("floorPlanTables", Sub(f) Till.Click(CType(f, floorPlanTables).tbl6))
                     ' btnMerge opens the floor plan, and the answer registered just above picks
                     ' tbl6 there. The move shows in the order's notes as "TABLE: 6".
                     Till.Click(m.btnMerge)
                     Assert.Equal("TABLE: 6", CStr(Till.Scalar("select t_orderNotes from orders where t_orderID = @p0", orderID)))
                     Assert.Equal("TABLE: 6", m.lblTableNumber.Text)

                     ' The bill prints (no printer here: the program reports it) and is logged.
                     Dim billsBefore = Till.Count("select count(*) from billPrintLog where tableName = 'TABLE: 6'")
                     Till.Click(m.btnPrintBill)
                     Assert.Equal(billsBefore + 1, Till.Count("select count(*) from billPrintLog where tableName = 'TABLE: 6'"))

                     ' Paid with a $50 note: $20 change.
                     Till.Click(m.btnPayTableOrder)
                     ' The pay screen carries the order's total of 30. Pressing 5 then 0 enters 50
                     ' as the cash tendered.
                     Assert.Equal(30.0, CDbl(m.txtTotal_2.Text))
                     Till.Click(m.btn_5_2)
                     Till.Click(m.btn_0_2)
                     ' Dialogs are cleared so the change message looked for below can only come
                     ' from this payment.
                     Till.ClearDialogs()
                     Till.Click(m.btnCash_2_2)
                     ' The payment is stored as the 30 owed, not the 50 tendered. 50 minus 30
                     ' gives the $20.00 change in the dialog.
                     Assert.Equal(30.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                     Assert.Contains(Till.Dialogs, Function(d) d.Contains("Change Due: $20.00"))
                     ' Once the order is paid, table 6 goes back to the free colour.
                     Assert.True(Till.WaitFor(Function() m.tbl6.BackColor = free), Till.State() & "; tbl6 " & m.tbl6.BackColor.ToString() & If(m.tbl6.Visible, "", " hidden"))
                 End Sub)
    End Sub

    ''' <summary>
    ''' Adds a customer through the DAO with t_showProperty set to 1. It returns the newest
    ''' customer's ID, which is this one provided no other customer is added in between.
    ''' </summary>
    Private Shared Function newCustomer(ByVal name As String, ByVal surname As String, ByVal mobile As String, ByVal street As String, ByVal suburb As String) As Integer
        Dim c As New DTO.Customer.customerDTO
        c.t_nameProperty = name
        c.t_surnameProperty = surname
        c.t_mobileProperty = mobile
        c.t_add1_1Property = street
        c.t_city_1Property = suburb
        c.t_showProperty = 1
        Dim dao As New DAO.Customer.CustomerDAOImpl
        dao.addCustomer(c, "")
        Return dao.getLastCustomer().t_customerIDProperty
    End Function

    ''' <summary>The customer search at the till: the text typed finds the customer, Save takes it.</summary>
    Private Shared Sub findCustomer(ByVal m As frmMain, ByVal text As String)
        ' The search must return exactly one row, so the text given has to find only this
        ' customer. The first cell is made current so Save takes that row.
        Till.Click(m.btnMyCustomer)
        Assert.True(m.xPanel_Customer.Location.X < 1000, Till.State())
        m.cboSearchOption_customer.Text = "Name / Phone Number"
        m.t_search_customer.Text = text
        Assert.Equal(1, m.dgSearchResults.RowCount)
        m.dgSearchResults.CurrentCell = m.dgSearchResults.Rows(0).Cells(0)
        Till.Click(m.btnSave_customer)
    End Sub

    ''' <summary>
    ''' Finds an existing customer at the till, then adds a new one whose address is built from a
    ''' postcode's suburbs and a suburb's streets.
    ''' </summary>
    <Fact>
    Public Sub CustomerIsFoundAndAddedAtTheTill()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim fiona = newCustomer("Fiona", "Found", "0400111222", "1 Sea St", "Bondi")
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)

                     findCustomer(m, "Fiona Found")
                     ' Taking the customer sets frmMain's shared customerID and puts the full name
                     ' on btnMyCustomer.
                     Assert.Equal(fiona, frmMain.customerID)
                     Assert.Equal("Fiona Found", m.btnMyCustomer.Text)

                     ' Customers are counted first so the add shows as exactly one more row.
                     Dim customersBefore = Till.Count("select count(*) from customers")
                     Till.Click(m.btnMyCustomer)
                     Till.Click(m.btnAddNewCustomer)
                     Assert.True(m.xPanel_AddCustomer.Location.X < 1000, Till.State())
                     m.t_nameNewCustomer.Text = "Adam"
                     m.t_surname.Text = "Added"
                     m.t_mobile.Text = "0400999888"
                     ' Validate! lists the postcode's suburbs, Populate Streets! the suburb's streets; the address is made of them.
                     Db.Query("insert into deliveryAddress (t_postcode, t_suburb, t_street) values ('2099', 'Dee Why', 'Pittwater Rd'), ('2099', 'Dee Why', 'Oaks Ave'), ('2099', 'Cromer', 'Fisher Rd')")
                     m.t_postcode.Text = "2099"
                     Screens.Follow(m.lnkValidate)
                     Assert.Equal({"Cromer", "Dee Why"}, m.cboSuburb.Items.Cast(Of String).OrderBy(Function(x) x).ToArray())
                     m.cboSuburb.SelectedItem = "Dee Why"
                     Screens.Follow(m.lnkPopulateStreets)
                     Assert.Equal({"Oaks Ave", "Pittwater Rd"}, m.cboStreet.Items.Cast(Of String).OrderBy(Function(x) x).ToArray())
                     m.cboStreet.SelectedItem = "Oaks Ave"
                     m.t_no.Text = "12"
                     ' The loyalty discount is left empty to check that the add goes through
                     ' without it.
                     m.t_loyaltyDiscount.Text = ""
                     Till.Click(m.btnDoAddNewCustomer)
                     Assert.Equal(customersBefore + 1, Till.Count("select count(*) from customers"))
                     ' The new customer, the highest ID with this name, becomes the chosen
                     ' customer.
                     Assert.Equal(CInt(Till.Scalar("select max(t_customerID) from customers where t_name = 'Adam' and t_surname = 'Added'")), frmMain.customerID)
                     Assert.Equal("Adam Added", m.btnMyCustomer.Text)
                     ' The address is stored as number, street and " ST" in t_add1_1, and as
                     ' suburb and postcode in t_city_1. So "12", "Oaks Ave", "Dee Why" and "2099"
                     ' give "12 Oaks Ave ST|Dee Why 2099".
                     Assert.Equal("12 Oaks Ave ST|Dee Why 2099", CStr(Till.Scalar("select t_add1_1 + '|' + t_city_1 from customers where t_customerID = @p0", frmMain.customerID)))
                     ' A customer added at the till is stored with t_account set to 1.
                     Assert.Equal(1, CInt(Till.Scalar("select t_account from customers where t_customerID = @p0", frmMain.customerID)))
                 End Sub)
    End Sub

    ''' <summary>At the loyalty branch (Peldenor's) a customer added at the till, not the one chosen before, is sent on to Order Up!.</summary>
    <Fact>
    Public Sub CustomerAddedAtTheLoyaltyBranchIsTheOneSentOn()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' The first argument is False here and True in the next test, where the
                     ' loyalty service is out of reach. The steps run inside the loyalty branch's
                     ' setting.
                     Till.AtTheLoyaltyBranch(False, Sub()
                         Till.Click(m.btnGetTakeaway)
                         ' The customer chosen first has no email.
                         m.populateCustomer("", newCustomer("Nora", "Noemail", "0400555666", "3 Bay St", "Coogee"))
                         Till.Click(m.btnMyCustomer)
                         Till.Click(m.btnAddNewCustomer)
                         m.t_nameNewCustomer.Text = "Ella"
                         m.t_surname.Text = "Emailed"
                         m.t_email.Text = "ella@example.com"
                         Till.ClearDialogs()
                         ' Dialogs were cleared just before, so the update message can only come
                         ' from this add.
                         Till.Click(m.btnDoAddNewCustomer)
                         Assert.Contains(Till.Dialogs, Function(d) d.Contains("Order Up! has also been updated!"))
                     End Sub)
                 End Sub)
    End Sub

    ''' <summary>At the loyalty branch, with Order Up! out of reach, the customer added at the till is still chosen and the panel closes.</summary>
    <Fact>
    Public Sub CustomerAddedWhileOrderUpIsDownIsChosen()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' Even with the loyalty service out of reach, the add must finish. The panel
                     ' moves back off-screen and the new customer becomes the chosen one.
                     Till.AtTheLoyaltyBranch(True, Sub()
                         Till.Click(m.btnGetTakeaway)
                         Till.Click(m.btnMyCustomer)
                         Till.Click(m.btnAddNewCustomer)
                         m.t_nameNewCustomer.Text = "Owen"
                         m.t_surname.Text = "Offline"
                         m.t_email.Text = "owen@example.com"
                         Till.Click(m.btnDoAddNewCustomer)
                         Assert.True(m.xPanel_AddCustomer.Location.X > 1000, Till.State())
                         Assert.Equal(CInt(Till.Scalar("select max(t_customerID) from customers where t_name = 'Owen'")), frmMain.customerID)
                     End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DeliveryOrderCarriesTheCustomersAddress()
        Till.Run(Sub()
                     Dim m = Till.Main
                     ' One product at 16 is the whole order, so the cash paid must come to 16.
                     Dim curry = TillData.NewProduct("Delivery Curry", "Delivery Test", 16)
                     newCustomer("Dora", "Delivery", "0400333444", "5 Beach Rd", "Manly")
                     Till.ReloadCache()
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     m.updateCart(curry, "", 0)
                     findCustomer(m, "Dora Delivery")

                     ' btnDelivery fills the four delivery fields from the chosen customer: name,
                     ' street, suburb and phone.
                     Till.Click(m.btnDelivery)
                     Assert.Equal("Dora Delivery", m.t_address1_delivery.Text)
                     Assert.Equal("0400333444", m.t_address4_delivery.Text)
                     Assert.Equal("5 Beach Rd", m.t_address2_delivery.Text)
                     Assert.Equal("Manly", m.t_address3_delivery.Text)
                     ' rd3_delivery is checked and Button105 confirms the delivery details before
                     ' payment.
                     m.rd3_delivery.Checked = True
                     Till.Click(m.Button105)

                     Till.Click(m.btnCash_2)
                     Dim orderID As Integer = CInt(Till.Scalar("select max(t_orderID) from orders"))
                     ' The order keeps name and phone joined by "- " in t_deliveredTo1, and street
                     ' and suburb in the next two fields.
                     Assert.Equal("Dora Delivery- 0400333444", CStr(Till.Scalar("select t_deliveredTo1 from orders where t_orderID = @p0", orderID)))
                     Assert.Equal("5 Beach Rd", CStr(Till.Scalar("select t_deliveredTo2 from orders where t_orderID = @p0", orderID)))
                     Assert.Equal("Manly", CStr(Till.Scalar("select t_deliveredTo3 from orders where t_orderID = @p0", orderID)))
                     Assert.Equal(16.0, CDbl(Till.Scalar("select sum(t_paid) from payments where t_orderID = @p0 and t_paymentMethod = 'Cash'", orderID)))
                 End Sub)
    End Sub

    <Fact>
    Public Sub BookingsPanelListsTodaysReservations()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Login()
                     Dim bookings As New DAO.Reservations.reservationDAOImpl
                     Dim booking As New DTO.Reservations.reservationDTO
                     ' The booking is made through the reservation DAO for today at table 7.
                     ' addReservation returns the ID that ties the contact row and time row to it.
                     booking.t_staffIDProperty = frmMain.theStaffID
                     booking.tableIDProperty = 7
                     booking.t_yearProperty = Now.Year
                     booking.t_monthProperty = Now.Month
                     booking.t_dayProperty = Now.Day
                     booking.t_durationProperty = 0.5
                     booking.t_notesProperty = "Window seat"
                     booking.t_KitchenNotesProperty = ""
                     Dim bookingID = bookings.addReservation(booking)
                     Dim contact As New DTO.Reservations.reservationContactDTO
                     contact.reservationIDProperty = bookingID
                     contact.t_nameProperty = "Bella Booking"
                     contact.t_contactProperty = "0400555666"
                     contact.t_emailProperty = ""
                     contact.t_coversProperty = "3"
                     bookings.addReservationContact(contact)
                     ' Half an hour from 7 pm, as the booking screen writes it.
                     bookings.addReservationTime("insert into reservationTime (reservationID,t_19) values (" & bookingID & ", 1)")

                     ' btnFloorMapDGVisible shows the bookings grid. Its fourth column holds the
                     ' contact name.
                     Till.Click(m.btnFloorMapDGVisible)
                     Assert.True(m.dgReservations.Visible, Till.State())
                     Dim names = m.dgReservations.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(3).Value)).ToList
                     Assert.Contains("Bella Booking", names)
                     ' The label must reach at least this booking's three covers. The >= check
                     ' leaves room for other bookings made for today.
                     Assert.True(CInt(m.lblReservation3.Text) >= 3, Till.State())
                 End Sub)
    End Sub

    <Fact>
    Public Sub FloorLevelsStillSwitchOnceATabHasOrders()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim beer = TillData.NewProduct("Tab Beer", "Tab Test", 9)
                     Till.ReloadCache()
                     Till.Login()
                     ' Level 5 holds the tabs; a free tab asks for a name, then opens for ordering.
                     Till.Click(m.btn5)
                     Assert.True(m.tbl101.Visible, Till.State())
                     ' Table 101 is on level 5. Tapping it while free opens the name panel, and Go
                     ' opens the tab for ordering.
                     Till.Tap(m.tbl101)
                     Assert.True(m.xPanel_Tap.Location.X < 1000, Till.State())
                     m.t_name.Text = "Tom"
                     Till.Click(m.btnGo)
                     Assert.Equal("TABLE: 101", m.btnSelectTable.Text)
                     m.updateCart(beer, "", 0)
                     Till.Click(m.btnAccount_2)
                     ' The order is found through the order items holding this test's product, so
                     ' orders from other tests don't get in the way. Its notes name table 101.
                     Assert.Equal("TABLE: 101", CStr(Till.Scalar("select t_orderNotes from orders where t_orderID = (select max(t_orderID) from orderItems where t_productID = @p0)", beer)))
                     Assert.True(Till.WaitFor(Function() m.tbl101.BackColor = taken), Till.State() & "; tbl101 " & m.tbl101.BackColor.ToString() & If(m.tbl101.Visible, "", " hidden"))

                     ' The floor redraws the open tab; the levels still switch.
                     Till.Click(m.btn1)
                     ' After btn1, the open tab on level 5 is hidden and level 1's table 5 shows.
                     ' btn5 then reverses both.
                     Assert.False(m.tbl101.Visible)
                     Assert.True(m.tbl5.Visible, Till.State())
                     Till.Click(m.btn5)
                     Assert.True(m.tbl101.Visible, Till.State())
                     Assert.False(m.tbl5.Visible)
                 End Sub)
    End Sub
End Class
