Imports JALRATIX.DAO.Order
Imports JALRATIX.DTO.Order

''' <summary>
''' Order DAO tests built through NewOrder; each uses a name from Db.Unique, so lookups by name or
''' table match only that test's rows.
''' </summary>
Public Class OrderTests
    ''' <summary>An order as frmMain.processOrder writes it: header, lines, payment.</summary>
    Friend Shared Function NewOrder(notes As String, productID As Integer, name As String, price As Double, qty As Integer, paid As Double, Optional customerID As Integer = 1000, Optional customer As String = "Cash Sale") As Integer
        Dim dao As New orderDAOImpl
        ' GST is a tenth of the GST-inclusive total, so 4.4 × 2 = 8.8 gives 8.8 / 11 = 0.80; given
        ' equals paid and change is 0.
        Dim o As New orderDTO With {.t_customerProperty = customer, .t_customerIDProperty = customerID, .t_staffProperty = 1, .t_staffStringProperty = "Admin",
            .t_soldTo1Property = "Cash Sale", .t_soldTo2Property = "", .t_soldTo3Property = "", .t_deliveredTo1Property = "", .t_deliveredTo2Property = "",
            .t_deliveredTo3Property = "", .t_orderNotesProperty = notes, .t_gstProperty = Math.Round(price * qty / 11, 2), .t_discountProperty = 0,
            .t_orderTotalProperty = price * qty, .t_givenProperty = paid, .t_changeProperty = 0, .NumberOfPeopleProperty = 2, .t_showProperty = 1}
        Dim id = dao.createOrder(o)
        Assert.True(id > 0)
        ' The line amount is the price without 10% tax times the quantity, so 4.4 / 1.1 × 2 = 8.0;
        ' the schnitzel and chips orders' lines come to 20.
        Dim item As New orderItemsDTO With {.t_orderIDProperty = id, .t_productIDProperty = productID, .t_dscaProperty = name,
            .t_amtaProperty = price / 1.1 * qty, .t_coprProperty = 1.5, .t_qanaProperty = qty, .t_taxProperty = 10}
        ' The same item goes in both lists, and the call is expected to report 2 rows written.
        Assert.Equal(2, dao.createOrderItems(New List(Of orderItemsDTO) From {item}, New List(Of orderItemsDTO) From {item}))
        ' No payment row is added when paid is 0, which the table tests use to keep an order open.
        If paid > 0 Then
            Assert.Equal(1, dao.addPayment(New paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = "Cash", .paidProperty = paid, .t_datePaidProperty = Now}, ""))
        End If
        Return id
    End Function

    <Fact>
    Public Sub OrderWithItemsAndPaymentIsReadBack()
        Db.Ready()
        ' The last logged error is noted first, so ErrorsSince at the end checks only errors
        ' raised during this test.
        Dim since = Db.LastError()
        Dim name = Db.Unique("Flat White")
        Dim productID = Db.AddProduct(name, "Coffee", 4.4)
        Dim id = NewOrder("TAKEAWAY: 100", productID, name, 4.4, 2, 8.8)
        Dim dao As New orderDAOImpl
        Dim o = dao.getOrders(id)
        Assert.Equal(id, o.t_orderIDProperty)
        Assert.Equal(8.8, o.t_orderTotalProperty, 2)
        Assert.Equal(Now.Date, o.t_dateProperty.Date)
        Dim items = dao.getOrderItems(id, 0)
        Assert.Single(items)
        Assert.Equal(name, items(0).t_dscaProperty)
        Assert.Equal(2.0, items(0).t_qanaProperty)
        Dim payments = dao.getPayments(id)
        Assert.Single(payments)
        Assert.Equal("Cash", payments(0).t_paymentMethodProperty)
        Assert.Equal(8.8, payments(0).paidProperty, 2)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>A table order stays open until paid; reopening its invoice makes it open again.</summary>
    <Fact>
    Public Sub TableOrderIsOpenUntilPaidAndReopens()
        Db.Ready()
        Dim since = Db.LastError()
        Dim name = Db.Unique("Steak")
        Dim productID = Db.AddProduct(name, "Mains", 33)
        Dim table = "TABLE: " & Db.Unique("T")
        Dim id = NewOrder(table, productID, name, 33, 1, 0)
        Dim dao As New orderDAOImpl
        Dim open = dao.getRestaurantTotalOrder(table, 0)
        Assert.Single(open)
        Assert.Equal(33.0, open(0).OrderRemainingProperty, 2)
        Assert.Contains(dao.getOpenRestaurantOrders(), Function(x) x.TableNameProperty = table)
        Assert.Single(dao.getOpenRestaurantOrdersForTable(table))

        ' A payment of the full 33 closes the order, and the table leaves both open lists.
        dao.addPayment(New paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = "EFTPOS", .paidProperty = 33}, "")
        Assert.Empty(dao.getRestaurantTotalOrder(table, 0))
        Assert.DoesNotContain(dao.getOpenRestaurantOrders(), Function(x) x.TableNameProperty = table)

        ' Reopening must return a positive count, delete the payment and put the order back in the
        ' table's open list.
        Assert.True(dao.reOpenInvoice(id) > 0)
        Assert.Empty(dao.getPayments(id))
        Assert.Single(dao.getRestaurantTotalOrder(table, 0))
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMain's tables items: a line of an order paid in two parts goes from 2 to 1, and the line's amount comes off the paid total once.</summary>
    <Fact>
    Public Sub LineCutOnAnOrderPaidInTwoPartsComesOffThePaymentsOnce()
        Db.Ready()
        Dim since = Db.LastError()
        Dim name = Db.Unique("Schnitzel")
        ' The order totals 2 × 11 = 22 and is paid 10 here, then 12 below, so 22 in all.
        Dim id = NewOrder("TABLE: " & Db.Unique("S"), Db.AddProduct(name, "Mains", 11), name, 11, 2, 10)
        Dim dao As New orderDAOImpl
        Assert.Equal(1, dao.addPayment(New paymentDTO With {.t_orderIDProperty = id, .t_paymentMethodProperty = "EFTPOS", .paidProperty = 12, .t_datePaidProperty = Now}, ""))
        ' Cutting one of the two lines must leave a total of 11 and payments summing to 11: 22 −
        ' 11 taken off once.
        Assert.Equal(1, dao.updateItemFromOrder(id, name, 10, 1, 11, 1, 20, 10))
        Assert.Equal(11.0, dao.getOrders(id).t_orderTotalProperty, 2)
        Assert.Equal(11.0, dao.getPayments(id).Sum(Function(x) x.paidProperty), 2)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub

    ''' <summary>frmMain's tables items: of two lines with the same name, cutting the 5.00 line changes that line, not the 20.00 one.</summary>
    <Fact>
    Public Sub LineCutChangesTheLineWithItsOwnAmount()
        Db.Ready()
        Dim name = Db.Unique("Chips")
        Dim productID = Db.AddProduct(name, "Sides", 11)
        ' The first line is 2 × 11 at 11 / 1.1 × 2 = 20; a second 5.00 line with the same name is
        ' added below.
        Dim id = NewOrder("TABLE: " & Db.Unique("C"), productID, name, 11, 2, 0)
        Dim dao As New orderDAOImpl
        Dim line As New orderItemsDTO With {.t_orderIDProperty = id, .t_productIDProperty = productID, .t_dscaProperty = name,
            .t_amtaProperty = 5, .t_coprProperty = 1.5, .t_qanaProperty = 1, .t_taxProperty = 10}
        dao.createOrderItems(New List(Of orderItemsDTO) From {line}, New List(Of orderItemsDTO) From {line})
        Assert.Equal(1, dao.updateItemFromOrder(id, name, 5, 0.5, 5.5, 0, 5, 0))
        ' Sorted amounts show the 5.00 line cut to 0 and the 20.00 line unchanged.
        Assert.Equal({0.0, 20.0}, dao.getOrderItems(id, 0).Select(Function(x) CDbl(x.t_amtaProperty)).OrderBy(Function(x) x).ToArray())
    End Sub
End Class

Public Class PrintTests
    ''' <summary>frmMain.printAllReports: today's product sales report holds the sale just made.</summary>
    <Fact>
    Public Sub SalesReportShowsTheSaleJustMade()
        Db.Ready()
        Dim since = Db.LastError()
        Dim name = Db.Unique("Latte")
        Dim productID = Db.AddProduct(name, "Coffee", 5.5)
        OrderTests.NewOrder("TAKEAWAY: 100", productID, name, 5.5, 3, 16.5)
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim today As String
        ' getSQLDate runs a probe that sets a DATETIME from the text '1/31/2011'; a result of 1
        ' makes today's date text month first, otherwise day first.
        If st.getSQLDate("DECLARE @dt DATETIME SET @dt = '1/31/2011' SELECT @dt as test") = 1 Then
            today = Now.Month & "/" & Now.Day & "/" & Now.Year
        Else
            today = Now.Day & "/" & Now.Month & "/" & Now.Year
        End If
        ' The report covers today from 00:00:01 AM to 11:59:59 PM.
        Dim report = New JALRATIX.DAO.Printing.printDAOImpl().printSalesReport(today & " 00:00:01 AM", today & " 11:59:59 PM", 0)
        Dim row = report.Single(Function(r) r.t_productProperty = name)
        Assert.Equal(3.0, CDbl(row.t_quantityProperty))
        ' Three at 5.5 gives 16.5.
        Assert.Equal(16.5, CDbl(row.t_valueProperty), 2)
        Assert.Equal("", Db.ErrorsSince(since))
    End Sub
End Class
