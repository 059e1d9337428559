' Builds the content of one kitchen or bar docket for a single printer slot, numbered 0 to 7, from
' an order's items, and returns it inside a list that holds at most one printOrderSmallDTO. Item
' rows come from the order data access object and are merged with a second item query that carries
' each product's printer-routing flags. They are then filtered to the requested slot, passed
' through formatKitchenPrinter and groupItems, and wrapped into fixed-width text rows. The header,
' date banner, table or takeaway notes and an optional docket-offer message are filled from the
' order and from shared state in Constants and frmMain.cartDTO. Line breaks in the output are
' carried as the literal four-character text \r\n rather than as control characters, and all money
' fields are left blank.
Imports System.Drawing.Printing
Imports System.Management
Imports JALRATIX.DTO.Drinks
Imports System.ServiceModel
Imports System.Data.SqlClient
Imports JALRATIX.DTO.Student
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports System.Runtime.InteropServices
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Delivery
Imports JALRATIX.DTO.Waiter
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO.BaseDAO
Imports JALRATIX.DTO.System
Imports JALRATIX.DAO.Authentication
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DAO.Order

Namespace Common
Partial Public Class mainFunctions

    ''' <summary>
    ''' Returns a list with one filled docket on success. It returns an empty list when anything
    ''' inside the main Try fails, after logging the message with the prefix "F1 ". printerID
    ''' decides which routing flag an item must carry: 0 uses the send-to-printer flag, 1 the bar
    ''' flag, 2 the pizza flag, and 3 to 7 the printer A to E flags. Any other value selects no
    ''' items. Only items from startingFromOrderItemID onward are considered.
    ''' </summary>
    Public Shared Function printSmallReceiptNetwork(printerID As Integer, orderID As Integer, payMethod As String, payAccountRemaining As String, startingFromOrderItemID As Integer, startingFromOrderItemID_2 As Integer) As List(Of printOrderSmallDTO)
        Dim simplyTouchDAO As New simplyTouchDAOImpl

        Dim printOrderSmallListDTO As New List(Of printOrderSmallDTO)
        Dim printOrderSmallDTO As New printOrderSmallDTO
        Dim orderDAO As New orderDAOImpl

        Dim discount As Double
        Dim orderDTO As New orderDTO
        ' The three data loads sit outside every Try, so a failure while fetching the order or its
        ' items reaches the caller instead of being logged.
        orderDTO = orderDAO.getOrders(orderID)

        Dim orderItemsDTO As New List(Of orderItemsDTO)
        ' These are the items to be printed, starting from startingFromOrderItemID. This list
        ' drives the docket and receives its routing flags from the lookup below.
        orderItemsDTO = orderDAO.getOrderItemsToPrint(orderID, startingFromOrderItemID)

        Dim news As New List(Of orderItemsDTO)
        ' This second query covers the same item range and serves only as a lookup of routing
        ' flags and categories keyed by product ID.
        news = orderDAO.getOrderItems_partTwo(orderID, startingFromOrderItemID)

        Try

            ' When the printable items line up one-to-one with the cart held by frmMain, each item
            ' takes the category of the cart entry at the same index, which assumes both lists are
            ' in the same order. On a count mismatch the categories stay as loaded, and any
            ' exception here is ignored.
            If orderItemsDTO.Count = frmMain.cartDTO.Count Then
                For kw As Integer = 0 To frmMain.cartDTO.Count - 1
                    orderItemsDTO(kw).t_itemCategoryProperty = frmMain.cartDTO(kw).t_itemCategoryProperty
                Next
            Else
                Dim fg As Integer = orderItemsDTO.Count
            End If

        Catch ex As Exception

        End Try

        Try

            ' For takeaway orders, whose notes contain "TAKEAWAY: ", at one particular business
            ' name, every lookup row is flagged for the bar. As a result, the slot 1 docket
            ' receives every item of the order.
            If orderDTO.t_orderNotesProperty.Contains("TAKEAWAY: ") Then
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("BIRCH CAFE") Then
                    For ij As Integer = 0 To news.Count - 1
                        news(ij).T_sentToPrinterBarProperty = 1
                    Next
                End If
            End If

        Catch ex As Exception

        End Try

        ' Copies routing flags onto each printable item by matching product IDs and stops at the
        ' first match. Every printable item with a given product therefore takes the flags of the
        ' first lookup row for that product. Items with no match keep the flags they were loaded
        ' with.
        For a As Integer = 0 To orderItemsDTO.Count - 1
            For k As Integer = 0 To news.Count - 1

                If orderItemsDTO(a).t_productIDProperty = news(k).t_productIDProperty Then
                    orderItemsDTO(a).t_sendToPrinterProperty = news(k).t_sendToPrinterProperty
                    orderItemsDTO(a).T_sentToPrinterBarProperty = news(k).T_sentToPrinterBarProperty
                    orderItemsDTO(a).T_sentToPrinterPizzaProperty = news(k).T_sentToPrinterPizzaProperty
                    orderItemsDTO(a).t_printerAProperty = news(k).t_printerAProperty
                    orderItemsDTO(a).t_printerBProperty = news(k).t_printerBProperty
                    orderItemsDTO(a).t_printerCProperty = news(k).t_printerCProperty
                    orderItemsDTO(a).t_printerDProperty = news(k).t_printerDProperty
                    orderItemsDTO(a).t_printerEProperty = news(k).t_printerEProperty
                    ' The looked-up category is used only when the cart copy above left the
                    ' category at 0.
                    If orderItemsDTO(a).t_itemCategoryProperty = 0 Then orderItemsDTO(a).t_itemCategoryProperty = news(k).t_itemCategoryProperty
                    Exit For
                End If

            Next
        Next

        ' TheLine and TheLinePrice hold the item rows and price rows of the entry currently being
        ' laid out. itemList and priceLine accumulate those rows across all entries.
        Dim TheLine As String = ""
        Dim TheLinePrice As String = ""
        ' Collects, in order, the entries that belong on this printer's docket.
        Dim cartDTOima As New List(Of cartDTO)

        Dim productString As String = ""
        Dim itemList As String = ""
        Dim priceLine As String = ""

        Try

            For i As Integer = 0 To orderItemsDTO.Count - 1

                Dim cartDTO As New cartDTO

                ' Course and instruction separators are recognised by their exact text. A row with
                ' a different number of asterisks or different casing is treated as an ordinary
                ' item.
                If orderItemsDTO(i).t_dscaProperty = "***************" _
                    Or orderItemsDTO(i).t_dscaProperty = "****** ENTREE ******" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* MAIN *******" _
                    Or orderItemsDTO(i).t_dscaProperty = "****** DESSERTS ******" _
                    Or orderItemsDTO(i).t_dscaProperty = "********* SHARE ********" _
                    Or orderItemsDTO(i).t_dscaProperty = "********* TA ********" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* CONTINUE ******" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* SIDES *******" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* MTF *******" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* HOLD *******" _
                    Or orderItemsDTO(i).t_dscaProperty = "******* TBC *******" _
                    Or orderItemsDTO(i).t_dscaProperty = "**** TBC Coffees ***" _
                    Or orderItemsDTO(i).t_dscaProperty = "**** No Entrees ****" _
                    Or orderItemsDTO(i).t_dscaProperty = "**** Hold Beverages ****" _
                    Or orderItemsDTO(i).t_dscaProperty = "****** Hold Kitchen ******" _
                    Or orderItemsDTO(i).t_dscaProperty = "*** Ignore Beverages ***" _
                    Or orderItemsDTO(i).t_dscaProperty = "**** Ignore Kitchen ****" _
                    Or orderItemsDTO(i).t_dscaProperty = "****** Hurry Please ******" Then

                    ' Decides whether this slot is a kitchen-style printer. That is true for slot
                    ' 0, for certain slot and business-name pairs, and for any slot 1 to 7 whose
                    ' configured printer name contains " (K)". VB's Or evaluates every operand, so
                    ' printerNames entries 1 to 7 are read whatever printerID is. With fewer than
                    ' eight entries the indexing throws, and the outer handler returns an empty
                    ' list.
                    If printerID = 0 Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("CEDAR ROOM")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("MAPLE OVEN")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("OAKWOOD")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL")) Or (printerID = 4 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("WILLOW")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("HAZEL BAY")) Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ELM CURRY")) Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("LARCH")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN")) Or (printerID = 3 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN")) Or _
              (printerID = 1 And Constants.printerNames(1).ToString.ToUpper.Contains(" (K)")) Or _
              (printerID = 2 And Constants.printerNames(2).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 3 And Constants.printerNames(3).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 4 And Constants.printerNames(4).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 5 And Constants.printerNames(5).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 6 And Constants.printerNames(6).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 7 And Constants.printerNames(7).ToString.ToUpper.Trim.Contains(" (K)")) Then

                        ' Kitchen-style printers receive every separator except the two beverage
                        ' markers. Replace doubles each apostrophe, which is the SQL
                        ' string-literal escape.
                        If orderItemsDTO(i).t_dscaProperty <> "**** Hold Beverages ****" And orderItemsDTO(i).t_dscaProperty <> "*** Ignore Beverages ***" Then

                            cartDTO.t_productProperty = orderItemsDTO(i).t_dscaProperty.Replace("'", "''")
                            cartDTO.t_qtyProperty = orderItemsDTO(i).t_qanaProperty
                            cartDTOima.Add(cartDTO)

                        End If

                    Else

                        ' On a printer that is not kitchen-style, only slot 1 receives separators,
                        ' and only the beverage hold or ignore markers. Every other slot drops all
                        ' separators.
                        If printerID = 1 Then

                            If orderItemsDTO(i).t_dscaProperty = "**** Hold Beverages ****" Or orderItemsDTO(i).t_dscaProperty = "*** Ignore Beverages ***" Then
                                cartDTO.t_productProperty = orderItemsDTO(i).t_dscaProperty.Replace("'", "''")
                                cartDTO.t_qtyProperty = orderItemsDTO(i).t_qanaProperty
                                cartDTOima.Add(cartDTO)
                            End If

                        End If

                    End If

                Else

                    ' If any of the twenty P flags equals 1, the product text gains a second line
                    ' built by returnCompletePtable from all twenty values in P1 to P20 order.
                    ' That line is joined with vbNewLine, which the line splitter further down
                    ' breaks on.
                    If orderItemsDTO(i).P1_Property = 1 Or orderItemsDTO(i).P2_Property = 1 Or orderItemsDTO(i).P3_Property = 1 _
                    Or orderItemsDTO(i).P4_Property = 1 Or orderItemsDTO(i).P5_Property = 1 Or orderItemsDTO(i).P6_Property = 1 _
                    Or orderItemsDTO(i).P7_Property = 1 Or orderItemsDTO(i).P8_Property = 1 Or orderItemsDTO(i).P9_Property = 1 _
                    Or orderItemsDTO(i).P10_Property = 1 Or orderItemsDTO(i).P11_Property = 1 Or orderItemsDTO(i).P12_Property = 1 _
                    Or orderItemsDTO(i).P13_Property = 1 Or orderItemsDTO(i).P14_Property = 1 Or orderItemsDTO(i).P15_Property = 1 _
                    Or orderItemsDTO(i).P16_Property = 1 Or orderItemsDTO(i).P17_Property = 1 Or orderItemsDTO(i).P18_Property = 1 _
                    Or orderItemsDTO(i).P19_Property = 1 Or orderItemsDTO(i).P20_Property = 1 Then

                        Dim pTables As New List(Of Integer)

                        pTables.Add(orderItemsDTO(i).P1_Property)
                        pTables.Add(orderItemsDTO(i).P2_Property)
                        pTables.Add(orderItemsDTO(i).P3_Property)
                        pTables.Add(orderItemsDTO(i).P4_Property)
                        pTables.Add(orderItemsDTO(i).P5_Property)
                        pTables.Add(orderItemsDTO(i).P6_Property)
                        pTables.Add(orderItemsDTO(i).P7_Property)
                        pTables.Add(orderItemsDTO(i).P8_Property)
                        pTables.Add(orderItemsDTO(i).P9_Property)
                        pTables.Add(orderItemsDTO(i).P10_Property)
                        pTables.Add(orderItemsDTO(i).P11_Property)
                        pTables.Add(orderItemsDTO(i).P12_Property)
                        pTables.Add(orderItemsDTO(i).P13_Property)
                        pTables.Add(orderItemsDTO(i).P14_Property)
                        pTables.Add(orderItemsDTO(i).P15_Property)
                        pTables.Add(orderItemsDTO(i).P16_Property)
                        pTables.Add(orderItemsDTO(i).P17_Property)
                        pTables.Add(orderItemsDTO(i).P18_Property)
                        pTables.Add(orderItemsDTO(i).P19_Property)
                        pTables.Add(orderItemsDTO(i).P20_Property)

                        cartDTO.t_itemCategoryProperty = orderItemsDTO(i).t_itemCategoryProperty
                        cartDTO.t_productProperty = orderItemsDTO(i).t_dscaProperty.Replace("'", "''") + vbNewLine + returnCompletePtable(pTables)

                    Else

                        cartDTO.t_itemCategoryProperty = orderItemsDTO(i).t_itemCategoryProperty
                        ' Items without P flags have the "(Promotion: 1 Free!)" tag removed, so it
                        ' never reaches the docket.
                        cartDTO.t_productProperty = orderItemsDTO(i).t_dscaProperty.Replace("'", "''").Replace("(Promotion: 1 Free!)", "")

                    End If

                    cartDTO.t_qtyProperty = orderItemsDTO(i).t_qanaProperty


                    ' An item is kept only when the flag that matches this slot equals 1; 0 or any
                    ' other value leaves it off this docket. For example, with printerID 4 an item
                    ' is kept only when t_printerBProperty is 1.
                    If printerID = 0 Then

                        If orderItemsDTO(i).t_sendToPrinterProperty = 1 Then

                            cartDTOima.Add(cartDTO)

                        End If

                    ElseIf printerID = 1 Then

                        If orderItemsDTO(i).T_sentToPrinterBarProperty = 1 Then

                            cartDTOima.Add(cartDTO)

                        End If

                    ElseIf printerID = 2 Then

                        If orderItemsDTO(i).T_sentToPrinterPizzaProperty = 1 Then

                            cartDTOima.Add(cartDTO)

                        End If

                    ElseIf printerID = 3 Then

                        If orderItemsDTO(i).t_printerAProperty = 1 Then
                            cartDTOima.Add(cartDTO)
                        End If

                    ElseIf printerID = 4 Then

                        If orderItemsDTO(i).t_printerBProperty = 1 Then
                            cartDTOima.Add(cartDTO)
                        End If

                    ElseIf printerID = 5 Then

                        If orderItemsDTO(i).t_printerCProperty = 1 Then
                            cartDTOima.Add(cartDTO)
                        End If

                    ElseIf printerID = 6 Then

                        If orderItemsDTO(i).t_printerDProperty = 1 Then
                            cartDTOima.Add(cartDTO)
                        End If

                    ElseIf printerID = 7 Then

                        If orderItemsDTO(i).t_printerEProperty = 1 Then
                            cartDTOima.Add(cartDTO)
                        End If

                    End If

                End If

            Next

            discount = orderDTO.t_discountProperty
            ' The order total is used once more at the end, to decide whether the docket offer
            ' applies.
            Dim orderTotal As Double = orderDTO.t_orderTotalProperty

            ' Address and phone stay empty on this docket. The business-name field carries the
            ' printer's name instead.
            printOrderSmallDTO.T_businessNameProperty = ""
            printOrderSmallDTO.T_addressProperty = ""
            printOrderSmallDTO.T_phoneProperty = ""

            ' The header shows the configured name of the chosen printer only when printerNames
            ' holds exactly eight entries; otherwise it stays empty.
            If printerID = 0 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(0).ToString

            ElseIf printerID = 1 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(1).ToString

            ElseIf printerID = 2 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(2).ToString

            ElseIf printerID = 3 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(3).ToString

            ElseIf printerID = 4 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(4).ToString

            ElseIf printerID = 5 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(5).ToString

            ElseIf printerID = 6 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(6).ToString

            ElseIf printerID = 7 Then

                If Constants.printerNames.Count = 8 Then printOrderSmallDTO.T_businessNameProperty = Constants.printerNames(7).ToString

            End If

            ' For example, staff text "S1" and order 57 give "Order by: S1, Inv #57".
            printOrderSmallDTO.ServerByProperty = "Order by: " + orderDTO.t_staffStringProperty + ", Inv #" & orderID
            printOrderSmallDTO.LineGapProperty = "======================================="

            TheLine = ""
            TheLinePrice = ""

            ' Scratch variable that holds the previous list while the list is replaced by a
            ' reformatted one.
            Dim cartTBK As New List(Of cartDTO)

            ' This repeats the kitchen-style test used for separators and adds slot 1 for one
            ' further business-name combination. It has no inner handler, so printerNames must
            ' hold at least eight entries or the whole docket fails.
            If (printerID = 0 Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("CEDAR ROOM")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("MAPLE OVEN")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("OAKWOOD")) Or (printerID = 4 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("WILLOW")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("HAZEL BAY")) Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("SPRUCE") And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("EATERY")) Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ELM CURRY")) Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("LARCH")) Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN")) Or (printerID = 3 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN"))) Or _
              (printerID = 1 And Constants.printerNames(1).ToString.ToUpper.Contains(" (K)")) Or _
              (printerID = 2 And Constants.printerNames(2).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 3 And Constants.printerNames(3).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 4 And Constants.printerNames(4).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 5 And Constants.printerNames(5).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 6 And Constants.printerNames(6).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 7 And Constants.printerNames(7).ToString.ToUpper.Trim.Contains(" (K)")) Then

                ' formatKitchenPrinter receives the filtered list, and its result replaces that
                ' list for every later step.
                cartTBK = cartDTOima
                cartDTOima = New List(Of cartDTO)
                cartDTOima = formatKitchenPrinter(cartTBK)

            End If

            'GROUP items
            If Not Constants.invoiceDTO.t_businessNameProperty.ToLower.Trim.Contains("poplar club") Then
                ' groupItems runs for every business except one whose name is matched
                ' case-insensitively.
                cartTBK = New List(Of cartDTO)
                cartTBK = cartDTOima
                cartDTOima = New List(Of cartDTO)
                cartDTOima = groupItems(cartTBK)
            End If

            ' If any kitchen separator is still present after grouping, no line-ending text is
            ' added to the items; otherwise every item gets one.
            Dim canWeContinue As Integer = 1

            For iopp As Integer = 0 To cartDTOima.Count - 1

                If cartDTOima(iopp).t_productProperty = "***************" _
                    Or cartDTOima(iopp).t_productProperty = "****** ENTREE ******" _
                    Or cartDTOima(iopp).t_productProperty = "******* MAIN *******" _
                    Or cartDTOima(iopp).t_productProperty = "****** DESSERTS ******" _
                    Or cartDTOima(iopp).t_productProperty = "********* SHARE ********" _
                    Or cartDTOima(iopp).t_productProperty = "********* TA ********" _
                    Or cartDTOima(iopp).t_productProperty = "******* CONTINUE ******" _
                    Or cartDTOima(iopp).t_productProperty = "******* SIDES *******" _
                    Or cartDTOima(iopp).t_productProperty = "******* MTF *******" _
                    Or cartDTOima(iopp).t_productProperty = "******* HOLD *******" _
                    Or cartDTOima(iopp).t_productProperty = "******* TBC *******" _
                    Or cartDTOima(iopp).t_productProperty = "**** TBC Coffees ***" _
                    Or cartDTOima(iopp).t_productProperty = "**** No Entrees ****" _
                    Or cartDTOima(iopp).t_productProperty = "****** Hold Kitchen ******" _
                    Or cartDTOima(iopp).t_productProperty = "**** Ignore Kitchen ****" _
                    Or cartDTOima(iopp).t_productProperty = "****** Hurry Please ******" Then

                    canWeContinue = 0
                    Exit For

                End If

            Next

            If canWeContinue = 1 Then

                'FORCE NEW LINE for each item
                For i As Integer = 0 To cartDTOima.Count - 1

                    Dim cartDTVOD As cartDTO
                    cartDTVOD = cartDTOima(i)
                    ' The appended text is the literal four characters backslash, r, backslash, n,
                    ' not a carriage return, because VB strings have no escape sequences. The
                    ' split loops below break only on Chr(10), so this text passes through them
                    ' untouched. When cartDTO is a reference type, editing the local variable
                    ' edits the list entry itself.
                    cartDTVOD.t_productProperty = cartDTVOD.t_productProperty & "\r\n"

                Next

            End If

            Try

                ' Repeats the kitchen-style test inside its own Try, so an out-of-range
                ' printerNames index here only skips the check. The separator strings still match
                ' exactly at this point because the \r\n suffix is added only when no marker is
                ' present.
                If printerID = 2 And (Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("CEDAR ROOM") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("MAPLE OVEN") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("OAKWOOD") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("WILLOW") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("HAZEL BAY")) _
                    Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ELM CURRY")) _
                    Or (printerID = 1 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("LARCH")) _
                    Or (printerID = 2 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN")) _
                    Or (printerID = 3 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ROWAN")) _
                    Or (printerID = 1 And Constants.printerNames(1).ToString.ToUpper.Contains(" (K)")) Or (printerID = 4 And Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ASPEN GRILL")) _
                    Or (printerID = 2 And Constants.printerNames(2).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 3 And Constants.printerNames(3).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 4 And Constants.printerNames(4).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 5 And Constants.printerNames(5).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 6 And Constants.printerNames(6).ToString.ToUpper.Trim.Contains(" (K)")) Or _
              (printerID = 7 And Constants.printerNames(7).ToString.ToUpper.Trim.Contains(" (K)")) Then

                    ' Becomes 1 once any entry is not a separator, and then stays 1 for the rest
                    ' of the loop.
                    Dim getItems As Integer = 0

                    For i As Integer = 0 To cartDTOima.Count - 1

                        If cartDTOima(i).t_productProperty <> "***************" _
                                                            And cartDTOima(i).t_productProperty <> "****** ENTREE ******" _
                                                            And cartDTOima(i).t_productProperty <> "******* MAIN *******" _
                                                            And cartDTOima(i).t_productProperty <> "****** DESSERTS ******" _
                                                            And cartDTOima(i).t_productProperty <> "********* SHARE ********" _
                                                            And cartDTOima(i).t_productProperty <> "********* TA ********" _
                                                            And cartDTOima(i).t_productProperty <> "******* CONTINUE ******" _
                                                            And cartDTOima(i).t_productProperty <> "******* SIDES *******" _
                                                            And cartDTOima(i).t_productProperty <> "******* MTF *******" _
                                                            And cartDTOima(i).t_productProperty <> "******* HOLD *******" _
                                                            And cartDTOima(i).t_productProperty <> "******* TBC *******" _
                                                            And cartDTOima(i).t_productProperty <> "**** TBC Coffees ***" _
                                                            And cartDTOima(i).t_productProperty <> "**** No Entrees ****" _
                                                            And cartDTOima(i).t_productProperty <> "**** Hold Beverages ****" _
                                                            And cartDTOima(i).t_productProperty <> "****** Hold Kitchen ******" _
                                                            And cartDTOima(i).t_productProperty <> "*** Ignore Beverages ***" _
                                                            And cartDTOima(i).t_productProperty <> "**** Ignore Kitchen ****" _
                                                            And cartDTOima(i).t_productProperty <> "****** Hurry Please ******" Then

                            getItems = 1

                        End If

                    Next

                    ' A kitchen-style docket that holds nothing but separators is emptied, so it
                    ' carries no item lines at all.
                    If getItems = 0 Then cartDTOima = New List(Of cartDTO)

                End If

            Catch ex As Exception

            End Try

            ' Turns each entry into item rows and matching price-column rows, which are appended
            ' to itemList and priceLine.
            For c7 As Integer = 0 To cartDTOima.Count - 1

                productString = ""

                If cartDTOima(c7).t_productProperty = "***************" _
                    Or cartDTOima(c7).t_productProperty = "****** ENTREE ******" _
                    Or cartDTOima(c7).t_productProperty = "******* MAIN *******" _
                    Or cartDTOima(c7).t_productProperty = "****** DESSERTS ******" _
                    Or cartDTOima(c7).t_productProperty = "********* SHARE ********" _
                    Or cartDTOima(c7).t_productProperty = "********* TA ********" _
                    Or cartDTOima(c7).t_productProperty = "******* CONTINUE ******" _
                    Or cartDTOima(c7).t_productProperty = "******* SIDES *******" _
                    Or cartDTOima(c7).t_productProperty = "******* MTF *******" _
                    Or cartDTOima(c7).t_productProperty = "******* HOLD *******" _
                    Or cartDTOima(c7).t_productProperty = "******* TBC *******" _
                    Or cartDTOima(c7).t_productProperty = "**** TBC Coffees ***" _
                    Or cartDTOima(c7).t_productProperty = "**** No Entrees ****" _
                    Or cartDTOima(c7).t_productProperty = "**** Hold Beverages ****" _
                    Or cartDTOima(c7).t_productProperty = "****** Hold Kitchen ******" _
                    Or cartDTOima(c7).t_productProperty = "*** Ignore Beverages ***" _
                    Or cartDTOima(c7).t_productProperty = "**** Ignore Kitchen ****" _
                    Or cartDTOima(c7).t_productProperty = "****** Hurry Please ******" _
                    Or cartDTOima(c7).t_productProperty = "******* LUNCH *******" Then

                    ' Separators, including the LUNCH marker, are printed without a quantity and
                    ' are preceded by the literal \r\n text, which gives a blank row above each
                    ' heading. Ordinary items become quantity, "x " and text: for example,
                    ' quantity 2 and "CHIPS" give "2x CHIPS".
                    productString = "\r\n" & cartDTOima(c7).t_productProperty

                Else

                    'WE FORMAT THE STRING
                    productString = cartDTOima(c7).t_qtyProperty & "x " & cartDTOima(c7).t_productProperty

                End If

                'SPLIT STRING IN LINES

                Dim stringLinesA As New List(Of String)

                Dim actualLine As String = ""

                ' Splits the text into lines at each line feed and drops the character before each
                ' feed, which removes the carriage return of a vbNewLine pair. For example, "2x
                ' PIZZA" & vbNewLine & "NO ONION" yields "2x PIZZA" and "NO ONION". Empty text
                ' yields no lines, and text that ends in a line feed gets an empty final line.
                For c8 As Integer = 0 To productString.Length - 1

                    If productString.Substring(c8, 1) = Chr(10) Then
                        If actualLine <> "" Then stringLinesA.Add(actualLine.Substring(0, actualLine.Count - 1))
                        actualLine = ""
                    Else
                        actualLine = actualLine & productString.Substring(c8, 1)
                    End If

                    ' The last segment has no line feed after it, so it is added when the final
                    ' character is reached.
                    If c8 = productString.Length - 1 Then
                        stringLinesA.Add(actualLine)
                        Exit For
                    End If

                Next

                Dim stringLinesB As New List(Of String)

                Dim finalLinez As String = ""

                For c9 As Integer = 0 To stringLinesA.Count - 1

                    actualLine = ""
                    ' Each split line goes through shrinkLabelKitchen. Its result is split again
                    ' by the same rules, so any line feeds it inserts become separate lines.
                    finalLinez = shrinkLabelKitchen(stringLinesA(c9).ToString)

                    For c8 As Integer = 0 To finalLinez.Count - 1

                        If finalLinez.Substring(c8, 1) = Chr(10) Then
                            If actualLine <> "" Then stringLinesB.Add(actualLine.Substring(0, actualLine.Count - 1))
                            actualLine = ""
                        Else
                            actualLine = actualLine & finalLinez.Substring(c8, 1)
                        End If

                        If c8 = finalLinez.Length - 1 Then
                            stringLinesB.Add(actualLine)
                            Exit For
                        End If

                    Next

                Next

                ' Lines of up to 36 characters stay on one row: the first line sits flush left and
                ' later lines are indented five spaces. Longer lines are cut into 31-character
                ' rows, with continuation rows indented two spaces. The price column receives ""
                ' for a first line and " " for later ones, plus one \r\n per extra row, so both
                ' columns keep the same row count while showing no prices.
                For c9 As Integer = 0 To stringLinesB.Count - 1

                    productString = stringLinesB(c9).ToString.Trim
                    If productString.Length <= 36 Then

                        If c9 = 0 Then

                            TheLine = Trim(productString)
                            TheLinePrice = ""

                        Else

                            TheLine = "     " & Trim(productString)
                            TheLinePrice = " "

                        End If

                    Else

                        ' For example, a 70-character line first gives a 31-character row, leaving
                        ' 39 characters. Another 31 are then taken, leaving 8, which is under 31
                        ' and ends the loop, for three rows in all. The loop exits only through
                        ' that under-31 branch.
                        Dim lineCountx As Integer = 0
                        Dim actualCount As Integer = 0

                        While lineCountx <> 1

                            If actualCount = 0 Then

                                If c9 = 0 Then

                                    ' Rows after the first are joined inside TheLine with the
                                    ' literal \r\n text, so one entry can span several printed
                                    ' rows.
                                    TheLine = Trim(productString).Substring(0, 31)
                                    productString = productString.Substring(31, productString.Length - 31)
                                    TheLinePrice = ""

                                Else

                                    TheLine = "  " & Trim(productString).Substring(0, 31)
                                    productString = productString.Substring(31, productString.Length - 31)
                                    TheLinePrice = " "

                                End If

                                actualCount = 1

                            Else

                                Dim xpto As String = ""

                                If productString.Trim.Length < 31 Then

                                    xpto = Trim(productString)
                                    TheLine = TheLine + "\r\n" + "  " + Trim(xpto).Substring(0, productString.Trim.Length)
                                    TheLinePrice = TheLinePrice + "\r\n"
                                    lineCountx = 1

                                Else

                                    TheLinePrice = TheLinePrice + "\r\n"
                                    xpto = Trim(productString)
                                    TheLine = TheLine + "\r\n" + "  " + Trim(xpto).Substring(0, 31)
                                    productString = productString.Substring(31, productString.Length - 31)

                                End If

                            End If

                        End While

                    End If

                    ' Each laid-out entry ends with the literal \r\n, so itemList and priceLine
                    ' grow in step.
                    itemList = itemList + TheLine + "\r\n"
                    priceLine = priceLine + TheLinePrice + "\r\n"

                Next

            Next

            ' For one business name the item text keeps its case; for all others it is uppercased.
            ' Uppercasing turns the literal \r\n into \R\N, so the Replace restores the lower-case
            ' form. If reading the business name throws, the uppercased form is used.
            Try
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("CYPRESS HALL") Then
                    printOrderSmallDTO.TheLineProperty = itemList
                Else
                    printOrderSmallDTO.TheLineProperty = itemList.ToUpper.Replace("\R\N", "\r\n")
                End If
            Catch ex As Exception
                printOrderSmallDTO.TheLineProperty = itemList.ToUpper.Replace("\R\N", "\r\n")
            End Try

            ' Total, payment, change, GST and adjustment fields are all left empty, so this docket
            ' lists items only.
            printOrderSmallDTO.TheLinePriceProperty = priceLine
            printOrderSmallDTO.LineGap1Property = ""
            printOrderSmallDTO.T_totalProperty = ""
            printOrderSmallDTO.LineGap2Property = ""
            printOrderSmallDTO.T_paymentProperty = ""
            printOrderSmallDTO.T_changeDueProperty = ""

            ' Takeaway orders get a time line made of "@ " and the order time in the current
            ' culture's short time pattern. One business adds a TAKEAWAY banner above it. Two
            ' others add PAID when isTakeawayPaid returns more than 0, and N/P otherwise.
            If orderDTO.t_orderNotesProperty.Contains("TAKEAWAY: ") Then
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("BIRCH CAFE") Then
                    printOrderSmallDTO.T_dateProperty = "_______ TAKEAWAY _______" + vbNewLine + vbNewLine
                    printOrderSmallDTO.T_dateProperty = printOrderSmallDTO.T_dateProperty + "@ " + orderDTO.t_dateProperty.ToString("t")
                ElseIf Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("JUNIPER WOK") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("ALDER KITCHEN") Then
                    If orderDAO.isTakeawayPaid(orderID) > 0 Then
                        printOrderSmallDTO.T_dateProperty = "_______ PAID _______" + vbNewLine + vbNewLine
                        printOrderSmallDTO.T_dateProperty = printOrderSmallDTO.T_dateProperty + "@ " + orderDTO.t_dateProperty.ToString("t")
                    Else
                        printOrderSmallDTO.T_dateProperty = "_______ N/P _______" + vbNewLine + vbNewLine
                        printOrderSmallDTO.T_dateProperty = printOrderSmallDTO.T_dateProperty + "@ " + orderDTO.t_dateProperty.ToString("t")
                    End If
                Else
                    printOrderSmallDTO.T_dateProperty = "@ " + orderDTO.t_dateProperty.ToString("t")
                End If
            Else
                'RUNNING ORDER
                Dim x7 As Integer = 0

                ' An order that is not a takeaway counts as running when an open restaurant order
                ' has a table name equal to these notes and a minute difference above 0. A failure
                ' while loading open orders counts as not running.
                Try

                    Dim myActiveTables45 As New List(Of openOrders)
                    myActiveTables45 = orderDAO.getOpenRestaurantOrders

                    For iz As Integer = 0 To myActiveTables45.Count - 1

                        If myActiveTables45(iz).TableNameProperty = orderDTO.t_orderNotesProperty Then

                            If myActiveTables45(iz).MinuteDifferenceProperty > 0 Then
                                x7 = 1
                                Exit For
                            End If

                        End If

                    Next

                Catch ex As Exception
                    x7 = 0
                End Try

                ' Running orders get a banner, except at two business names that show only the
                ' time. In every case the order time is appended afterwards.
                If x7 = 1 Then

                    If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("HOLLY DINER") Or Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("FIR ROTISSERIE") Then
                        'no date
                        printOrderSmallDTO.T_dateProperty = ""
                    Else
                        printOrderSmallDTO.T_dateProperty = "___ RUNNING ORDER ___" + vbNewLine + vbNewLine
                    End If

                Else
                    printOrderSmallDTO.T_dateProperty = ""
                End If
                printOrderSmallDTO.T_dateProperty = printOrderSmallDTO.T_dateProperty + "@ " + orderDTO.t_dateProperty.ToString("t")
            End If

            printOrderSmallDTO.T_gstProperty = ""
            printOrderSmallDTO.T_adjustmentProperty = ""

            ' The notes field identifies the table, the delivery or the takeaway. Blank or
            ' whitespace-only notes leave it empty.
            If Trim(orderDTO.t_orderNotesProperty) = "" Then

                printOrderSmallDTO.T_notesProperty = ""

            Else

                ' "TABLE: " is seven characters long, so a trimmed length of 10 leaves three
                ' characters for the table number. One business shows covers from getCoversByTable
                ' instead of the tab name.
                If orderDTO.t_orderNotesProperty.Contains("TABLE: ") And orderDTO.t_orderNotesProperty.Trim.Length = 10 Then
                    'dine in

                    If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("MAPLE OVEN") Then
                        printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty + " [ Covers: " & orderDAO.getCoversByTable(orderDTO.t_orderNotesProperty) & " ]"
                    Else
                        Try
                            ' For example, "TABLE: 012" yields "012", which is converted to 12 and
                            ' printed as "TAB: " plus the name returned by getTapNameByTable(12).
                            ' Non-numeric text makes the conversion throw, and the raw notes are
                            ' printed instead.
                            Dim tapName As Integer = orderDTO.t_orderNotesProperty.Substring(7, 3)
                            printOrderSmallDTO.T_notesProperty = "TAB: " + orderDAO.getTapNameByTable(tapName)
                        Catch ex As Exception
                            printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty
                        End Try
                    End If

                ElseIf orderDTO.t_orderNotesProperty.Contains("TAKEAWAY:") Then

                    Try

                        ' A non-blank second delivery field marks a delivery. Otherwise a
                        ' non-blank third field chooses between the pick-up and takeaway labels,
                        ' and when both are blank the order notes are used. An exception anywhere
                        ' in this block, such as a null field, leaves the notes field as it was.
                        If orderDTO.t_deliveredTo2Property.Trim <> "" Then
                            'IT IS A DELIVERY

                            If Constants.isCarWash = 1 Then
                                'it is a carwash order
                                printOrderSmallDTO.T_notesProperty = "(" & orderDTO.t_deliveredTo1Property & ")" + vbNewLine

                                'adding model and number plate
                                Try

                                    ' When Constants.isCarWash is 1, the first field is shown in
                                    ' brackets on its own line. It is followed by the second field
                                    ' and, when present, by the third field after a comma.
                                    printOrderSmallDTO.T_notesProperty = printOrderSmallDTO.T_notesProperty & orderDTO.t_deliveredTo2Property.Trim
                                    If orderDTO.t_deliveredTo3Property.Trim <> "" Then printOrderSmallDTO.T_notesProperty = printOrderSmallDTO.T_notesProperty & ", " & orderDTO.t_deliveredTo3Property

                                Catch ex As Exception

                                End Try

                            Else


                                'RESTAURANT DELIVERY
                                Try
                                    ' Keeps the first field up to the first "- ", then appends "-"
                                    ' and the third field. For example, a first field "A12 - B"
                                    ' and a third field "X" give "DEL. A12 -X".
                                    printOrderSmallDTO.T_notesProperty = "DEL. " + orderDTO.t_deliveredTo1Property.Substring(0, orderDTO.t_deliveredTo1Property.IndexOf("- ")) & "-" & orderDTO.t_deliveredTo3Property
                                Catch ex As Exception
                                    ' When "- " is absent, IndexOf returns -1 and Substring
                                    ' throws, so the whole first field is shown instead.
                                    printOrderSmallDTO.T_notesProperty = "DELIVERY: (" & orderDTO.t_deliveredTo1Property & ") "
                                End Try

                                Try
                                Catch ex As Exception

                                End Try

                            End If
                        ElseIf orderDTO.t_deliveredTo3Property.Trim <> "" Then
                            'IT IS TAKEAWAY
                            If orderDTO.t_deliveredTo3Property.Trim = "PICK UP" Then
                                ' A third field other than "PICK UP" or "TAKEAWAY" sets no notes
                                ' here.
                                printOrderSmallDTO.T_notesProperty = "PICK UP: (" & orderDTO.t_deliveredTo1Property & ") "
                            ElseIf orderDTO.t_deliveredTo3Property.Trim = "TAKEAWAY" Then
                                printOrderSmallDTO.T_notesProperty = "Takeaway: (" & orderDTO.t_deliveredTo1Property & ") "
                            End If
                        Else
                            'probably takeaway

                            Try

                                ' When this setting is 0, the word TAKEAWAY is relabelled, so
                                ' "TAKEAWAY: 15" becomes "ORDER NO: 15". A failure while reading
                                ' the setting falls back to the raw notes.
                                If Constants.otherSettings.t_orderOrTakeawayProperty = 0 Then
                                    'IT IS AN ORDER RATHER THAN TKWAY
                                    printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty.Replace("TAKEAWAY", "ORDER NO")
                                Else
                                    printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty
                                End If

                            Catch ex As Exception
                                printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty
                            End Try

                        End If

                    Catch ex As Exception

                    End Try

                Else
                    ' Any other notes count as dine-in. With no stored head count, the covers are
                    ' looked up by table using these notes. One business prints "DINE-IN [ notes
                    ' ]" without covers in both cases.
                    If orderDTO.NumberOfPeopleProperty = 0 Then
                        'dine in

                        Try
                            If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("BIRCH CAFE") Then
                                printOrderSmallDTO.T_notesProperty = "DINE-IN [ " + orderDTO.t_orderNotesProperty + " ]"
                            Else
                                printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty + " [ Covers: " & orderDAO.getCoversByTable(orderDTO.t_orderNotesProperty) & " ]"
                            End If

                        Catch ex As Exception
                            printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty
                        End Try

                    Else

                        If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("BIRCH CAFE") Then
                            printOrderSmallDTO.T_notesProperty = "DINE-IN [ " + orderDTO.t_orderNotesProperty + " ]"
                        Else
                            ' For example, notes "T5" with four people give "T5 [ Covers: 4 ]".
                            printOrderSmallDTO.T_notesProperty = orderDTO.t_orderNotesProperty + " [ Covers: " & orderDTO.NumberOfPeopleProperty & " ]"
                        End If

                    End If
                End If
            End If

            Try

                'AT THIS STAGE ALL TICKET IS FORMED
                Dim docketOffer As New docketOffersDTO

                Dim simplyTouchDAO789 As New simplyTouchDAOImpl

                printOrderSmallDTO.t_lineVisibleProperty = 0
                printOrderSmallDTO.t_docketInformationProperty = ""
                ' Visibility and text are reset before the offer is loaded, so a failure while
                ' loading it leaves the offer hidden and empty.
                docketOffer = simplyTouchDAO789.getDocketInformation

                If docketOffer.isEnabledProperty = 1 Then

                    ' The offer appears only when the order total is strictly greater than the
                    ' offer's value; an equal total does not qualify.
                    If orderTotal > docketOffer.t_valueProperty Then

                        printOrderSmallDTO.t_lineVisibleProperty = 1

                        Dim finalDocketMessage As String = docketOffer.t_messageProperty

                        ' Expiry codes 1 to 9 add 1, 7, 14, 21, 28, 30, 60, 178 and 365 days
                        ' respectively to the order date, shown as a long date in the current
                        ' culture. Any other positive code adds the two blank lines but no expiry
                        ' text.
                        If docketOffer.t_expiryProperty > 0 Then

                            finalDocketMessage = finalDocketMessage & vbNewLine & vbNewLine

                            Dim startedDate As Date = orderDTO.t_dateProperty

                            If docketOffer.t_expiryProperty = 1 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(1), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 2 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(7), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 3 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(14), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 4 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(21), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 5 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(28), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 6 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(30), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 7 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(60), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 8 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(178), DateFormat.LongDate)
                            ElseIf docketOffer.t_expiryProperty = 9 Then
                                finalDocketMessage = finalDocketMessage & "Expires on: " + FormatDateTime(startedDate.AddDays(365), DateFormat.LongDate)
                            End If

                        End If

                        ' vbNewLine pairs become the literal \r\n text, matching the line
                        ' convention used in the item list.
                        printOrderSmallDTO.t_docketInformationProperty = finalDocketMessage.Replace(vbNewLine, "\r\n")

                    End If

                End If

            Catch ex As Exception


            End Try

            ' The docket is added only after every step above either succeeded or had its failure
            ' absorbed by an inner handler.
            printOrderSmallListDTO.Add(printOrderSmallDTO)

        Catch ex As Exception

            ' Any failure that no inner handler caught is logged with the "F1 " prefix, and the
            ' list is returned without a docket.
            simplyTouchDAO.insertError("F1 " & ex.Message)

        End Try

        Return printOrderSmallListDTO

    End Function

End Class
End Namespace
