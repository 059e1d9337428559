' Shared helpers for a point-of-sale front end: switching the service mode, enabling or hiding
' main-form buttons by staff level, filtering keystrokes in text boxes, trimming note sections off
' item descriptions, and building the small receipt for an order. State is shared through
' Constants: restType and isAdmin are written here and read back by restrictAccess and
' changeRestType, and invoiceDTO and otherSettings supply business details and options.
' printSmallReceipt reads the order, items, tips and discount through the order DAO. It uses the
' remove-notes helpers to shorten item names, wraps each line to the printer width, and returns a
' one-element list of receipt DTOs.
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports JALRATIX.DTO
Imports JALRATIX.DTO.Order
Imports JALRATIX.DAO
Imports JALRATIX.DAO.Order


Imports System.Drawing
Imports System.Drawing.Imaging
Imports JALRATIX.Common


Namespace Common
Partial Public Class mainFunctions

#Region " Variables/Fields / Properties"
    Public Shared weightProduct As String
    Public Shared weightTotal As Double


#End Region

#Region "Functions"


    ''' <summary>
    ''' Switches the service mode held in Constants.restType and refreshes the main form for it.
    ''' takeawaySettingNote is worked out from the admin level and the new mode, but nothing else in
    ''' this method reads it.
    ''' </summary>
    Public Sub changeRestType(ByVal newValue As Integer)
        ' Stored in the shared Constants so that restrictAccess and the receipt code branch on the
        ' same mode.
        Constants.restType = newValue
        frmMain.setTableOrTakeaway()

        Dim takeawaySettingNote As Integer = 0

        If Constants.isAdmin = 1 Then
            If newValue = 0 Then
                takeawaySettingNote = 1
            End If

        End If
    End Sub

    ''' <summary>
    ''' Enables, disables or hides main-form buttons from the staff level passed in (0 staff, 1
    ''' manager, 2 and 3 the higher levels tested below) together with Constants.restType. Example:
    ''' isManager = 3 with restType 0 gives POS settings and no-sale off, the discount button
    ''' visible, merge and view on, recall and delete off, and till report, expenses and options on.
    ''' </summary>
    Public Sub restrictAccess(ByVal isManager As Integer)
        Dim orderViewAdd As Integer = 0
        ' Must be set before the discount and order checks below, because they read
        ' Constants.isAdmin rather than the parameter.
        Constants.isAdmin = isManager 'this will be used everywhere in the project as a global variable to define admin level

        If isManager = 1 Then
            ' orderViewAdd can only become 1 for a manager (level 1) while restType is 0; every
            ' other combination takes the Else branches below.
            If Constants.restType = 0 Then
                orderViewAdd = 1
            End If

            frmMain.btnPOSSettings.Enabled = True
            frmMain.btnNoSale.Enabled = True
        Else
            frmMain.btnPOSSettings.Enabled = False
            frmMain.btnNoSale.Enabled = False
        End If

        If orderViewAdd = 1 Then
            frmMain.btnAddDiscount.Visible = True
        Else
            If Constants.isAdmin = 1 Then 'if this is a MANAGER then add a discount
                frmMain.btnAddDiscount.Visible = True
            Else
                If Constants.isAdmin = 2 Or Constants.isAdmin = 3 Then 'if this if a BUSINESS OWNER then add a discount
                    frmMain.btnAddDiscount.Visible = True
                Else
                    frmMain.btnAddDiscount.Visible = False
                End If

                ' Staff (level 0) also get the discount button, but only when the business name
                ' contains this particular word, compared in upper case.
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("RALMENEX") Then
                    If Constants.isAdmin = 0 Then 'if this is the STAFF then add a discount
                        frmMain.btnAddDiscount.Visible = True
                    End If
                End If
            End If
        End If

        Dim deleteOrderNote As Integer

        Dim mergeOrderMain As Integer
        Dim viewOrderMain As Integer
        Dim recallOrderMain As Integer
        Dim deleteOrderMain As Integer
        Dim recallOrderOptions As Integer

        ' In both branches merge and view end up enabled; recall is enabled only through
        ' orderViewAdd.
        If orderViewAdd = 1 Then 'if YES then MODE allows BACKDATE ordering and BACKDATE orderings 
            mergeOrderMain = 1
            deleteOrderNote = 1
            viewOrderMain = 1
            recallOrderMain = 1
            recallOrderOptions = 1
            deleteOrderMain = 1
        Else
            If Constants.isAdmin = 1 Then
                deleteOrderNote = 1
            Else
                If (Constants.isAdmin = 2 Or Constants.isAdmin = 3) Then
                    deleteOrderNote = 1
                Else
                    deleteOrderNote = 0
                End If
            End If
            mergeOrderMain = 1
            viewOrderMain = 1
            recallOrderMain = 0
            recallOrderOptions = 0
            deleteOrderMain = 0
            If Constants.isAdmin = 3 Then
                recallOrderOptions = 1
            End If
        End If

        If mergeOrderMain = 1 Then
            frmMain.btnMergeOrder_Main.Enabled = True
        Else
            frmMain.btnMergeOrder_Main.Enabled = False
        End If

        If viewOrderMain = 1 Then
            frmMain.btnViewOrder_Main.Enabled = True
        Else
            frmMain.btnViewOrder_Main.Enabled = False
        End If

        If recallOrderMain = 1 Then
            frmMain.btnReCallOrder_Main.Enabled = True
        Else
            frmMain.btnReCallOrder_Main.Enabled = False
        End If

        ' Reprint is enabled at every level. Delete, till report, expenses and options start
        ' disabled and are switched on only by the checks that follow.
        frmMain.btnReprintTable_Main.Enabled = True

        frmMain.btnDeleteOrder_Main.Enabled = False
        frmMain.btnTillReport_Main.Enabled = False
        frmMain.btnTillExpenses_Main.Enabled = False

        frmMain.btn_show_options.Enabled = False

        ' The delete button follows isManager alone, whatever was worked out for the order flags
        ' above.
        If isManager = 1 Then
            frmMain.btnDeleteOrder_Main.Enabled = True
        Else
            frmMain.btnDeleteOrder_Main.Enabled = False
        End If

        ' Till report, expenses and the options button need both mode 0 and level 1 or 3; level 2
        ' never gets them.
        If Constants.restType = 0 Then
            If isManager = 1 Or isManager = 3 Then
                frmMain.btnTillReport_Main.Enabled = True
                frmMain.btnTillExpenses_Main.Enabled = True
                frmMain.btn_show_options.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens a web page in the desktop's browser. Mono's shell execute gives up on a URL before it
    ''' tries the desktop's opener (xdg-open), so under Mono the opener is run by name.
    ''' </summary>
    Public Shared Sub openWebPage(ByVal url As String)
        ' Mono is detected by looking up its runtime type. On the .NET Framework this lookup
        ' returns Nothing, so the URL goes straight to the shell.
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Process.Start(url)
        Else
            Process.Start("xdg-open", url)
        End If
    End Sub

    ''' <summary>
    ''' KeyPress filter for decimal entry: it accepts digits, '-', backspace, and a '.' only when
    ''' the box is empty or has no '.' yet. Setting e.Handled to True drops the key. Example: typing
    ''' '.' into "12.5" stays blocked because the text already contains a dot.
    ''' </summary>
    Public Shared Sub checkIfNumberIsDouble(ByRef sender As Object, ByRef e As KeyPressEventArgs)

        Try
            Dim thiSender As TextBox = CType(sender, TextBox)
            ' Character codes 48 to 57 are the digits and 45 is '-'. The And binds tighter than
            ' Or, so a key is blocked if it is below '0' and not '-', or above '9'.
            If (Asc(e.KeyChar) < 48 And Asc(e.KeyChar) <> 45 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If

            ' A '.' (code 46) was blocked by the test above, and is let back in only when it would
            ' be the first dot.
            If (Asc(e.KeyChar) = 46) Then
                If thiSender.Text.Count > 0 Then
                    If Not thiSender.Text.Contains(".") Then
                        e.Handled = False
                    End If
                Else
                    e.Handled = False
                End If

            End If

            ' Backspace (code 8) is always let through, so the user can delete what they typed.
            If Asc(e.KeyChar) = 8 Then
                e.Handled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' KeyPress filter that lets through only the digits 0 to 9 and backspace. The position of the
    ''' caret is not considered.
    ''' </summary>
    Public Sub checkIfNumberIsInteger(ByRef sender As Object, ByRef e As KeyPressEventArgs)
        Dim thiSender As TextBox = CType(sender, TextBox)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Like checkIfNumberIsInteger, but '-' is also accepted at any position and any number of
    ''' times, because only the key itself is tested, not the existing text.
    ''' </summary>
    Public Sub checkIfNumberIsIntegerMinus(ByRef sender As Object, ByRef e As KeyPressEventArgs)
        Dim thiSender As TextBox = CType(sender, TextBox)

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If e.KeyChar = "-" Then
            e.Handled = False
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Only characters found in the Disallow string get through, namely digits and upper-case
    ''' letters, plus backspace. Lower-case letters, spaces and punctuation are dropped.
    ''' </summary>
    Public Sub checkIfNormalText(ByRef sender As Object, ByRef e As KeyPressEventArgs)
        Dim Disallow As String = "0123456789ZXCVBNMASDFGHJKLQWERTYUIOP"
        If Disallow.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes every occurrence of each listed character, one Replace pass per character. Because
    ''' str is ByRef, a variable passed by the caller is also changed, as well as being returned.
    ''' Example: "50% off_" becomes "50 off".
    ''' </summary>
    Public Shared Function removeSpecialCharacters(ByRef str As String) As String
        'Array of characters you want to remove
        Dim chars() As Char = "%^&*{}[]""_'".ToCharArray()
        For Each c As Char In chars
            str = str.Replace(c.ToString(), "")
        Next
        Return str
    End Function

    ''' <summary>
    ''' Same filter as checkIfNormalText, with a wider accepted set: space, digits, both letter
    ''' cases and the punctuation / . , [ ] ! @ # $ %.
    ''' </summary>
    Public Sub checkIfNormalTextSMS(ByRef sender As Object, ByRef e As KeyPressEventArgs)
        Dim Disallow As String = " 0123456789ZXCVBNMASDFGHJKLQWERTYUIOP zxcvbnmasdfghjklqwertyuiop/.,[]!@#$%"
        If Disallow.IndexOf(e.KeyChar) = -1 Then
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the text before the first " •• " separator, so "Kebab Mix •• extra chilli" gives
    ''' "Kebab Mix" with no trailing space. If the separator is missing, IndexOf returns -1 and
    ''' Substring throws, and the catch then returns the input unchanged.
    ''' </summary>
    Public Shared Function removeNotesFromInvoice(ByVal theDescription As String) As String
        Dim inString As String = theDescription
        Try
            'here we remove the notes section is any notes exist
            'they look like this ( Kebab Mix •• product has extra of plenty chilli, chips, garlic sauce & with side of curry sauce)
            'We only want the things before the ( Kebab Mix) = removeNotesFromInvoice(theDescription)

            Return inString.Substring(0, inString.IndexOf(" •• "))
        Catch ex As Exception
            Return theDescription
        End Try
    End Function

    ''' <summary>
    ''' Cuts the description at the first "NO: ". The text before it, including any space before the
    ''' marker, is kept. A description without the marker comes back as given through the catch.
    ''' </summary>
    Public Shared Function removeNotesNoFromInvoice(ByVal theDescription As String) As String
        Dim inString As String = theDescription
        Try
            'here we remove the notes section is any notes exist
            'they look like this ( Kebab Mix •• product has extra of plenty chilli, chips, garlic sauce & with side of curry sauce)
            'We only want the things before the ( Kebab Mix) = removeNotesFromInvoice(theDescription)

            Return inString.Substring(0, inString.IndexOf("NO: "))
        Catch ex As Exception
            Return theDescription
        End Try
    End Function

    ''' <summary>
    ''' Cuts the description at the first "EX: ", following the same pattern as the other
    ''' remove-notes helpers. Input without the marker is returned unchanged.
    ''' </summary>
    Public Shared Function removeNotesExtraFromInvoice(ByVal theDescription As String) As String
        Dim inString As String = theDescription
        Try
            'here we remove the notes section is any notes exist
            'they look like this ( Kebab Mix •• product has extra of plenty chilli, chips, garlic sauce & with side of curry sauce)
            'We only want the things before the ( Kebab Mix) = removeNotesFromInvoice(theDescription)

            Return inString.Substring(0, inString.IndexOf("EX: "))
        Catch ex As Exception
            Return theDescription
        End Try
    End Function

    ''' <summary>
    ''' Keeps everything before the first "(". A description that starts with "(" gives an empty
    ''' string, and one with no "(" is returned whole.
    ''' </summary>
    Public Shared Function removeNotesBracketsFromInvoice(ByVal theDescription As String) As String
        Dim inString As String = theDescription
        Try
            'here we remove the notes section is any notes exist
            'they look like this ( Kebab Mix •• product has extra of plenty chilli, chips, garlic sauce & with side of curry sauce)
            'We only want the things before the ( Kebab Mix) = removeNotesFromInvoice(theDescription)

            Return inString.Substring(0, inString.IndexOf("("))
        Catch ex As Exception
            Return theDescription
        End Try
    End Function

    ''' <summary>
    ''' Keeps only the first line, up to the first CR LF pair. A bare line feed does not count as a
    ''' break here, and text without CR LF is returned whole.
    ''' </summary>
    Public Shared Function removeNotesNewLineFromInvoice(ByVal theDescription As String) As String
        Dim inString As String = theDescription
        Try
            'here we remove the notes section is any notes exist
            'they look like this ( Kebab Mix •• product has extra of plenty chilli, chips, garlic sauce & with side of curry sauce)
            'We only want the things before the ( Kebab Mix) = removeNotesFromInvoice(theDescription)

            Return inString.Substring(0, inString.IndexOf(vbCrLf))
        Catch ex As Exception
            Return theDescription
        End Try
    End Function

    ''' <summary>
    ''' Builds the small receipt for one order and returns it as a single-element list. The list is
    ''' empty if anything inside the main Try fails; that error is logged with an "F1 " prefix.
    ''' Reading the order and its items happens before the Try, so failures there reach the caller.
    ''' payAccountRemaining, when not empty, is printed as the change due, and printTip = 1 adds a
    ''' blank tip line under the total.
    ''' </summary>
    Public Shared Function printSmallReceipt(ByVal orderID As Integer, ByVal payMethod As String, ByVal payAccountRemaining As String, ByVal printTip As Integer) As List(Of DTO.Printing.printOrderSmallDTO)
        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim fuelOrderDAO As New DAO.Order.orderDAOImpl
        Dim orderDTO As New DTO.Order.orderDTO
        orderDTO = fuelOrderDAO.getOrders(orderID)

        Dim theOrderItemsWithoutNotes As New List(Of DTO.Order.orderItemsDTO)()
        theOrderItemsWithoutNotes = fuelOrderDAO.getOrderItems(orderID, 0)
        Dim printDTO As New List(Of DTO.Printing.printOrderSmallDTO)()

        Dim newReceipt As New DTO.Printing.printOrderSmallDTO
        Dim itemsList As New List(Of DTO.Product.cartDTO)

        Try
            ' Copies each order item into a cart line, using the loop index as the product id.
            ' Apostrophes are doubled, and note sections after " •• " or "NO: " are cut off, so
            ' only the product name is printed.
            For i As Integer = 0 To theOrderItemsWithoutNotes.Count - 1
                Dim itemNew As New DTO.Product.cartDTO
                itemNew.t_productIDProperty = i
                itemNew.t_productProperty = theOrderItemsWithoutNotes(i).t_dscaProperty.Replace("'", "''")
                itemNew.t_qtyProperty = theOrderItemsWithoutNotes(i).t_qanaProperty
                itemNew.t_sellingPriceProperty = theOrderItemsWithoutNotes(i).t_amtaProperty
                itemNew.t_taxProperty = theOrderItemsWithoutNotes(i).t_taxProperty
                Try
                    If itemNew.t_productProperty.Contains(" •• ") Then
                        itemNew.t_productProperty = removeNotesFromInvoice(itemNew.t_productProperty)
                    End If
                    If itemNew.t_productProperty.Contains("NO: ") Then
                        itemNew.t_productProperty = removeNotesNoFromInvoice(itemNew.t_productProperty)
                    End If
                Catch ex As Exception
                End Try
                itemsList.Add(itemNew)
            Next

            'Here add the TIP as a product in the BIG receipt
            Dim tips As Double = fuelOrderDAO.getTips(orderID)
            ' A tip is printed as one more line with id equal to the item count and no tax. It is
            ' also added to the order total held in memory, so both the printed total and the
            ' docket-offer check below include it.
            If tips > 0 Then
                Dim theTip As New DTO.Product.cartDTO
                theTip.t_productIDProperty = theOrderItemsWithoutNotes.Count
                theTip.t_productProperty = "(TIPS)"
                theTip.t_qtyProperty = 1
                theTip.t_sellingPriceProperty = tips
                theTip.t_taxProperty = 0
                orderDTO.t_orderTotalProperty += tips
                itemsList.Add(theTip)
            End If

            Dim totalDiscount As Double = orderDTO.t_discountProperty
            Dim orderTotal As Double = orderDTO.t_orderTotalProperty
            newReceipt.T_businessNameProperty = Constants.invoiceDTO.t_businessNameProperty
            newReceipt.T_addressProperty = Constants.invoiceDTO.t_addressProperty
            newReceipt.T_phoneProperty = Constants.invoiceDTO.t_phoneProperty
            newReceipt.T_abnProperty = Constants.invoiceDTO.t_abnProperty
            newReceipt.ServerByProperty = "Served by: " & orderDTO.t_staffStringProperty & ", Inv #" & orderID
            newReceipt.LineGapProperty = "======================================="
            Dim printThis As String = ""
            Dim productName As String = ""
            Dim productCost As String = ""
            Dim extraNotes As String = ""

            ' Each cart line becomes "qty x name" and is split into rows at line feeds. Rows of up
            ' to 36 characters are printed whole; longer rows are cut into 31-character pieces.
            ' printThis collects the names and extraNotes the matching prices, so the two columns
            ' line up row by row.
            For c As Integer = 0 To itemsList.Count - 1
                Dim itemWorking As String = ""

                itemWorking = itemsList(c).t_qtyProperty & "x " & itemsList(c).t_productProperty

                Const wordLengthLimit As Integer = 36
                Dim theFinalItems As New List(Of String)()
                Dim thisWord As String = ""
                ' Splits the line at each line feed. Empty pieces between consecutive line feeds
                ' are skipped, and the last piece is added when the final character is reached.
                For z As Integer = 0 To itemWorking.Length - 1
                    If itemWorking.Substring(z, 1) = vbLf Then
                        If thisWord <> "" Then
                            theFinalItems.Add(thisWord.Substring(0, thisWord.Length))
                        End If
                        thisWord = ""
                    Else
                        thisWord += itemWorking.Substring(z, 1)
                    End If
                    If z = itemWorking.Length - 1 Then
                        theFinalItems.Add(thisWord)
                        Exit For
                    End If
                Next

                Dim theFinalItemsMain As New List(Of String)()
                Dim item As String = ""

                ' Runs the same line-feed split again over the pieces from the first pass.
                For y1 As Integer = 0 To theFinalItems.Count - 1
                    thisWord = ""
                    item = theFinalItems(y1).ToString

                    For z1 As Integer = 0 To item.Count - 1
                        If item.Substring(z1, 1) = vbLf Then
                            If thisWord <> "" Then
                                theFinalItemsMain.Add(thisWord.Substring(0, thisWord.Count - 1))
                            End If
                            thisWord = ""
                        Else
                            thisWord += item.Substring(z1, 1)
                        End If
                        If z1 = item.Length - 1 Then
                            theFinalItemsMain.Add(thisWord)
                            Exit For
                        End If
                    Next
                Next

                For y2 As Integer = 0 To theFinalItemsMain.Count - 1
                    itemWorking = theFinalItemsMain(y2).ToString.Trim
                    If itemWorking.Length <= wordLengthLimit Then
                        If y2 = 0 Then
                            productName = Trim(itemWorking)
                            ' The price including tax is rounded to whole cents and then down to a
                            ' multiple of 5 cents. Example: 3.27 with 0% tax gives 327, then 327 \
                            ' 5 = 65, and 65 / 20 = 3.25; 10.00 with 10% tax gives 1100, then 220,
                            ' then 11.00.
                            productCost = String.Format("{0:C}", (CLng(itemsList(c).t_sellingPriceProperty * (1 + itemsList(c).t_taxProperty / 100) * 100) \ 5) / 20)
                        Else
                            ' Rows after the first are indented by five spaces and get a blank
                            ' price, so only the first row of an item shows its cost.
                            productName = "     " & Trim(itemWorking)
                            productCost = " "
                        End If
                    Else
                        ' Wrapping loop for rows longer than 36 characters: the first pass takes
                        ' 31 characters, and each later pass appends a two-space-indented
                        ' continuation. When under 31 characters remain, the loop ends. Example: a
                        ' 40-character row prints 31 characters, then "  " plus the last 9.
                        Dim lineBroken As Integer = 0
                        Dim g As Integer = 0
                        While lineBroken <> 1
                            If g = 0 Then
                                If y2 = 0 Then
                                    productName = Trim(itemWorking).Substring(0, 31)
                                    itemWorking = itemWorking.Substring(31, itemWorking.Length - 31)
                                    productCost = String.Format("{0:C}", (CLng(itemsList(c).t_sellingPriceProperty * (1 + itemsList(c).t_taxProperty / 100) * 100) \ 5) / 20)
                                Else
                                    productName = "  " & Trim(itemWorking).Substring(0, 31)
                                    itemWorking = itemWorking.Substring(31, itemWorking.Length - 31)
                                    productCost = " "
                                End If
                                g = 1
                            Else
                                Dim lastLine As String = ""

                                If itemWorking.Trim.Length < 31 Then
                                    lastLine = Trim(itemWorking)
                                    productName += "\r\n  " & Trim(lastLine).Substring(0, itemWorking.Trim.Length)
                                    ' A line break is added to the price column for every
                                    ' continuation row, so the next item's price stays level with
                                    ' its name.
                                    productCost += "\r\n"
                                    lineBroken = 1
                                Else
                                    productCost += "\r\n"
                                    lastLine = Trim(itemWorking)
                                    productName += "\r\n  " & Trim(lastLine).Substring(0, 31)
                                    itemWorking = lastLine.Substring(31, lastLine.Length - 31)
                                End If
                            End If
                        End While
                    End If
                    ' The line breaks stored in these receipt texts are the literal characters
                    ' backslash-r-backslash-n, since VB strings have no escapes. The docket text
                    ' below is converted to the same form.
                    printThis += productName & "\r\n"
                    extraNotes += productCost & "\r\n"
                Next y2
            Next

            newReceipt.TheLineProperty = printThis
            newReceipt.TheLinePriceProperty = extraNotes
            newReceipt.LineGap1Property = "========================"
            newReceipt.T_totalProperty = "TOTAL (inc GST): " & String.Format("{0:C}", orderTotal)

            If printTip = 1 Then
                newReceipt.T_totalProperty += vbCrLf & "TIPS:              _ _ _ _ _ _ _"
                newReceipt.LineGap2Property = vbCrLf & "========================"
            Else
                newReceipt.LineGap2Property = "========================"
            End If

            Dim printTotalPaid As String = ""
            ' A remaining-account value passed in takes priority. Otherwise paid and change lines
            ' are shown only when change is due and the order was not sold to the account
            ' customer.
            If payAccountRemaining <> "" Then
                printTotalPaid = "Total Paid: " & String.Format("{0:C}", orderDTO.t_givenProperty) & vbCrLf & "Change Due: " & payAccountRemaining
            ElseIf orderDTO.t_changeProperty > 0 And orderDTO.t_soldTo1Property <> "(Account Customer)" Then
                printTotalPaid = "Total Paid: " & String.Format("{0:C}", orderDTO.t_givenProperty) & vbCrLf & "Change Due: " & String.Format("{0:C}", orderDTO.t_changeProperty)
            Else
                printTotalPaid = ""
            End If

            Try
                Dim theOrderIDs As New List(Of Integer)
                theOrderIDs.Add(orderID)
                If printTotalPaid <> "" Then
                    payMethod = payMethod & vbCrLf & printTotalPaid
                End If
                payMethod = payMethod & vbCrLf & vbCrLf

                Try
                    ' When the business name contains this particular word, a food and beverage
                    ' split of the order total is added. The two summary calls differ only in
                    ' their middle flag (1 and 0).
                    If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("DORNERIA") Then
                        payMethod = payMethod & vbCrLf & vbCrLf & "Food: " & String.Format("{0:C}", fuelOrderDAO.getOrderTotalSummary(theOrderIDs, 1, 0)) & ", Beverages: " & String.Format("{0:C}", fuelOrderDAO.getOrderTotalSummary(theOrderIDs, 0, 0))
                    End If
                Catch ex As Exception

                End Try

                Try
                    If orderDTO.t_discountProperty > 0 Then
                        payMethod = payMethod & vbCrLf & "Discount: " & String.Format("{0:C}", orderDTO.t_discountProperty)
                    End If
                Catch ex As Exception

                End Try
            Catch ex As Exception

            End Try

            newReceipt.T_paymentProperty = payMethod
            newReceipt.T_dateProperty = "Date: " & Format(orderDTO.t_dateProperty, "dddd, dd MMM yyyy") & " at " & orderDTO.t_dateProperty.ToString("HH:mm") & ""

            newReceipt.T_gstProperty = "GST: " & String.Format("{0:C}", orderDTO.t_gstProperty)
            ' Any non-zero discount prints an adjustment line. If the DAO returns a discount note
            ' for the order, that note is printed in its place.
            If orderDTO.t_discountProperty <> 0 Then

                Dim etcBTCNo As String = String.Empty
                etcBTCNo = fuelOrderDAO.returnDiscountNote(orderID)

                If etcBTCNo <> "" Then
                    newReceipt.T_adjustmentProperty = "(ETC#: " & etcBTCNo & ")"
                Else
                    newReceipt.T_adjustmentProperty = "Adjustment: " & String.Format("{0:C}", orderDTO.t_discountProperty)
                End If
            Else
                newReceipt.T_adjustmentProperty = ""
            End If

            If Trim(orderDTO.t_orderNotesProperty) = "" Then
                newReceipt.T_notesProperty = ""
            Else
                Try
                    ' When the order-or-takeaway setting is 0, the word "TAKEAWAY" in the notes is
                    ' printed as "ORDER NO". If the settings cannot be read, the notes are printed
                    ' as stored.
                    If Constants.otherSettings.t_orderOrTakeawayProperty = 0 Then
                        newReceipt.T_notesProperty = orderDTO.t_orderNotesProperty.Replace("TAKEAWAY", "ORDER NO")
                    Else
                        newReceipt.T_notesProperty = orderDTO.t_orderNotesProperty
                    End If
                Catch ex As Exception
                    newReceipt.T_notesProperty = orderDTO.t_orderNotesProperty
                End Try

            End If

            ' Delivery orders have their notes replaced by the fixed "DELIVERY ORDER" text.
            ' Delivery address lines are then appended after a spacer, whichever notes were set.
            If fuelOrderDAO.checkIfOrderTAorDelivery(orderID) > 0 Then
                newReceipt.T_notesProperty = "DELIVERY ORDER"
            End If

            If Trim(orderDTO.t_deliveredTo1Property) <> "" Then
                newReceipt.T_notesProperty += vbCrLf & vbCrLf & " "
                newReceipt.T_notesProperty += vbCrLf & orderDTO.t_deliveredTo1Property
                newReceipt.T_notesProperty += vbCrLf & orderDTO.t_deliveredTo2Property
                newReceipt.T_notesProperty += vbCrLf & orderDTO.t_deliveredTo3Property & vbCrLf
            End If

            Dim theDocket As New DTO.SimplyTouchForTakeaway.docketOffersDTO
            Dim simplyTouchTADAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            newReceipt.t_lineVisibleProperty = 0
            newReceipt.t_docketInformationProperty = ""
            Try
                theDocket = simplyTouchTADAO.getDocketInformation
                ' The docket offer is printed only when it is enabled and the order total, tips
                ' included, is strictly greater than its threshold.
                If theDocket.isEnabledProperty = 1 Then
                    If orderTotal > theDocket.t_valueProperty Then
                        newReceipt.t_lineVisibleProperty = 1
                        Dim theFullText As String = theDocket.t_messageProperty

                        ' The expiry code selects how many days after the order date the offer
                        ' lasts: 1, 7, 14, 21, 28, 30, 60, 178 or 365 days for codes 1 to 9. Any
                        ' other positive code adds the blank lines but no date.
                        If theDocket.t_expiryProperty > 0 Then
                            theFullText &= vbCrLf & vbCrLf
                            Dim theOrderDate As DateTime = orderDTO.t_dateProperty
                            If theDocket.t_expiryProperty = 1 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(1), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 2 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(7), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 3 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(14), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 4 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(21), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 5 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(28), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 6 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(30), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 7 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(60), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 8 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(178), DateFormat.LongDate)
                            ElseIf theDocket.t_expiryProperty = 9 Then
                                theFullText &= "Expires on: " & FormatDateTime(theOrderDate.AddDays(365), DateFormat.LongDate)
                            End If
                        End If
                        newReceipt.t_docketInformationProperty = theFullText.Replace(vbCrLf, "\r\n")
                    End If
                End If
            Catch ex As Exception
            End Try
            ' The receipt is added only after every step above succeeds. An error anywhere in the
            ' outer Try leaves the returned list empty.
            printDTO.Add(newReceipt)

        Catch ex As Exception
            simplyTouchDAO.insertError("F1 " & ex.Message)
        End Try
        Return printDTO
    End Function

#End Region

End Class
End Namespace
