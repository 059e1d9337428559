Imports System.Data.SqlClient
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DTO.Printing
Namespace DAO.Customer
''' <summary>
''' Customers and what hangs off them: loyalty credit (customerLoyalty: a recharge has t_charge and
''' t_invoice 0, a purchase on the card has t_total and the order as t_invoice, so the credit is
''' sum(t_charge) - sum(t_total)), loyalty points (loyaltyPoints), usual orders (usuals), the nine
''' favourite products (customerFavorites) and gift vouchers (giftVouchers, with the voucher's ID,
''' buyer, expiry and deposit in giftVoucherDetails; what payments have taken from a voucher is in
''' payments with t_paymentMethod 'Voucher'). A deleted customer or voucher keeps its row with
''' t_show 0.
''' </summary>
Public Class CustomerDAOImpl
    Implements customerDAO

    ''' <summary>
    ''' Default values for missing columns: strings become "", t_account 0, t_show 1, day and month
    ''' 1, year 1940. "select " appears only at the start, so Replace("select ", "select top 1 ")
    ''' turns this into a one-row query. There is no where clause, so callers append their own "
    ''' where ...".
    ''' </summary>
    Private Const customerColumns As String = "select t_customerID, isnull(t_company, '') as t_company, isnull(t_salut, '') as t_salut, isnull(t_name, '') as t_name, isnull(t_surname, '') as t_surname, isnull(t_phone, '') as t_phone, isnull(t_mobile, '') as t_mobile, isnull(t_email, '') as t_email, isnull(t_add1_1, '') as t_add1_1, isnull(t_add2_1, '') as t_add2_1, isnull(t_add3_1, '') as t_add3_1, isnull(t_city_1, '') as t_city_1, isnull(t_postcode_1, '') as t_postcode_1, isnull(t_region_1, '') as t_region_1, isnull(t_country_1, '') as t_country_1, isnull(t_account, 0) as t_account, t_date, isnull(t_show, 1) as t_show, isnull(t_loyaltyID, 0) as t_loyaltyID, isnull(t_loyaltyDiscount, 0) as t_loyaltyDiscount, isnull(t_day, 1) as t_day, isnull(t_month, 1) as t_month, isnull(t_year, 1940) as t_year from customers"

    Private Function readCustomers(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of customerDTO)
        Dim customers As New List(Of customerDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim c As New customerDTO
                c.t_customerIDProperty = r("t_customerID")
                c.t_companyProperty = r("t_company")
                c.t_salutProperty = r("t_salut")
                c.t_nameProperty = r("t_name")
                c.t_surnameProperty = r("t_surname")
                ' Trimmed, so a customer with no surname gets "Ann" and not "Ann ".
                c.t_customer_nameProperty = (c.t_nameProperty & " " & c.t_surnameProperty).Trim
                c.t_phoneProperty = r("t_phone")
                c.t_mobileProperty = r("t_mobile")
                c.t_emailProperty = r("t_email")
                c.t_add1_1Property = r("t_add1_1")
                c.t_add2_1Property = r("t_add2_1")
                c.t_add3_1Property = r("t_add3_1")
                c.t_city_1Property = r("t_city_1")
                c.t_postcode_1Property = r("t_postcode_1")
                c.t_region_1Property = r("t_region_1")
                c.t_country_1Property = r("t_country_1")
                c.t_accountProperty = CInt(r("t_account"))
                ' A null date leaves the DTO's default date.
                If Not IsDBNull(r("t_date")) Then c.t_dateProperty = r("t_date")
                c.t_showProperty = r("t_show")
                c.t_loyaltyIDProperty = r("t_loyaltyID")
                c.t_loyaltyDiscountProperty = r("t_loyaltyDiscount")
                c.t_dayProperty = CInt(r("t_day"))
                c.t_monthProperty = CInt(r("t_month"))
                c.t_yearProperty = CInt(r("t_year"))
                customers.Add(c)
            End Sub, values)
        Return customers
    End Function

    Private Function saveCustomer(ByVal code As String, ByVal theCustomer As customerDTO) As Integer
        ' t_date comes from the server clock through {fn now()} and t_show is fixed at 1. Neither
        ' takes a parameter, so @p15 to @p19 carry the loyalty ID, discount, day, month and year.
        ' Nothing strings are stored as "".
        Return daoCommand.execute(code, "insert into customers (t_company, t_salut, t_name, t_surname, t_phone, t_mobile, t_email, t_add1_1, t_add2_1, t_add3_1, t_city_1, t_postcode_1, t_region_1, t_country_1, t_account, t_date, t_show, t_loyaltyID, t_loyaltyDiscount, t_day, t_month, t_year) " & _
            "values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, {fn now()}, 1, @p15, @p16, @p17, @p18, @p19)", _
            If(theCustomer.t_companyProperty, ""), If(theCustomer.t_salutProperty, ""), If(theCustomer.t_nameProperty, ""), If(theCustomer.t_surnameProperty, ""), If(theCustomer.t_phoneProperty, ""), _
            If(theCustomer.t_mobileProperty, ""), If(theCustomer.t_emailProperty, ""), If(theCustomer.t_add1_1Property, ""), If(theCustomer.t_add2_1Property, ""), If(theCustomer.t_add3_1Property, ""), _
            If(theCustomer.t_city_1Property, ""), If(theCustomer.t_postcode_1Property, ""), If(theCustomer.t_region_1Property, ""), If(theCustomer.t_country_1Property, ""), theCustomer.t_accountProperty, _
            theCustomer.t_loyaltyIDProperty, theCustomer.t_loyaltyDiscountProperty, theCustomer.t_dayProperty, theCustomer.t_monthProperty, theCustomer.t_yearProperty)
    End Function

    ''' <summary>Runs the insert the caller built when it gives one (the booking form does),
    ''' otherwise saves the customer.</summary>
    Public Function addCustomer(ByVal theCustomer As customerDTO, ByVal SQLString As String) As Integer Implements customerDAO.addCustomer
        ' A non-blank SQLString runs exactly as given, with no parameters, and theCustomer is
        ' ignored. A blank or Nothing SQLString falls through to saveCustomer.
        If If(SQLString, "").Trim <> "" Then
            Return daoCommand.execute("CU1", SQLString)
        End If
        Return saveCustomer("CU2", theCustomer)
    End Function

    Public Function addCustomerDelivery(ByVal theCustomer As customerDTO) As Integer Implements customerDAO.addCustomerDelivery
        Return saveCustomer("CU3", theCustomer)
    End Function

    Public Function updateCustomer(ByVal theCustomer As customerDTO) As Integer Implements customerDAO.updateCustomer
        ' t_show is written from the DTO, so saving a DTO whose t_show is 0 hides the customer.
        ' @p21 is the customer ID in the where clause.
        Return daoCommand.execute("CU4", "update customers set t_company = @p0, t_salut = @p1, t_name = @p2, t_surname = @p3, t_phone = @p4, t_mobile = @p5, t_email = @p6, t_add1_1 = @p7, t_add2_1 = @p8, t_add3_1 = @p9, t_city_1 = @p10, " & _
            "t_postcode_1 = @p11, t_region_1 = @p12, t_country_1 = @p13, t_account = @p14, t_show = @p15, t_loyaltyID = @p16, t_loyaltyDiscount = @p17, t_day = @p18, t_month = @p19, t_year = @p20 where t_customerID = @p21", _
            If(theCustomer.t_companyProperty, ""), If(theCustomer.t_salutProperty, ""), If(theCustomer.t_nameProperty, ""), If(theCustomer.t_surnameProperty, ""), If(theCustomer.t_phoneProperty, ""), _
            If(theCustomer.t_mobileProperty, ""), If(theCustomer.t_emailProperty, ""), If(theCustomer.t_add1_1Property, ""), If(theCustomer.t_add2_1Property, ""), If(theCustomer.t_add3_1Property, ""), _
            If(theCustomer.t_city_1Property, ""), If(theCustomer.t_postcode_1Property, ""), If(theCustomer.t_region_1Property, ""), If(theCustomer.t_country_1Property, ""), theCustomer.t_accountProperty, _
            theCustomer.t_showProperty, theCustomer.t_loyaltyIDProperty, theCustomer.t_loyaltyDiscountProperty, theCustomer.t_dayProperty, theCustomer.t_monthProperty, theCustomer.t_yearProperty, theCustomer.t_customerIDProperty)
    End Function

    Public Function deleteCustomer(ByVal CustomerID As Integer) As Integer Implements customerDAO.deleteCustomer
        ' The row stays; every query that filters on t_show = 1 now skips it. Loyalty, points and
        ' usual rows are left untouched.
        Return daoCommand.execute("CU5", "update customers set t_show = 0 where t_customerID = @p0", CustomerID)
    End Function

    ''' <summary>Visible customers by "customer ID", "Name / Phone Number", "Loyalty Card Number" or
    ''' "Show All"; with no option, nextDirection 1 gives the first customer, 2 the one before
    ''' nextID, 3 the one after it and 4 the last.</summary>
    Public Function getCustomer(ByVal searchQuery As String, ByVal searchOption As String, ByVal nextID As Integer, ByVal nextDirection As Integer) As List(Of customerDTO) Implements customerDAO.getCustomer
        ' A Nothing query is treated as "".
        searchQuery = If(searchQuery, "").Trim
        If searchOption = "customer ID" Then
            ' The ID is compared as text, so "12" finds customer 12 but "012" finds nothing.
            Return readCustomers("CU6", customerColumns & " where t_show = 1 and CAST(t_customerID AS varchar(20)) = @p0", searchQuery)
        ElseIf searchOption = "Name / Phone Number" Then
            ' The query is wrapped in % on both sides, so an empty query matches every visible
            ' customer. The same parameter is used for all four columns.
            Return readCustomers("CU7", customerColumns & " where t_show = 1 and (t_name + ' ' + t_surname like @p0 or t_company like @p0 or t_phone like @p0 or t_mobile like @p0) order by t_name asc, t_surname asc", "%" & searchQuery & "%")
        ElseIf searchOption = "Loyalty Card Number" Then
            Return readCustomers("CU8", customerColumns & " where t_show = 1 and CAST(t_loyaltyID AS varchar(20)) = @p0", searchQuery)
        ElseIf searchOption = "Show All" Then
            Return readCustomers("CU9", customerColumns & " where t_show = 1 order by t_name asc, t_surname asc")
        ElseIf nextDirection = 1 Then
            ' The nextDirection steps apply only when searchOption is none of the four options
            ' above. Direction 1 takes the lowest visible ID.
            Return readCustomers("CU10", customerColumns.Replace("select ", "select top 1 ") & " where t_show = 1 order by t_customerID asc")
        ElseIf nextDirection = 2 Then
            ' Direction 2 takes the nearest lower visible ID. The list is empty when nextID is
            ' already the first.
            Return readCustomers("CU11", customerColumns.Replace("select ", "select top 1 ") & " where t_show = 1 and t_customerID < @p0 order by t_customerID desc", nextID)
        ElseIf nextDirection = 3 Then
            Return readCustomers("CU12", customerColumns.Replace("select ", "select top 1 ") & " where t_show = 1 and t_customerID > @p0 order by t_customerID asc", nextID)
        End If
        ' Direction 4, and any other value, ends here with the highest visible ID.
        Return readCustomers("CU13", customerColumns.Replace("select ", "select top 1 ") & " where t_show = 1 order by t_customerID desc")
    End Function

    ''' <summary>The customer added last.</summary>
    Public Function getLastCustomer() As customerDTO Implements customerDAO.getLastCustomer
        ' There is no t_show filter, so the customer returned may be a deleted one. The highest ID
        ' counts as the last added.
        Dim found As List(Of customerDTO) = readCustomers("CU14", customerColumns.Replace("select ", "select top 1 ") & " order by t_customerID desc")
        ' An empty table gives a new, blank customerDTO rather than Nothing.
        If found.Count = 0 Then Return New customerDTO
        Return found(0)
    End Function

    ''' <summary>How many other visible customers already have that loyalty card.</summary>
    Public Function isLoyaltyCardUnique(ByVal loyaltyID As Integer, ByVal currentCustomer As Integer) As Integer Implements customerDAO.isLoyaltyCardUnique
        ' 0 means no other visible customer holds the card. Pass currentCustomer 0 for a customer
        ' not yet saved.
        Return CInt(If(daoCommand.value("CU15", "select count(*) from customers where t_show = 1 and t_loyaltyID = @p0 and t_customerID <> @p1", loyaltyID, currentCustomer), 0))
    End Function

    Public Function getTotalCreditRemaining(ByVal CustomerID As Integer) As Double Implements customerDAO.getTotalCreditRemaining
        ' A recharge of 50 and a purchase of 20 leave 30. A negative result means the card is in
        ' debit. A customer with no rows gets 0.
        Return CDbl(If(daoCommand.value("CU16", "select (isnull(sum(t_charge), 0) - isnull(sum(t_total), 0)) as remainingTotal from customerLoyalty where t_customerID = @p0", CustomerID), 0))
    End Function

    Private Function lastRechargeID(ByVal customerID As Integer) As Integer
        ' 0 when the card was never recharged.
        Return CInt(If(daoCommand.value("CU17", "select isnull(max(ID), 0) from customerLoyalty where t_customerID = @p0 and t_charge > 0", customerID), 0))
    End Function

    ''' <summary>The card's movements, oldest first: all of them (since 0) or those from the last
    ''' recharge on (since 1). Each carries the credit now remaining.</summary>
    Public Function getAllTransactions(ByVal CustomerID As Integer, ByVal since As Integer) As List(Of printLoyaltyTransReportDTO) Implements customerDAO.getAllTransactions
        Dim fromID As Integer = 0
        ' With since 1 and no recharge, fromID stays 0 and every row is returned.
        If since = 1 Then fromID = lastRechargeID(CustomerID)
        ' Read once before the rows, so every row carries the same remaining credit, not a running
        ' balance.
        Dim current As Double = getTotalCreditRemaining(CustomerID)
        Dim transactions As New List(Of printLoyaltyTransReportDTO)
        daoCommand.read("CU18", "select isnull(t_charge, 0) as t_charge, isnull(t_charge_how, '') as t_charge_how, isnull(t_invoice, 0) as t_invoice, isnull(t_total, 0) as t_total, t_date from customerLoyalty where t_customerID = @p0 and ID >= @p1 order by ID asc", _
            Sub(r)
                Dim t As New printLoyaltyTransReportDTO
                ' The signed-in staff name goes on each row, for the printed report.
                t.CreatedByProperty = frmMain.theStaffName
                t.t_chargeProperty = CStr(r("t_charge"))
                t.t_charge_howProperty = CStr(r("t_charge_how"))
                t.t_invoiceProperty = CStr(r("t_invoice"))
                t.t_totalProperty = CStr(r("t_total"))
                If Not IsDBNull(r("t_date")) Then t.t_dateProperty = r("t_date")
                t.t_currentProperty = CStr(current)
                transactions.Add(t)
            End Sub, CustomerID, fromID)
        Return transactions
    End Function

    ''' <summary>Adds credit to the card, paid by chargeHow, for this till.</summary>
    Public Function doRecharge(ByVal CustomerID As Integer, ByVal total As Double, ByVal chargeHow As String) As Integer Implements customerDAO.doRecharge
        ' t_invoice and t_total are 0, so the row only adds credit. t_till is the cash drawer
        ' option, or "" when it is not set.
        Return daoCommand.execute("CU19", "insert into customerLoyalty (t_customerID, t_charge, t_charge_how, t_invoice, t_total, t_date, t_user, t_till) values (@p0, @p1, @p2, 0, 0, {fn now()}, @p3, @p4)", _
            CustomerID, total, If(chargeHow, ""), frmMain.theStaffID, If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
    End Function

    ''' <summary>Takes an order paid by the card off its credit.</summary>
    Public Function recordTransaction(ByVal CustomerID As Integer, ByVal t_invoice As Integer, ByVal total As Double) As Integer Implements customerDAO.recordTransaction
        ' t_charge is 0, so the row's t_total comes straight off the credit in
        ' getTotalCreditRemaining.
        Return daoCommand.execute("CU20", "insert into customerLoyalty (t_customerID, t_charge, t_charge_how, t_invoice, t_total, t_date, t_user, t_till) values (@p0, 0, '', @p1, @p2, {fn now()}, @p3, @p4)", _
            CustomerID, t_invoice, total, frmMain.theStaffID, If(Common.Constants.optionsDTO.T_cashDrawerProperty, ""))
    End Function

    Private Function readUsuals(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of usualDTO)
        Dim usuals As New List(Of usualDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim u As New usualDTO
                u.IDProperty = r("ID")
                u.t_customerIDProperty = r("t_customerID")
                u.t_orderIDProperty = r("t_orderID")
                u.t_nameProperty = r("t_name")
                If Not IsDBNull(r("t_date")) Then u.t_dateProperty = r("t_date")
                usuals.Add(u)
            End Sub, values)
        Return usuals
    End Function

    Public Function getAllUsuals(ByVal customerID As Integer) As List(Of usualDTO) Implements customerDAO.getAllUsuals
        Return readUsuals("CU21", "select ID, t_customerID, t_orderID, isnull(t_name, '') as t_name, t_date from usuals where t_customerID = @p0 order by t_name asc", customerID)
    End Function

    ''' <summary>The callers (frmMain, frmOrganizeUsuals) hand the name with its quotes doubled for
    ''' SQL text; as a parameter it is kept as typed.</summary>
    Public Function saveUsual(ByVal customerID As Integer, ByVal t_orderID As Integer, ByVal t_name As String) As Integer Implements customerDAO.saveUsual
        ' Undoing the doubling stores the name as typed: "Bob''s" is saved as "Bob's".
        Return daoCommand.execute("CU22", "insert into usuals (t_customerID, t_orderID, t_name, t_date) values (@p0, @p1, @p2, {fn now()})", customerID, t_orderID, If(t_name, "").Trim.Replace("''", "'"))
    End Function

    Public Function deleteUsual(ByVal ID As Integer) As Integer Implements customerDAO.deleteUsual
        Return daoCommand.execute("CU23", "delete from usuals where ID = @p0", ID)
    End Function

    ''' <summary>1 when the order exists and is shown, 0 otherwise.</summary>
    Public Function checkOrderID(ByVal t_orderID As Integer) As Integer Implements customerDAO.checkOrderID
        Return CInt(If(daoCommand.value("CU24", "select count(*) from orders where t_orderID = @p0 and t_show = 1", t_orderID), 0))
    End Function

    Public Function anyUsuals() As Integer Implements customerDAO.anyUsuals
        Return CInt(If(daoCommand.value("CU25", "select count(*) from usuals"), 0))
    End Function

    Public Function checkUsualName(ByVal customerID As Integer, ByVal t_name As String) As Integer Implements customerDAO.checkUsualName
        ' Same trim and un-doubling as saveUsual, so the name is compared in its stored form. A
        ' count above 0 means the customer already has a usual with that name.
        Return CInt(If(daoCommand.value("CU26", "select count(*) from usuals where t_customerID = @p0 and t_name = @p1", customerID, If(t_name, "").Trim.Replace("''", "'")), 0))
    End Function

    ''' <summary>The customer's favourites; customerID stays 0 when the customer has none.</summary>
    Public Function returnAllFavorites(ByVal customerID As Integer) As favoritesDTO Implements customerDAO.returnAllFavorites
        Dim favorites As New favoritesDTO
        ' top 1 means at most one row is read. The d1 to d9 aliases only shorten the column names.
        daoCommand.read("CU27", "select top 1 customerID, isnull(productDescription1, '') as d1, isnull(productDescription2, '') as d2, isnull(productDescription3, '') as d3, isnull(productDescription4, '') as d4, isnull(productDescription5, '') as d5, " & _
            "isnull(productDescription6, '') as d6, isnull(productDescription7, '') as d7, isnull(productDescription8, '') as d8, isnull(productDescription9, '') as d9 from customerFavorites where customerID = @p0", _
            Sub(r)
                ' The callback runs only when a row exists, which is why customerID can stay 0.
                favorites.customerID = r("customerID")
                favorites.productDescription1 = r("d1")
                favorites.productDescription2 = r("d2")
                favorites.productDescription3 = r("d3")
                favorites.productDescription4 = r("d4")
                favorites.productDescription5 = r("d5")
                favorites.productDescription6 = r("d6")
                favorites.productDescription7 = r("d7")
                favorites.productDescription8 = r("d8")
                favorites.productDescription9 = r("d9")
            End Sub, customerID)
        Return favorites
    End Function

    Public Function checkIfCustomerExistInFavorite(ByVal customerID As Integer) As Integer Implements customerDAO.checkIfCustomerExistInFavorite
        Return CInt(If(daoCommand.value("CU28", "select count(*) from customerFavorites where customerID = @p0", customerID), 0))
    End Function

    Public Function addDefaultCustomerFavorite(ByVal customerID As Integer) As Integer Implements customerDAO.addDefaultCustomerFavorite
        Return daoCommand.execute("CU29", "insert into customerFavorites (customerID) values (@p0)", customerID)
    End Function

    ''' <summary>Puts the product into favourite slot favoriteID (1 to 9).</summary>
    Public Function setFavorite(ByVal customerID As Integer, ByVal favoriteID As Integer, productID As Integer, productDescription As String, productPrice As Double) As Integer Implements customerDAO.setFavorite
        ' The slot number is placed into the column names, e.g. 3 gives productID3,
        ' productDescription3 and productPrice3. The range check keeps it to those nine sets, and
        ' an out-of-range slot returns 0 without touching the database.
        If favoriteID < 1 Or favoriteID > 9 Then Return 0
        Return daoCommand.execute("CU30", "update customerFavorites set productID" & favoriteID & " = @p1, productDescription" & favoriteID & " = @p2, productPrice" & favoriteID & " = @p3 where customerID = @p0", _
            customerID, productID, If(productDescription, ""), productPrice)
    End Function

    ''' <summary>The credit the card held before its last recharge.</summary>
    Public Function getInitialCredit(ByVal customerID As Integer) As Double Implements customerDAO.getInitialCredit
        ' Sums only the rows before the last recharge. Recharge 50 (ID 1), purchase 20 (ID 2),
        ' recharge 30 (ID 3) gives 30. With no recharge the bound is ID < 0, which matches no
        ' rows, so the result is 0.
        Return CDbl(If(daoCommand.value("CU31", "select (isnull(sum(t_charge), 0) - isnull(sum(t_total), 0)) from customerLoyalty where t_customerID = @p0 and ID < @p1", customerID, lastRechargeID(customerID)), 0))
    End Function

    ''' <summary>Sells a voucher, paid by paidHow at this till. Returns 1 when it is saved.</summary>
    Public Function addVoucher(ByVal theVoucher As giftVoucherDTO, ByVal paidHow As String) As Integer Implements customerDAO.addVoucher
        ' Both inserts share @p0, the trimmed voucher number that links the two tables, and the
        ' voucher starts with t_show 1. Math.Min keeps the result at 1 or below, whatever execute
        ' reports for the two statements.
        Return Math.Min(1, daoCommand.execute("CU32", "insert into giftVouchers (t_voucherID, t_name, t_value, t_staffID, t_charge_how, t_till, t_date, t_show) values (@p0, @p1, @p2, @p5, @p8, @p9, {fn now()}, 1); " & _
            "insert into giftVoucherDetails (t_voucherID, t_from, t_phone, t_expiresIn, t_deposit) values (@p0, @p3, @p4, @p6, @p7)", _
            If(theVoucher.t_voucherIDProperty, "").Trim, If(theVoucher.t_nameProperty, ""), theVoucher.t_valueProperty, If(theVoucher.t_fromProperty, ""), If(theVoucher.t_phoneProperty, ""), _
            theVoucher.t_staffIDProperty, theVoucher.expiresInProperty, If(theVoucher.t_deposit, ""), If(paidHow, ""), If(Common.Constants.optionsDTO.T_cashDrawerProperty, "")))
    End Function

    Public Function deleteVoucher(ByVal theID As Integer) As Integer Implements customerDAO.deleteVoucher
        ' theID is the giftVoucherDetails ID, the one readVouchers returns as IDProperty. The
        ' giftVouchers rows with that voucher number are hidden, and the details row is left as it
        ' is.
        Return daoCommand.execute("CU33", "update giftVouchers set t_show = 0 where t_voucherID = (select t_voucherID from giftVoucherDetails where ID = @p0)", theID)
    End Function

    ''' <summary>
    ''' t_remaining is the value minus what voucher payments took: 100 less 35 gives 65. The left
    ''' join still lists a voucher with no details row, showing ID 0, expiry 0 and empty from, phone
    ''' and deposit. The text ends in where V.t_show = 1, so callers append " and ...".
    ''' </summary>
    Private Const voucherColumns As String = "select isnull(D.ID, 0) as ID, isnull(V.t_voucherID, '') as t_voucherID, isnull(V.t_name, '') as t_name, isnull(D.t_from, '') as t_from, V.t_date, isnull(V.t_staffID, 0) as t_staffID, isnull(D.t_phone, '') as t_phone, isnull(V.t_value, 0) as t_value, " & _
        "isnull(V.t_value, 0) - isnull((select sum(t_paid) from payments where t_paymentMethod = 'Voucher' and t_voucherID = V.t_voucherID), 0) as t_remaining, isnull(D.t_expiresIn, 0) as t_expiresIn, isnull(D.t_deposit, '') as t_deposit, isnull(V.t_charge_how, '') as t_charge_how from giftVouchers V left join giftVoucherDetails D on D.t_voucherID = V.t_voucherID where V.t_show = 1"

    Private Function readVouchers(ByVal code As String, ByVal sql As String, ByVal ParamArray values() As Object) As List(Of giftVoucherDTO)
        Dim vouchers As New List(Of giftVoucherDTO)
        daoCommand.read(code, sql, _
            Sub(r)
                Dim v As New giftVoucherDTO
                v.IDProperty = r("ID")
                v.t_voucherIDProperty = r("t_voucherID")
                v.t_nameProperty = r("t_name")
                v.t_fromProperty = r("t_from")
                If Not IsDBNull(r("t_date")) Then v.t_dateProperty = r("t_date")
                v.t_staffIDProperty = r("t_staffID")
                v.t_phoneProperty = r("t_phone")
                v.t_valueProperty = r("t_value")
                v.t_remainingProperty = r("t_remaining")
                v.expiresInProperty = r("t_expiresIn")
                v.t_deposit = r("t_deposit")
                v.t_charge_howProperty = r("t_charge_how")
                vouchers.Add(v)
            End Sub, values)
        Return vouchers
    End Function

    ''' <summary>Visible vouchers by ID (searchBy 0), voucher number (1), name (2) or all (3).</summary>
    Public Function searchVoucher(ByVal searchBy As Integer, ByVal search As String) As List(Of giftVoucherDTO) Implements customerDAO.searchVoucher
        search = If(search, "").Trim
        If searchBy = 0 Then
            ' The details ID is compared as text, as in the customer ID search.
            Return readVouchers("CU34", voucherColumns & " and CAST(D.ID AS varchar(20)) = @p0", search)
        ElseIf searchBy = 1 Then
            Return readVouchers("CU35", voucherColumns & " and V.t_voucherID = @p0 order by V.t_date desc", search)
        ElseIf searchBy = 2 Then
            Return readVouchers("CU36", voucherColumns & " and V.t_name like @p0 order by V.t_date desc", "%" & search & "%")
        End If
        ' searchBy 3, and any value other than 0 to 2, returns every visible voucher, newest
        ' first.
        Return readVouchers("CU37", voucherColumns & " order by V.t_date desc")
    End Function

    ''' <summary>The voucher with that number if it can still pay: not expired and with value
    ''' left. Its date is the day it expires.</summary>
    Public Function searchVoucherToUse(ByVal search As String) As List(Of giftVoucherDTO) Implements customerDAO.searchVoucherToUse
        Dim usable As New List(Of giftVoucherDTO)
        ' searchBy 1 is an exact voucher number match.
        For Each v As giftVoucherDTO In searchVoucher(1, search)
            ' The sale date becomes the expiry date on the returned DTO. With expiresIn 30 the
            ' voucher is usable through the thirtieth day after sale. With 0 it is usable only on
            ' the day of sale, because the sale time is still on or after Today, which is
            ' midnight.
            v.t_dateProperty = v.t_dateProperty.AddDays(v.expiresInProperty)
            ' Both conditions must hold, so a voucher with exactly 0 remaining is left out.
            If v.t_dateProperty >= Today And v.t_remainingProperty > 0 Then usable.Add(v)
        Next
        Return usable
    End Function

    ''' <summary>Each customer whose card is in debit, with what they owe; t_total of the first row
    ''' is the total owed.</summary>
    Public Function getCustomerOwings() As List(Of printTillBalanceDTO) Implements customerDAO.getCustomerOwings
        Dim owings As New List(Of printTillBalanceDTO)
        Dim total As Double = 0
        ' owing is t_total minus t_charge, the opposite sign of getTotalCreditRemaining. Only
        ' positive amounts are kept, so a customer with no loyalty rows (owing 0) is left out.
        daoCommand.read("CU38", "select A.t_name, A.owing from (select C.t_customerID, isnull(C.t_name, '') + ' ' + isnull(C.t_surname, '') as t_name, " & _
            "(select isnull(sum(t_total), 0) - isnull(sum(t_charge), 0) from customerLoyalty where t_customerID = C.t_customerID) as owing from customers C where C.t_show = 1) A where A.owing > 0 order by A.t_name asc", _
            Sub(r)
                Dim o As New printTillBalanceDTO
                ' Trimmed, so a customer without a surname has no trailing space.
                o.PaymentTypeProperty = CStr(r("t_name")).Trim
                o.ExpectedProperty = CStr(r("owing"))
                total += CDbl(r("owing"))
                owings.Add(o)
            End Sub)
        ' The total is known only after every row is read, so a second pass writes it to each row.
        ' The list is empty when nobody owes.
        For Each o As printTillBalanceDTO In owings
            o.t_totalProperty = CStr(total)
        Next
        Return owings
    End Function

    ''' <summary>The statement of what the customer (or, given a company name, every customer of
    ''' that company) bought and paid by card.</summary>
    Public Function getCustomerOwingsBigReport(ByVal allCustomers As Integer, ByVal customerName As String) As List(Of printSalesReportDTO) Implements customerDAO.getCustomerOwingsBigReport
        Dim lines As New List(Of printSalesReportDTO)
        Dim bought As Double = 0
        Dim paid As Double = 0
        ' allCustomers is bound as a customer ID (@p0). The company match applies only when
        ' customerName is not empty, so passing "" limits the statement to that one customer. Rows
        ' of every matched customer are interleaved in loyalty ID order.
        daoCommand.read("CU39", "select isnull(C.t_name, '') + ' ' + isnull(C.t_surname, '') as t_name, L.t_date, isnull(L.t_invoice, 0) as t_invoice, isnull(L.t_total, 0) as t_total, isnull(L.t_charge, 0) as t_charge " & _
            "from customerLoyalty L, customers C where L.t_customerID = C.t_customerID and (C.t_customerID = @p0 or (@p1 <> '' and C.t_company = @p1)) order by L.ID asc", _
            Sub(r)
                Dim l As New printSalesReportDTO
                ' Only purchases carry an invoice suffix, e.g. "Ann Lee - Invoice 512". Recharge
                ' rows (invoice 0) show just the name.
                l.t_productProperty = CStr(r("t_name")).Trim & If(CInt(r("t_invoice")) > 0, " - Invoice " & CStr(r("t_invoice")), "")
                ' The report fields are reused: t_quantity holds the date, t_value the amount
                ' bought and t_paid the amount recharged.
                If Not IsDBNull(r("t_date")) Then l.t_quantityProperty = FormatDateTime(r("t_date"), DateFormat.ShortDate)
                l.t_valueProperty = String.Format("{0:C}", CDbl(r("t_total")))
                l.t_paidProperty = String.Format("{0:C}", CDbl(r("t_charge")))
                bought += CDbl(r("t_total"))
                paid += CDbl(r("t_charge"))
                lines.Add(l)
            End Sub, allCustomers, If(customerName, "").Trim)
        ' Business details and the totals are repeated on every line. The totals can only be
        ' written after the read loop ends.
        For Each l As printSalesReportDTO In lines
            l.t_businessNameProperty = Common.Constants.invoiceDTO.t_businessNameProperty
            l.t_addressProperty = Common.Constants.invoiceDTO.t_addressProperty
            l.t_abnProperty = Common.Constants.invoiceDTO.t_abnProperty
            l.t_phoneProperty = Common.Constants.invoiceDTO.t_phoneProperty
            l.CreatedByProperty = frmMain.theStaffName
            l.t_value_totalProperty = String.Format("{0:C}", bought)
            l.t_paid_totalProperty = String.Format("{0:C}", paid)
        Next
        Return lines
    End Function

    ''' <summary>The customer's loyalty points.</summary>
    Public Function getPoints(ByVal customerID As Integer) As Double Implements customerDAO.getPoints
        Return CDbl(If(daoCommand.value("CU40", "select isnull(sum(t_points), 0) from loyaltyPoints where t_customerID = @p0", customerID), 0))
    End Function

    ''' <summary>Takes useNow points off the customer and returns the points left.</summary>
    Public Function usePoints(ByVal customerID As Integer, ByVal useNow As Double) As Double Implements customerDAO.usePoints
        ' Points are a ledger: using points adds a negative row rather than changing a balance.
        ' With 120 points, using 50 inserts -50 and returns 70.
        daoCommand.execute("CU41", "insert into loyaltyPoints (t_customerID, t_points, t_date) values (@p0, @p1, {fn now()})", customerID, -useNow)
        Return getPoints(customerID)
    End Function

    ''' <summary>Each change of the customer's points: the date (PaymentType) and the points
    ''' (Expected).</summary>
    Public Function getCustomerPointsLog(ByVal customerID As Integer) As List(Of printTillBalanceDTO) Implements customerDAO.getCustomerPointsLog
        Dim log As New List(Of printTillBalanceDTO)
        daoCommand.read("CU42", "select t_date, isnull(t_points, 0) as t_points from loyaltyPoints where t_customerID = @p0 order by ID asc", _
            Sub(r)
                Dim p As New printTillBalanceDTO
                ' The date is formatted "dd MMM yyyy". A null date leaves PaymentType unset.
                If Not IsDBNull(r("t_date")) Then p.PaymentTypeProperty = Format(r("t_date"), "dd MMM yyyy")
                p.ExpectedProperty = CStr(r("t_points"))
                log.Add(p)
            End Sub, customerID)
        Return log
    End Function

    Public Function getSalesForCustomer(ByVal customerID As Integer) As Double Implements customerDAO.getSalesForCustomer
        ' Counts only shown orders. Each order adds its total less its discount.
        Return CDbl(If(daoCommand.value("CU43", "select isnull(sum(t_orderTotal - t_discount), 0) from orders where t_customerID = @p0 and t_show = 1", customerID), 0))
    End Function

    ''' <summary>Every line of every order of the customer, for Excel.</summary>
    Public Function exportCustomerStatement(ByVal customerID As Integer) As List(Of customerStatement) Implements customerDAO.exportCustomerStatement
        Dim lines As New List(Of customerStatement)
        daoCommand.read("CU44", "select O.t_date, O.t_orderID, isnull(I.t_dsca, '') as t_dsca, isnull(I.t_productID, 0) as t_productID, isnull(I.t_qana, 0) as t_qana, isnull(I.t_amta, 0) as t_amta, isnull(I.t_tax, 0) as t_tax " & _
            "from orders O, orderItems I where O.t_orderID = I.t_orderID and O.t_customerID = @p0 and O.t_show = 1 order by O.t_orderID asc, I.ID asc", _
            Sub(r)
                Dim s As New customerStatement
                ' t_tax is a percentage. An amount of 10 at 10 gives GST 1 and a total of 11; with
                ' quantity 2 the unit price is 5.50, GST included.
                Dim gst As Double = CDbl(r("t_amta")) * CDbl(r("t_tax")) / 100
                If Not IsDBNull(r("t_date")) Then s.Date_Of_Invoice = FormatDateTime(r("t_date"), DateFormat.ShortDate)
                s.Invoice = CStr(r("t_orderID"))
                s.Item_Description = CStr(r("t_dsca"))
                s.Item_ID = CStr(r("t_productID"))
                s.Quantity = CStr(r("t_qana"))
                ' A quantity of 0 leaves Price unset instead of dividing by zero.
                If CDbl(r("t_qana")) <> 0 Then s.Price = String.Format("{0:C}", (CDbl(r("t_amta")) + gst) / CDbl(r("t_qana")))
                s.GST = String.Format("{0:C}", gst)
                s.Total = String.Format("{0:C}", CDbl(r("t_amta")) + gst)
                lines.Add(s)
            End Sub, customerID)
        Return lines
    End Function

    ''' <summary>Copies the customer under a new first name. Returns 1 when it is saved.</summary>
    Public Function duplicateCustomer(ByVal newName As String, ByVal customerID As Integer) As Integer Implements customerDAO.duplicateCustomer
        ' INSERT ... SELECT copies the row in one statement. The copy gets a new date, t_show 1
        ' and loyalty ID 0, so the card stays with the original. An unknown customerID inserts
        ' nothing.
        Return daoCommand.execute("CU45", "insert into customers (t_company, t_salut, t_name, t_surname, t_phone, t_mobile, t_email, t_add1_1, t_add2_1, t_add3_1, t_city_1, t_postcode_1, t_region_1, t_country_1, t_account, t_date, t_show, t_loyaltyID, t_loyaltyDiscount, t_day, t_month, t_year) " & _
            "select t_company, t_salut, @p0, t_surname, t_phone, t_mobile, t_email, t_add1_1, t_add2_1, t_add3_1, t_city_1, t_postcode_1, t_region_1, t_country_1, t_account, {fn now()}, 1, 0, t_loyaltyDiscount, t_day, t_month, t_year from customers where t_customerID = @p1", _
            If(newName, ""), customerID)
    End Function

    ''' <summary>Every visible customer with their usuals, points and what they owe, for Excel.</summary>
    Public Function exportCustomers() As List(Of customerExcel) Implements customerDAO.exportCustomers
        Dim rows As New List(Of customerExcel)
        ' Usual count, points total and owing are worked out per customer by subqueries in the
        ' same query. Owing uses the same sign as getCustomerOwings.
        daoCommand.read("CU46", "select isnull(C.t_name, '') as t_name, isnull(C.t_surname, '') as t_surname, isnull(C.t_email, '') as t_email, isnull(C.t_mobile, '') as t_mobile, isnull(C.t_loyaltyID, 0) as t_loyaltyID, " & _
            "isnull(C.t_day, '') as t_day, isnull(C.t_month, '') as t_month, isnull(C.t_year, '') as t_year, C.t_date, " & _
            "(select count(*) from usuals where t_customerID = C.t_customerID) as usualCount, (select isnull(sum(t_points), 0) from loyaltyPoints where t_customerID = C.t_customerID) as points, " & _
            "(select isnull(sum(t_total), 0) - isnull(sum(t_charge), 0) from customerLoyalty where t_customerID = C.t_customerID) as owing from customers C where C.t_show = 1 order by C.t_name asc", _
            Sub(r)
                Dim c As New customerExcel
                c.Name = r("t_name")
                c.Surname = r("t_surname")
                c.Email = r("t_email")
                c.Mobile = r("t_mobile")
                c.Card_Number = CStr(r("t_loyaltyID"))
                ' Joined as day/month/year, e.g. "5/11/1980".
                c.Date_Of_Birth = r("t_day") & "/" & r("t_month") & "/" & r("t_year")
                If Not IsDBNull(r("t_date")) Then c.Date_Created = FormatDateTime(r("t_date"), DateFormat.ShortDate)
                c.Usuals = CStr(r("usualCount"))
                c.Points = CStr(r("points"))
                ' A positive figure means the customer owes; a negative one means credit is left.
                c.Owings = String.Format("{0:C}", CDbl(r("owing")))
                rows.Add(c)
            End Sub)
        Return rows
    End Function

    Public Function exportVouchers() As List(Of voucherExportDTO) Implements customerDAO.exportVouchers
        Dim rows As New List(Of voucherExportDTO)
        ' Every visible voucher, newest first, through the searchBy 3 path.
        For Each v As giftVoucherDTO In searchVoucher(3, "")
            Dim e As New voucherExportDTO
            e.Voucher_ID = v.t_voucherIDProperty
            e.Name = v.t_nameProperty
            e.Date_Processed = FormatDateTime(v.t_dateProperty, DateFormat.ShortDate)
            e.Value = String.Format("{0:C}", v.t_valueProperty)
            e.Remaining = String.Format("{0:C}", v.t_remainingProperty)
            rows.Add(e)
        Next
        Return rows
    End Function

    ''' <summary>Every usual order of every customer, for Excel.</summary>
    Public Function getAllUsuals() As List(Of customerUsualExportDTO) Implements customerDAO.getAllUsuals
        ' The same name as getAllUsuals(customerID), but without an argument it covers every
        ' customer, sorted by customer and then usual name.
        Dim rows As New List(Of customerUsualExportDTO)
        For Each u As usualDTO In readUsuals("CU47", "select ID, t_customerID, t_orderID, isnull(t_name, '') as t_name, t_date from usuals order by t_customerID asc, t_name asc")
            Dim e As New customerUsualExportDTO
            e.Customer_ID = CStr(u.t_customerIDProperty)
            ' Shows the usual's name with its order number, e.g. "Friday pizza (order 1204)".
            e.Description = u.t_nameProperty & " (order " & u.t_orderIDProperty & ")"
            rows.Add(e)
        Next
        Return rows
    End Function

    ''' <summary>The mobile numbers of the visible customers.</summary>
    Public Function getSMSCustomers() As List(Of String) Implements customerDAO.getSMSCustomers
        Dim numbers As New List(Of String)
        ' distinct drops repeated numbers, and blank or null mobiles are left out. r(0) is the
        ' only column read.
        daoCommand.read("CU48", "select distinct t_mobile from customers where t_show = 1 and isnull(t_mobile, '') <> '' order by t_mobile asc", Sub(r) numbers.Add(CStr(r(0))))
        Return numbers
    End Function

    ''' <summary>The contact numbers of everyone who has booked.</summary>
    Public Function getSMSCustomersBookings() As List(Of String) Implements customerDAO.getSMSCustomersBookings
        Dim numbers As New List(Of String)
        ' The same rules as getSMSCustomers, applied to booking contacts.
        daoCommand.read("CU49", "select distinct t_contact from reservationContacts where isnull(t_contact, '') <> '' order by t_contact asc", Sub(r) numbers.Add(CStr(r(0))))
        Return numbers
    End Function

    ''' <summary>The order of the card's last purchase, "" when there is none.</summary>
    Public Function getLastOrderIDLoyalty(ByVal customerID As Integer) As String Implements customerDAO.getLastOrderIDLoyalty
        ' The purchase with the highest loyalty row ID counts as the last one. Recharge rows are
        ' skipped through t_invoice > 0.
        Return CStr(daoCommand.value("CU50", "select top 1 t_invoice from customerLoyalty where t_customerID = @p0 and t_invoice > 0 order by ID desc", customerID))
    End Function

    ''' <summary>Deletes the card's last purchase, giving its credit back.</summary>
    Public Function deleteLastOrderIDLoyalty(ByVal customerID As Integer) As Integer Implements customerDAO.deleteLastOrderIDLoyalty
        ' Removing the purchase row raises the credit by its t_total: a credit of 30 after a last
        ' purchase of 20 becomes 50. Only the loyalty row is deleted, not the order.
        Return daoCommand.execute("CU51", "delete from customerLoyalty where ID = (select max(ID) from customerLoyalty where t_customerID = @p0 and t_invoice > 0)", customerID)
    End Function

    Public Function updateCustomerAddress(ByVal customerID As Integer, ByVal line1 As String, ByVal line2 As String) As Integer Implements customerDAO.updateCustomerAddress
        ' line1 goes into t_add2_1 and line2 into t_add3_1. t_add1_1 and every other column are
        ' left unchanged.
        Return daoCommand.execute("CU52", "update customers set t_add2_1 = @p1, t_add3_1 = @p2 where t_customerID = @p0", customerID, If(line1, ""), If(line2, ""))
    End Function

    ''' <summary>The name last booked under that contact number, "" when there is none.</summary>
    Public Function returnCustomerDetailsFromBooking(ByVal customerMobile As String) As String Implements customerDAO.returnCustomerDetailsFromBooking
        ' The contact is trimmed before matching, and the highest reservationID decides which name
        ' is returned.
        Return CStr(daoCommand.value("CU53", "select top 1 isnull(t_name, '') from reservationContacts where t_contact = @p0 order by reservationID desc", If(customerMobile, "").Trim))
    End Function
End Class
End Namespace
