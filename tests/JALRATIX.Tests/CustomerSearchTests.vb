Imports JALRATIX

''' <summary>
''' The customer grids and the order search on a till as the program ships it, through
''' frmMain's own buttons.
''' </summary>
Public Class CustomerSearchTests

    ''' <summary>The properties of the grid's visible columns, left to right.</summary>
    Private Shared Function shown(ByVal grid As DataGridView) As String()
        ' Columns are ordered by DisplayIndex, the order seen on screen, rather than by their
        ' place in the Columns collection, and hidden columns are left out.
        Return grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.DataPropertyName).ToArray()
    End Function

    ''' <summary>
    ''' Both the customer panel and the reservation's customer search are expected to show these
    ''' five properties in this order.
    ''' </summary>
    Private Shared ReadOnly customerColumns As String() = {"t_customerIDProperty", "t_companyProperty", "t_customer_nameProperty", "t_emailProperty", "t_mobileProperty"}

    ''' <summary>Get Takeaway, then Select Customer lists the shop's walk-in customers 1000 and 1001.</summary>
    <Fact>
    Public Sub SelectCustomerListsTheWalkInCustomers()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Till.Login()
                     Till.Click(m.btnGetTakeaway)
                     ' The customer panel is opened only after a takeaway has been started with
                     ' Get Takeaway.
                     Till.Click(m.btnMyCustomer)
                     ' An X below 1000 means the customer panel has been moved onto the visible
                     ' area; Till.State describes the screen when this fails.
                     Assert.True(m.xPanel_Customer.Location.X < 1000, Till.State())
                     ' Each row's bound item is cast to customerDTO, so the grid has to be bound
                     ' to customer DTOs.
                     Dim listed = m.dgSearchResults.Rows.Cast(Of DataGridViewRow).Select(Function(r) CType(r.DataBoundItem, DTO.Customer.customerDTO)).ToList()
                     Assert.Contains(listed, Function(c) c.t_customerIDProperty = 1000 And c.t_nameProperty = "Cash Sale")
                     Assert.Contains(listed, Function(c) c.t_customerIDProperty = 1001 And c.t_nameProperty = "Walk-In")
                     Assert.Equal(customerColumns, shown(m.dgSearchResults))
                 End Sub)
    End Sub

    ''' <summary>Add Reservation's SELECT CUSTOMER shows the customer's ID, company, name, e-mail and mobile, and fills them in.</summary>
    <Fact>
    Public Sub ReservationTakesTheSelectedCustomer()
        Screens.Run(Sub()
                        Dim m = Till.Main
                        Till.Login()
                        Dim name = Db.Unique("Booker")
                        Dim id = CustomerTests.NewCustomer(name)
                        Dim columns As String() = Nothing
                        Screens.Answer("frmSearchReservation", Sub(f)
                                                                   FloorTests.pickBooking(f, name, id)
                                                                   columns = shown(CType(f, frmSearchReservation).dg_Search)
                                                               End Sub)
                        Screens.Answer("frmAddReservation", Sub(f)
                                                                Dim a = CType(f, frmAddReservation)
                                                                ' The name field starts as Walk-In, so the checks
                                                                ' below show that selecting the customer replaced
                                                                ' it.
                                                                a.t_name.Text = "Walk-In"
                                                                Screens.Follow(a.lnkSelectCustomer)
                                                                ' The name shown is the customer's name followed by
                                                                ' the surname NewCustomer gives every customer; the
                                                                ' contact and e-mail are also NewCustomer's fixed
                                                                ' values.
                                                                Assert.Equal(name & " Tester", a.t_name.Text)
                                                                Assert.Equal("0411222333", a.t_contact.Text)
                                                                Assert.Equal("t@example.com", a.t_email.Text)
                                                            End Sub)
                        Screens.Answer("frmFloorReservation", Sub(f)
                                                                  Dim r = CType(f, frmFloorReservation)
                                                                  ' The booking is made 9 days ahead.
                                                                  r.cboDate.Value = Now.Date.AddDays(9)
                                                                  Screens.Press(r.Button36)
                                                                  Screens.Press(r.tbl14)
                                                              End Sub)
                        Screens.Press(m.lnkAddReservation)
                        ' This check makes sure frmAddReservation was reached; without it, its
                        ' assertions might never run and the test could still pass.
                        Assert.True(Screens.SaidAny("frmAddReservation"), String.Join(" // ", Screens.Said))
                        ' The columns were captured inside frmSearchReservation's answer and are
                        ' compared only once the whole chain has run.
                        Assert.Equal(customerColumns, columns)
                    End Sub)
    End Sub

    ''' <summary>After Reprint Table found no printed bills, View Order shows its orders.</summary>
    <Fact>
    Public Sub ViewOrderListsOrdersAfterAnEmptyReprintList()
        Till.Run(Sub()
                     Dim m = Till.Main
                     Dim name = Db.Unique("Viewed Vindaloo")
                     ' The order is one line at 18, with no customer given.
                     Dim id = OrderTests.NewOrder("TAKEAWAY: 101", Db.AddProduct(name, "Mains", 18), name, 18, 1, 18)
                     ' A till with no printed bills.
                     Till.Scalar("delete from reprintTable")
                     Till.Login()
                     Till.Click(m.btnReprintTable_Main)
                     ' With no printed bills, the search grid is not shown.
                     Assert.False(m.dg_Search.Visible)
                     ' The empty search is closed before View Order is pressed.
                     Till.Click(m.btnCloseSearch)

                     Till.Click(m.btnViewOrder_Main)
                     Assert.True(m.dg_Search.Visible, Till.State())
                     ' The first cell of each row holds the order ID.
                     Assert.Contains(m.dg_Search.Rows.Cast(Of DataGridViewRow), Function(r) CInt(r.Cells(0).Value) = id)
                 End Sub)
    End Sub
End Class
