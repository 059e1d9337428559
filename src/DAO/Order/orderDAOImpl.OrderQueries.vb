' Reads orders and their line items from SQL Server and maps each row into orderDTO or
' orderItemsDTO objects, turning money into currency strings where a list is meant for display.
' Every method builds its SQL text, creates a SqlCommand on the shared DBConnection, opens it,
' reads rows in a loop and closes it in a Finally block, so a call made while another still holds
' that connection open would fail at Open. Failures are written through errorDAO.insertError with
' a short code prefix and then swallowed. Callers therefore get whatever rows were read before the
' error, or an empty list or a default DTO. updateBulkStock differs: it runs caller-supplied SQL
' and returns a row count instead of data.
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Order

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO
#Region "Properties"
#End Region

#Region "Select Methods"

    ''' <summary>
    ''' Lists one customer's visible orders, newest first, each with the amount still owed:
    ''' (t_orderTotal - t_discount) minus every payment not made by 'Account'. For example, a total
    ''' of 50 with a discount of 5, a cash payment of 20 and an Account payment of 25 gives
    ''' remaining = 45 - 20 = 25. "Show All" skips the text filter; any other searchOption keeps
    ''' only orders that have an item whose description contains searchQuery.
    ''' </summary>
    Public Function searchCustomerOrders(ByVal searchQuery As String, ByVal searchOption As String, ByVal customerID As Integer,
                                         unpaidOnly As Integer) As List(Of orderDTO) Implements orderDAO.searchCustomerOrders
        'unpaidOnly = 0 for show all, unpaidOnly = 1 for unpaid
        Dim t_sql As String = ""

        If searchOption = "Show All" Then

            ' Subquery A supplies the row columns of shown orders and C limits them to the
            ' customer, with the discount already subtracted; isnull makes an order with no
            ' payments report its full net total instead of NULL.
            t_sql = "Select A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) " & _
              "as remaining from (SELECT * FROM orders where t_show = 1) A, " & _
              "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders where t_customerID = " & customerID & ") C where A.t_orderID = C.t_orderID order by " & _
               "A.t_orderID desc"

        Else
            ' Same shape as the Show All query, plus an IN filter on orderItems descriptions; the
            ' search text is bound as @searchQuery rather than joined into the string, and an
            ' empty search text matches every non-null description.
            t_sql = "Select A.*, (C.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) " & _
              "as remaining from (SELECT * FROM orders where t_show = 1) A, " & _
              "(Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal from orders where t_customerID = " & customerID & _
              " and t_orderID in (SELECT [t_orderID] FROM [orderItems] where t_dsca like '%' + @searchQuery + '%')) C where A.t_orderID = C.t_orderID order by " & _
               "A.t_orderID desc"
        End If

        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        ' If() turns a Nothing search text into an empty string so AddWithValue always has a
        ' value; the Show All query never references the parameter, so adding it there has no
        ' effect.
        DBCommand.Parameters.AddWithValue("@searchQuery", If(searchQuery, ""))
        Dim DBReader As SqlDataReader
        Dim objorderDTO As orderDTO
        Dim objList As List(Of orderDTO) = New List(Of orderDTO)

        Try

            ' Opens the shared connection; it is closed again in Finally whether or not reading
            ' succeeds.
            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read

                objorderDTO = New orderDTO
                objorderDTO.t_orderIDProperty = DBReader("t_orderID")
                ' The customer column is carried in t_staffStringProperty for display in this
                ' list.
                objorderDTO.t_staffStringProperty = DBReader("t_customer")
                ' Only A.* and remaining are selected, so t_orderTotal here is the stored total
                ' before the discount, while remaining is based on the discounted figure.
                objorderDTO.OrderTotalStringProperty = String.Format("{0:C}", CDbl(DBReader("t_orderTotal")))
                objorderDTO.t_givenStringProperty = String.Format("{0:C}", CDbl(DBReader("remaining")))
                ' FormatDateTime with LongDate follows the current culture's long date pattern.
                objorderDTO.DateStringProperty = FormatDateTime(DBReader("t_date"), DateFormat.LongDate)
                ' The numeric remaining amount goes into t_orderTotalProperty, next to its
                ' formatted copy in t_givenStringProperty, so callers can compare or sum it.
                objorderDTO.t_orderTotalProperty = DBReader("remaining")
                ' The unpaid filter runs here rather than in SQL; any unpaidOnly value other than
                ' 0 applies it.
                If unpaidOnly = 0 Then
                    objList.Add(objorderDTO)
                Else
                    ' Only strictly positive balances pass: an order with remaining 0 or an
                    ' overpaid one with remaining -2 is left out.
                    If CDbl(DBReader("remaining")) > 0 Then
                        objList.Add(objorderDTO)
                    End If
                End If

            End While

        Catch ex As Exception
            ' Logs under A8 and returns the orders collected so far, which may be an empty list.
            errorDAO.insertError("A8 " & ex.Message)

        Finally

            DBCommand.Connection.Close()

        End Try

        Return objList
    End Function

    ''' <summary>
    ''' Returns the five visible orders with the highest IDs, with amount given, change and net
    ''' total (total minus discount) formatted as currency.
    ''' </summary>
    Public Function getLatestOrders() As List(Of orderDTO) Implements orderDAO.getLatestOrders
    ' Each isnull maps NULL to 0 so the CDbl calls below always get a number.
    Dim t_sql As String = "SELECT top 5 isnull([t_orderID], '0') as [t_orderID],isnull([t_given], '0') as [t_given],isnull([t_change], '0') as [t_change],isnull(t_orderTotal-t_discount, '0') as [t_orderTotal],[t_date] FROM [orders] where t_show = 1 order by t_orderID desc"
        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        Dim DBReader As SqlDataReader
        Dim objorderDTO As orderDTO
        Dim objList As List(Of orderDTO) = New List(Of orderDTO)
        Try

            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read

                objorderDTO = New orderDTO
                objorderDTO.t_orderIDProperty = DBReader("t_orderID")
                objorderDTO.t_givenStringProperty = String.Format("{0:C}", CDbl(DBReader("t_given")))
                objorderDTO.t_changeStringProperty = String.Format("{0:C}", CDbl(DBReader("t_change")))
                objorderDTO.OrderTotalStringProperty = String.Format("{0:C}", CDbl(DBReader("t_orderTotal")))
                objList.Add(objorderDTO)

            End While

        Catch ex As Exception
            ' Logs under A9; the list returned holds the rows read before the failure.
            errorDAO.insertError("A9 " & ex.Message)
        Finally

            DBCommand.Connection.Close()

        End Try

        Return objList
    End Function

    ''' <summary>
    ''' Runs the given statement text unchanged on the shared connection and returns the count
    ''' ExecuteNonQuery reports.
    ''' </summary>
    Public Function updateBulkStock(ByVal t_sql As String) As Integer Implements orderDAO.updateBulkStock

        Dim DBCommand As SqlCommand = New SqlCommand
        DBCommand.CommandText = t_sql
        DBCommand.Connection = DBConnection
        ' Stays 0 when the statement fails, so a 0 result can mean either no matching rows or a
        ' logged error.
        Dim rowsAffected As Integer

        Try

            DBConnection.Open()
            rowsAffected = DBCommand.ExecuteNonQuery()

        Catch ex As SqlException
            errorDAO.insertError("A10 " & ex.Message)

        Finally

            DBCommand.Connection.Close()

        End Try

        Return rowsAffected

    End Function

    ''' <summary>
    ''' Loads the single order with the given ID, with NULLs replaced by 0 or empty text and the
    ''' total reduced by the discount, then rewrites takeaway notes for display.
    ''' </summary>
    Public Function getOrders(ByVal orderID As Integer) As orderDTO Implements orderDAO.getOrders
        Dim t_sql As String = "SELECT top 1 " & _
                                    "isnull([t_customerID], '0') as [t_customerID]," & _
                                    "isnull([numberOfPeople], '0') as [numberOfPeople]," & _
                                    "isnull([t_soldTo1], '') as [t_soldTo1]," & _
                                    "isnull([t_change], '0') as [t_change], " & _
                                    "isnull([t_orderID], '0') as [t_orderID]," & _
                                    "isnull([t_customer], '') as [t_customer], " & _
                                    "isnull([t_discount], '0') as [t_discount]," & _
                                    "isnull(t_orderTotal-t_discount, '0') as [t_orderTotal]," & _
                                    "isnull([t_staffString], '') as [t_staffString], " & _
                                    "isnull([t_given], '0') as [t_given]," & _
                                    "[t_date], " & _
                                    "isnull([t_gst], '0') as [t_gst]," & _
                                    "isnull([t_orderNotes], '') as [t_orderNotes]," & _
                                    "isnull([t_deliveredTo1], '') as t_deliveredTo1," & _
                                    "isnull([t_deliveredTo2], '') as t_deliveredTo2," & _
                                    "isnull([t_deliveredTo3], '') as t_deliveredTo3 " & _
                                    " FROM [orders] where t_orderID = " & orderID & " order by t_orderID desc"

        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        Dim DBReader As SqlDataReader
        Dim objorderDTO As orderDTO = New orderDTO

        Try

            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            ' Set before reading so that an ID with no matching row returns a DTO whose
            ' t_orderIDProperty is 0, which callers can test for.
            objorderDTO.t_orderIDProperty = 0
            While DBReader.Read

                objorderDTO.t_orderIDProperty = DBReader("t_orderID")
                objorderDTO.t_customerProperty = DBReader("t_customer")
                objorderDTO.t_customerIDProperty = CStr(DBReader("t_customerID"))
                objorderDTO.t_discountProperty = DBReader("t_discount")
                objorderDTO.t_orderTotalProperty = DBReader("t_orderTotal")
                objorderDTO.t_staffStringProperty = DBReader("t_staffString")
                objorderDTO.t_givenProperty = DBReader("t_given")
                objorderDTO.t_dateProperty = DBReader("t_date")
                objorderDTO.t_gstProperty = DBReader("t_gst")
                objorderDTO.t_orderNotesProperty = DBReader("t_orderNotes")
                objorderDTO.t_changeProperty = DBReader("t_change")
                objorderDTO.t_deliveredTo1Property = DBReader("t_deliveredTo1")
                objorderDTO.t_deliveredTo2Property = DBReader("t_deliveredTo2")
                objorderDTO.t_deliveredTo3Property = DBReader("t_deliveredTo3")
                objorderDTO.t_soldTo1Property = DBReader("t_soldTo1")
                objorderDTO.NumberOfPeopleProperty = DBReader("numberOfPeople")

                ' Holds a leading space plus the customer name, or stays empty when the order has
                ' no named customer.
                Dim customerName = ""
                ' Customer IDs of 1001 and below get no name; for example ID 1001 leaves
                ' customerName empty while 1002 gives " " plus the name.
                If DBReader("t_customerID") > 1001 Then
                    customerName = " " & DBReader("t_customer")
                End If

                ' Any failure while rewriting the notes is ignored, so the fields already loaded
                ' stay set and the notes keep their stored text.
                Try
                    If objorderDTO.t_orderNotesProperty.Trim <> "" Then
                        ' Takes the two characters right after the 10-character "TAKEAWAY: "
                        ' prefix as the takeaway number. "TAKEAWAY: 07" gives tn = 7, but
                        ' "TAKEAWAY: 7" is only 11 characters long, so Substring throws, the inner
                        ' Catch ignores it and the note stays as stored.
                        If objorderDTO.t_orderNotesProperty.Trim <> "TAKEAWAY: 100" And objorderDTO.t_orderNotesProperty.Trim.Contains("TAKEAWAY: ") = True Then
                            Dim tn = CInt(objorderDTO.t_orderNotesProperty.Trim.Substring(10, 2))
                            ' When the configured business name contains this word, a named
                            ' customer replaces the number entirely; otherwise the number is
                            ' written without padding, for example "TAKEAWAY: 7".
                            If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("SAMARA") Then
                                If customerName.ToUpper.Trim <> "" Then
                                    ' customerName already starts with a space, so the result has
                                    ' two spaces after the colon.
                                    objorderDTO.t_orderNotesProperty = "TAKEAWAY: " & customerName
                                Else
                                    objorderDTO.t_orderNotesProperty = "TAKEAWAY: " & tn
                                End If
                            Else
                                ' Pads the number to two digits and appends the name when one applies.
                                ' For example, tn = 7 with customer ID 1500 gives "TAKEAWAY: 07"
                                ' followed by a space and the name.
                                objorderDTO.t_orderNotesProperty = "TAKEAWAY: " & tn.ToString("00") & customerName
                            End If

                        ElseIf objorderDTO.t_orderNotesProperty.Trim = "TAKEAWAY: 100" Then
                            ' "TAKEAWAY: 100" is handled apart because reading only two digits
                            ' would give 10; the same name-or-number choice applies, with 100 kept
                            ' as is.
                            If JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("SAMARA") Then
                                If customerName.ToUpper.Trim <> "" Then
                                    objorderDTO.t_orderNotesProperty = "TAKEAWAY: " & customerName
                                Else
                                    objorderDTO.t_orderNotesProperty = "TAKEAWAY: 100"
                                End If
                            Else
                                ' The name, when there is one, follows 100 directly after its
                                ' leading space.
                                objorderDTO.t_orderNotesProperty = "TAKEAWAY: 100" & customerName
                            End If

                        End If
                    End If
                Catch ex As Exception

                End Try

            End While
        Catch ex As Exception
            ' Logs under A11; the DTO comes back with whatever fields were set before the error.
            errorDAO.insertError("A11 " & ex.Message)
        Finally

            DBCommand.Connection.Close()

        End Try

        Return objorderDTO
    End Function

    ''' <summary>
    ''' Returns an order's items with ID greater than startingID (0 returns all), in ID order, each
    ''' joined to its product's printer flags and invoice text.
    ''' </summary>
    Public Function getOrderItems(ByVal orderID As Integer, ByVal startingID As Integer) As List(Of orderItemsDTO) Implements orderDAO.getOrderItems
        ' The inner join keeps only items whose product exists with t_show = 1, so lines for
        ' hidden products are not returned; the printer flags default to 0 and t_tax to 10 when
        ' NULL.
        Dim t_sql As String = "Select A.t_product_invoice, A.t_sentToPrinter_a, A.t_sentToPrinter_b, A.t_sentToPrinter_c, A.t_sentToPrinter_d, A.t_sentToPrinter_e, A.t_sentToPrinter, A.t_sentToPrinterBar, A.t_sentToPrinterPizza, B.* from (SELECT " & _
                              "isNull(t_sentToPrinter_e,0) as t_sentToPrinter_e, " & _
                              "isNull(t_sentToPrinter_d,0) as t_sentToPrinter_d, " & _
                              "isNull(t_sentToPrinter_c,0) as t_sentToPrinter_c, " & _
                              "isNull(t_sentToPrinter_b,0) as t_sentToPrinter_b, " & _
                              "isNull(t_sentToPrinter_a,0) as t_sentToPrinter_a, " & _
                              "t_productID, " & _
                              "isNull(t_sentToPrinter,0) as t_sentToPrinter, " & _
                              "isNull(t_sentToPrinterBar,0) as t_sentToPrinterBar, " & _
                              "isNull(t_sentToPrinterPizza,0) as t_sentToPrinterPizza, " & _
                              "isnull(t_product_invoice, '') as t_product_invoice " & _
                              "FROM [dbo].[products] where t_show = 1) A, " & _
                              "(SELECT " & _
                              "[ID]," & _
                               "isnull([t_tax], '10') as [t_tax]," & _
                               "isnull([t_orderID], '0') as [t_orderID]," & _
                               "isnull([t_productID], '0') as [t_productID]," & _
                               "isnull([t_dsca], '') as [t_dsca]," & _
                               "isnull([t_qana], '0') as [t_qana]," & _
                               "isnull([t_amta], '0') as [t_amta]," & _
                               "isnull([t_copr], '0') as [t_copr] " & _
                               "FROM [orderItems] where t_orderID = " & orderID & " and ID > " & startingID & ") B where A.t_productID = B.t_productID order by B.ID asc"

        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        Dim DBReader As SqlDataReader
        Dim objorderItemsDTO As orderItemsDTO
        Dim objList As List(Of orderItemsDTO) = New List(Of orderItemsDTO)
        Try

            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read

                objorderItemsDTO = New orderItemsDTO
                objorderItemsDTO.t_amtaProperty = DBReader("t_amta")
                objorderItemsDTO.t_coprProperty = DBReader("t_copr")
                ' A product's non-empty invoice text replaces the item's own description.
                If DBReader("t_product_invoice") <> "" Then
                    objorderItemsDTO.t_dscaProperty = DBReader("t_product_invoice")
                Else
                    objorderItemsDTO.t_dscaProperty = DBReader("t_dsca")
                End If
                objorderItemsDTO.t_orderIDProperty = DBReader("t_orderID")
                objorderItemsDTO.t_productIDProperty = DBReader("t_productID")
                objorderItemsDTO.t_qanaProperty = DBReader("t_qana")
                objorderItemsDTO.t_taxProperty = DBReader("t_tax")
                objorderItemsDTO.t_sendToPrinterProperty = DBReader("t_sentToPrinter")
                objorderItemsDTO.T_sentToPrinterBarProperty = DBReader("t_sentToPrinterBar")
                objorderItemsDTO.T_sentToPrinterPizzaProperty = DBReader("t_sentToPrinterPizza")
                objorderItemsDTO.t_printerAProperty = DBReader("t_sentToPrinter_a")
                objorderItemsDTO.t_printerBProperty = DBReader("t_sentToPrinter_b")
                objorderItemsDTO.t_printerCProperty = DBReader("t_sentToPrinter_c")
                objorderItemsDTO.t_printerDProperty = DBReader("t_sentToPrinter_d")
                objorderItemsDTO.t_printerEProperty = DBReader("t_sentToPrinter_e")
                objList.Add(objorderItemsDTO)

            End While
        Catch ex As Exception
            ' Logs under A12 and returns the items read so far.
            errorDAO.insertError("A12 " & ex.Message)
        Finally

            DBCommand.Connection.Close()

        End Try

        Return objList
    End Function

    ''' <summary>
    ''' Returns the non-zero-quantity items of several orders at once, joined to visible products
    ''' like getOrderItems but with only the main, bar and pizza printer flags.
    ''' </summary>
    Public Function getMultiOrderItems(ByVal listOfInvoices As List(Of Integer)) As List(Of orderItemsDTO) Implements orderDAO.getMultiOrderItems
        ' Builds an OR chain from the IDs; for example [12, 15] gives "( t_orderID = 12 or
        ' t_orderID = 15 )".
        Dim filter As String = "( "
        For y = 0 To listOfInvoices.Count - 1
            If y = 0 Then
                filter = filter & "t_orderID = " & listOfInvoices(y).ToString & ""
            Else
                filter = filter & " or t_orderID = " & listOfInvoices(y).ToString & ""
            End If
        Next
        ' An empty list leaves the filter as "(  )", which SQL Server cannot run, so the error is
        ' logged under A14 and an empty list returned.
        filter = filter & " )"
        ' t_qana <> 0 drops zero-quantity lines before the join; the printer A to E flags are not
        ' selected, so those DTO properties keep their defaults.
        Dim t_sql As String = "Select A.t_product_invoice, A.t_sentToPrinter, A.t_sentToPrinterBar, A.t_sentToPrinterPizza, B.* from (SELECT " & _
                              "t_productID, " & _
                              "isNull(t_sentToPrinter,0) as t_sentToPrinter, " & _
                              "isNull(t_sentToPrinterBar,0) as t_sentToPrinterBar, " & _
                              "isNull(t_sentToPrinterPizza,0) as t_sentToPrinterPizza, " & _
                              "isnull(t_product_invoice, '') as t_product_invoice " & _
                              "FROM [dbo].[products] where t_show = 1) A, " & _
                              "(SELECT " & _
                              "[ID]," & _
                                "isnull([t_tax], '10') as [t_tax]," & _
                                "isnull([t_orderID], '0') as [t_orderID]," & _
                                "isnull([t_productID], '0') as [t_productID]," & _
                                "isnull([t_dsca], '') as [t_dsca]," & _
                                "isnull([t_qana], '0') as [t_qana]," & _
                                 "isnull([t_amta], '0') as [t_amta]," & _
                                "isnull([t_copr], '0') as [t_copr] " & _
                                "FROM [orderItems] where t_qana <> 0 and " & filter & ") B where A.t_productID = B.t_productID order by B.ID asc"

        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        Dim DBReader As SqlDataReader
        Dim objorderItemsDTO As orderItemsDTO
        Dim objList As List(Of orderItemsDTO) = New List(Of orderItemsDTO)
        Try

            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read

                objorderItemsDTO = New orderItemsDTO
                objorderItemsDTO.t_amtaProperty = DBReader("t_amta")
                objorderItemsDTO.t_coprProperty = DBReader("t_copr")
                ' Invoice text, when present, replaces the item description, as in getOrderItems.
                If DBReader("t_product_invoice") <> "" Then
                    objorderItemsDTO.t_dscaProperty = DBReader("t_product_invoice")
                Else
                    objorderItemsDTO.t_dscaProperty = DBReader("t_dsca")
                End If
                objorderItemsDTO.t_orderIDProperty = DBReader("t_orderID")
                objorderItemsDTO.t_productIDProperty = DBReader("t_productID")
                objorderItemsDTO.t_qanaProperty = DBReader("t_qana")
                objorderItemsDTO.t_taxProperty = DBReader("t_tax")
                objorderItemsDTO.t_sendToPrinterProperty = DBReader("t_sentToPrinter")
                objorderItemsDTO.T_sentToPrinterBarProperty = DBReader("t_sentToPrinterBar")
                objorderItemsDTO.T_sentToPrinterPizzaProperty = DBReader("t_sentToPrinterPizza")
                objList.Add(objorderItemsDTO)

            End While
        Catch ex As Exception
            errorDAO.insertError("A14 " & ex.Message)
        Finally

            DBCommand.Connection.Close()

        End Try

        Return objList
    End Function

    ''' <summary>
    ''' Reads an order's rows from orderItemsTemp with ID greater than startingID, including the
    ''' twenty P columns, and does not join to products.
    ''' </summary>
    Public Function getOrderItemsToPrint(ByVal orderID As Integer, ByVal startingID As Integer) As List(Of orderItemsDTO) Implements orderDAO.getOrderItemsToPrint

        ' There is no ORDER BY, so rows come back in whatever order the server returns them; every
        ' P column defaults to 0 when NULL.
        Dim t_sql As String = "SELECT " & _
                               "[ID]," & _
                               "isnull([t_tax], '10') as [t_tax]," & _
                               "isnull([t_orderID], '0') as [t_orderID]," & _
                               "isnull([t_productID], '0') as [t_productID]," & _
                               "isnull([t_dsca], '') as [t_dsca]," & _
                               "isnull([t_qana], '0') as [t_qana]," & _
                               "isnull([t_amta], '0') as [t_amta]," & _
                               "isnull([t_copr], '0') as [t_copr], " & _
                               "isnull([P1], '0') as [P1]," & _
                               "isnull([P2], '0') as [P2]," & _
                               "isnull([P3], '0') as [P3]," & _
                               "isnull([P4], '0') as [P4]," & _
                               "isnull([P5], '0') as [P5]," & _
                               "isnull([P6], '0') as [P6]," & _
                               "isnull([P7], '0') as [P7]," & _
                               "isnull([P8], '0') as [P8]," & _
                               "isnull([P9], '0') as [P9]," & _
                               "isnull([P10], '0') as [P10]," & _
                               "isnull([P11], '0') as [P11]," & _
                               "isnull([P12], '0') as [P12]," & _
                               "isnull([P13], '0') as [P13]," & _
                               "isnull([P14], '0') as [P14]," & _
                               "isnull([P15], '0') as [P15]," & _
                               "isnull([P16], '0') as [P16]," & _
                               "isnull([P17], '0') as [P17]," & _
                               "isnull([P18], '0') as [P18]," & _
                               "isnull([P19], '0') as [P19]," & _
                               "isnull([P20], '0') as [P20] " & _
                               "FROM [orderItemsTemp] where t_orderID = " & orderID & " and ID > " & startingID & ""
        Dim DBCommand As SqlCommand = New SqlCommand(t_sql, DBConnection)
        Dim DBReader As SqlDataReader
        Dim objorderItemsDTO As orderItemsDTO
        Dim objList As List(Of orderItemsDTO) = New List(Of orderItemsDTO)
        Try

            DBCommand.Connection.Open()
            DBReader = DBCommand.ExecuteReader()
            While DBReader.Read

                objorderItemsDTO = New orderItemsDTO
                objorderItemsDTO.t_amtaProperty = DBReader("t_amta")
                objorderItemsDTO.t_coprProperty = DBReader("t_copr")
                objorderItemsDTO.t_dscaProperty = DBReader("t_dsca")
                objorderItemsDTO.t_orderIDProperty = DBReader("t_orderID")
                objorderItemsDTO.t_productIDProperty = DBReader("t_productID")
                objorderItemsDTO.t_qanaProperty = DBReader("t_qana")
                objorderItemsDTO.t_taxProperty = DBReader("t_tax")

                ' P1 to P20 are copied one to one from their columns.
                objorderItemsDTO.P1_Property = DBReader("P1")
                objorderItemsDTO.P2_Property = DBReader("P2")
                objorderItemsDTO.P3_Property = DBReader("P3")
                objorderItemsDTO.P4_Property = DBReader("P4")
                objorderItemsDTO.P5_Property = DBReader("P5")
                objorderItemsDTO.P6_Property = DBReader("P6")
                objorderItemsDTO.P7_Property = DBReader("P7")
                objorderItemsDTO.P8_Property = DBReader("P8")
                objorderItemsDTO.P9_Property = DBReader("P9")
                objorderItemsDTO.P10_Property = DBReader("P10")
                objorderItemsDTO.P11_Property = DBReader("P11")
                objorderItemsDTO.P12_Property = DBReader("P12")
                objorderItemsDTO.P13_Property = DBReader("P13")
                objorderItemsDTO.P14_Property = DBReader("P14")
                objorderItemsDTO.P15_Property = DBReader("P15")
                objorderItemsDTO.P16_Property = DBReader("P16")
                objorderItemsDTO.P17_Property = DBReader("P17")
                objorderItemsDTO.P18_Property = DBReader("P18")
                objorderItemsDTO.P19_Property = DBReader("P19")
                objorderItemsDTO.P20_Property = DBReader("P20")
                ' The printer routing flags and item category are not read from this table, so
                ' they are all set to 0 here.
                objorderItemsDTO.t_sendToPrinterProperty = 0
                objorderItemsDTO.T_sentToPrinterBarProperty = 0
                objorderItemsDTO.T_sentToPrinterPizzaProperty = 0
                objorderItemsDTO.t_printerAProperty = 0
                objorderItemsDTO.t_printerBProperty = 0
                objorderItemsDTO.t_printerCProperty = 0
                objorderItemsDTO.t_printerDProperty = 0
                objorderItemsDTO.t_printerEProperty = 0
                objorderItemsDTO.t_itemCategoryProperty = 0
                objList.Add(objorderItemsDTO)

            End While
        Catch ex As Exception
            ' Logs under the same A12 prefix as getOrderItems, so the prefix alone does not show
            ' which of the two failed.
            errorDAO.insertError("A12 " & ex.Message)
        Finally

            DBCommand.Connection.Close()

        End Try

        Return objList
    End Function

#End Region

#Region "Insert Methods"

#End Region

#Region "Update Methods"

#End Region

#Region "Delete Methods"

#End Region

End Class
End Namespace
