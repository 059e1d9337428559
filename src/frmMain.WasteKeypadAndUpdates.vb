Imports System.IO
Imports Tyro.Integ
Imports System.Xml.Linq
Imports System.ServiceModel
Imports System.Management
Imports System.Diagnostics.Process

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the scanner state shared by the keypad handlers. When it equals 1, every handler below
    ''' skips its own action and calls enterKeyPressed. The comparison is late-bound because the
    ''' field is declared As Object.
    ''' </summary>
    Dim barcodeFlag As Object
    'eftpos stuff
    'eftpos stuff end
    Private txt As TextBox
    ''' <summary>
    ''' Books the current cart as an order with notes "WASTE". It adds an "Account" payment for
    ''' orderTotal, writes the order, its items, its payments and the stock changes, opens the
    ''' drawer and optionally prints a receipt, and then resets with startNewOrder. Any exception
    ''' skips the rest, shows frmError, logs the message with the prefix "XXY:: " and re-enables the
    ''' form.
    ''' </summary>
    Public Sub doWaste()
        Dim doTestMode As Integer
        doTestMode = 1
        Dim productDAO As DAO.Cache.cacheDAOImpl
        Try
            ' With an empty cart nothing is written: no payment is queued and no order row is
            ' created.
            If cartDTO.Count = 0 Then
                lblInformation.Text = "Please make sure that you have added at least" & vbCrLf & " 1 item to your Cart"
                doLoadInformation()
                Exit Sub
            End If

            'add eftpos payment
            Dim eftpos As New DTO.SimplyTouchTill.eftposDTO
            ' The payment is appended to the shared eftposDTO list, so any entries already in that
            ' list are summed and written as payments further down too. Its amount is orderTotal
            ' before the discount adjustment below.
            eftpos.paymentTotalProperty = orderTotal
            eftpos.paymentTypeProperty = "Account"
            eftpos.isProcessedProperty = 1
            eftposDTO.Add(eftpos)


            'display 
            Dim orderDTO As New DTO.Order.orderDTO
            Dim displayOrderItemsDTOList, orderItemsDTOList As List(Of DTO.Order.orderItemsDTO)

            displayOrderItemsDTOList = New List(Of DTO.Order.orderItemsDTO)
            orderDTO.t_customerProperty = customerName
            orderDTO.t_customerIDProperty = customerID
            orderDTO.t_dateProperty = Now
            ' The discount is stored negated. For example, orderDiscountExtra 5 becomes -5, so
            ' adding it below lowers the total.
            orderDTO.t_discountProperty = orderDiscountExtra * -1
            orderDTO.t_gstProperty = orderGST
            ' For a Double, comparing with Nothing means comparing with 0, so only a nonzero
            ' discount changes orderTotal. For example, total 20 and discount -5 give 15.00.
            If orderDTO.t_discountProperty <> Nothing Then

                'display total
                orderTotal = Math.Round(orderTotal + orderDTO.t_discountProperty, 2)

            End If
            orderDTO.t_orderTotalProperty = orderTotal
            orderDTO.t_staffProperty = theStaffID
            orderDTO.t_staffStringProperty = theStaffName
            orderDTO.t_driverProperty = theDriver
            Dim total As Double = 0
            ' Lists every queued payment as "Type: amount" in lblAlreadyPaid, comma-separated
            ' after the first, and sums the amounts into total. That sum becomes t_given, with
            ' change fixed at 0.
            For y As Integer = 0 To eftposDTO.Count - 1
                If y = 0 Then
                    lblAlreadyPaid.Text = eftposDTO(y).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(y).paymentTotalProperty)
                Else
                    lblAlreadyPaid.Text += ", " & eftposDTO(y).paymentTypeProperty & ": " & String.Format("{0:C}", eftposDTO(y).paymentTotalProperty)
                End If
                total = total + eftposDTO(y).paymentTotalProperty
            Next
            orderDTO.t_givenProperty = total
            orderDTO.t_changeProperty = 0
            If customerID = 1000 Or customerID = 1001 Then
                orderDTO.t_soldTo1Property = customerName
            Else
                orderDTO.t_soldTo1Property = customerActualName
            End If
            orderDTO.t_soldTo1Property = customerName
            orderDTO.t_soldTo2Property = postalAdd2
            orderDTO.t_soldTo3Property = postalAdd3
            orderDTO.t_deliveredTo1Property = deliveryAdd1
            orderDTO.t_deliveredTo2Property = deliveryAdd2
            orderDTO.t_deliveredTo3Property = deliveryAdd3
            orderDTO.NumberOfPeopleProperty = numberOfPeople

            Dim orderDAO As New DAO.Order.orderDAOImpl
            Dim paymentDTO As New DTO.Order.paymentDTO
            Dim i, orderID As Integer
            i = 1
            orderID = 0
            getNextTakeawayID(0)
            ' The "WASTE" notes and t_show 0 are the two values on the order row that set this
            ' order apart from the normal sale path.
            orderDTO.t_orderNotesProperty = "WASTE"
            orderDTO.t_showProperty = 0
            ' createOrder returns the new order ID. Every item and payment row below carries it,
            ' and it is also kept as lastProcessedOrderID along with the adjusted total.
            orderID = orderDAO.createOrder(orderDTO)
            lastProcessedOrderID = orderID
            lastProcessedOrderTotal = orderTotal
            Dim productDT0 As New DAO.Product.ProductDAOImpl
            productDAO = New DAO.Cache.cacheDAOImpl

            orderItemsDTOList = New List(Of DTO.Order.orderItemsDTO)
            ' Builds two lists from each cart line. The display list skips the marker lines and
            ' has no P1–P20 values. The full list keeps every line, markers included, together
            ' with P1–P20. Both lists go to createOrderItems in a single call.
            For c As Integer = 0 To cartDTO.Count - 1
                Dim displayOrderItemsDTO2 As New DTO.Order.orderItemsDTO
                ' A line counts as a marker only when its product text exactly equals one of these
                ' literal strings. Any other text, including a near match, is treated as a
                ' product.
                If Not (cartDTO(c).t_productProperty = "***************" Or cartDTO(c).t_productProperty = "****** ENTREE ******" Or cartDTO(c).t_productProperty = "******* MAIN *******" Or cartDTO(c).t_productProperty = "****** DESSERTS ******" Or cartDTO(c).t_productProperty = "********* SHARE ********" Or cartDTO(c).t_productProperty = "********* TA ********" Or cartDTO(c).t_productProperty = "******* CONTINUE ******" Or cartDTO(c).t_productProperty = "******* SIDES *******" Or cartDTO(c).t_productProperty = "******* MTF *******" Or cartDTO(c).t_productProperty = "******* HOLD *******" Or cartDTO(c).t_productProperty = "******* TBC *******" Or cartDTO(c).t_productProperty = "**** TBC Coffees ***" Or cartDTO(c).t_productProperty = "**** No Entrees ****" Or cartDTO(c).t_productProperty = "**** Hold Beverages ****" Or cartDTO(c).t_productProperty = "****** Hold Kitchen ******" Or cartDTO(c).t_productProperty = "*** Ignore Beverages ***" Or cartDTO(c).t_productProperty = "**** Ignore Kitchen ****" Or cartDTO(c).t_productProperty = "****** Hurry Please ******") Then
                    displayOrderItemsDTO2.t_orderIDProperty = orderID
                    displayOrderItemsDTO2.t_productIDProperty = CInt(cartDTO(c).t_productIDProperty)
                    displayOrderItemsDTO2.t_dscaProperty = cartDTO(c).t_productProperty
                    ' A description containing the promotion text records an amount of 0 whatever
                    ' the selling price.
                    If displayOrderItemsDTO2.t_dscaProperty.Contains("(Promotion: 1 Free!)") Then
                        displayOrderItemsDTO2.t_amtaProperty = 0
                    Else
                        ' The amount is the line total without tax, worked out as price / (1 +
                        ' tax/100) × qty. For example, price 11 with tax 10 gives 10 each, and qty
                        ' 3 gives 30.
                        displayOrderItemsDTO2.t_amtaProperty = (cartDTO(c).t_sellingPriceProperty / (1 + (CDbl(cartDTO(c).t_taxProperty) / 100))) * cartDTO(c).t_qtyProperty
                    End If
                    ' The cost comes from the cache DAO, keyed by the cart line's product ID.
                    displayOrderItemsDTO2.t_coprProperty = productDAO.getProductCostCache(CInt(cartDTO(c).t_productIDProperty))
                    displayOrderItemsDTO2.t_qanaProperty = cartDTO(c).t_qtyProperty
                    displayOrderItemsDTO2.t_taxProperty = CDbl(cartDTO(c).t_taxProperty)
                    displayOrderItemsDTOList.Add(displayOrderItemsDTO2)
                End If


                ' Built for every cart line, marker lines too, so this list always has exactly
                ' cartDTO.Count entries.
                Dim takeOrderItemDTO As New DTO.Order.orderItemsDTO
                takeOrderItemDTO.t_orderIDProperty = orderID
                takeOrderItemDTO.t_productIDProperty = CInt(cartDTO(c).t_productIDProperty)
                takeOrderItemDTO.t_dscaProperty = cartDTO(c).t_productProperty
                If takeOrderItemDTO.t_dscaProperty.Contains("(Promotion: 1 Free!)") Then
                    takeOrderItemDTO.t_amtaProperty = 0
                Else
                    takeOrderItemDTO.t_amtaProperty = (cartDTO(c).t_sellingPriceProperty / (1 + (CDbl(cartDTO(c).t_taxProperty) / 100))) * cartDTO(c).t_qtyProperty
                End If
                takeOrderItemDTO.t_coprProperty = productDAO.getProductCostCache(CInt(cartDTO(c).t_productIDProperty))
                takeOrderItemDTO.t_qanaProperty = cartDTO(c).t_qtyProperty
                takeOrderItemDTO.t_taxProperty = CDbl(cartDTO(c).t_taxProperty)
                takeOrderItemDTO.P1_Property = cartDTO(c).P1_Property
                takeOrderItemDTO.P2_Property = cartDTO(c).P2_Property
                takeOrderItemDTO.P3_Property = cartDTO(c).P3_Property
                takeOrderItemDTO.P4_Property = cartDTO(c).P4_Property
                takeOrderItemDTO.P5_Property = cartDTO(c).P5_Property
                takeOrderItemDTO.P6_Property = cartDTO(c).P6_Property
                takeOrderItemDTO.P7_Property = cartDTO(c).P7_Property
                takeOrderItemDTO.P8_Property = cartDTO(c).P8_Property
                takeOrderItemDTO.P9_Property = cartDTO(c).P9_Property
                takeOrderItemDTO.P10_Property = cartDTO(c).P10_Property
                takeOrderItemDTO.P11_Property = cartDTO(c).P11_Property
                takeOrderItemDTO.P12_Property = cartDTO(c).P12_Property
                takeOrderItemDTO.P13_Property = cartDTO(c).P13_Property
                takeOrderItemDTO.P14_Property = cartDTO(c).P14_Property
                takeOrderItemDTO.P15_Property = cartDTO(c).P15_Property
                takeOrderItemDTO.P16_Property = cartDTO(c).P16_Property
                takeOrderItemDTO.P17_Property = cartDTO(c).P17_Property
                takeOrderItemDTO.P18_Property = cartDTO(c).P18_Property
                takeOrderItemDTO.P19_Property = cartDTO(c).P19_Property
                takeOrderItemDTO.P20_Property = cartDTO(c).P20_Property
                orderItemsDTOList.Add(takeOrderItemDTO)
            Next
            ' The result is overwritten by the payment and stock calls below and is not checked.
            Dim result As Integer = orderDAO.createOrderItems(displayOrderItemsDTOList, orderItemsDTOList)


            Dim totalToCheck2 As Double = 0

            ' Keeps a running sum of the payments. Once it passes orderTotal - discount, the
            ' current payment is cut by the excess. For example, with a cap of 20 and payments of
            ' 12 and 10, the running sum reaches 22 and the second payment is written as 8. A
            ' single paymentDTO object is reused, with its fields overwritten before each
            ' addPayment.
            For x As Integer = 0 To eftposDTO.Count - 1

                totalToCheck2 = totalToCheck2 + eftposDTO(x).paymentTotalProperty
                If totalToCheck2 > orderTotal - orderDTO.t_discountProperty Then
                    eftposDTO(x).paymentTotalProperty = eftposDTO(x).paymentTotalProperty - (totalToCheck2 - (orderTotal - orderDTO.t_discountProperty))
                End If
                paymentDTO.t_orderIDProperty = orderID
                paymentDTO.t_datePaidProperty = Now
                paymentDTO.t_paymentMethodProperty = eftposDTO(x).paymentTypeProperty
                paymentDTO.paidProperty = eftposDTO(x).paymentTotalProperty
                result = orderDAO.addPayment(paymentDTO, "")
            Next

            ' Collects one SQL update per eligible line into a single string joined by ";", and
            ' sends it in one call. Lines with t_ignoreStock not 0, and marker lines, are skipped.
            ' A negative qty adds stock back: qty -2 gives "t_stock+2", while qty 3 gives
            ' "t_stock-3".
            Dim bulkUpdateStockOnStartup As String = ""
            For z As Integer = 0 To cartDTO.Count - 1
                'update to sql
                If cartDTO(z).t_ignoreStockProperty = 0 Then
                    If Not (cartDTO(z).t_productProperty = "***************" Or cartDTO(z).t_productProperty = "****** ENTREE ******" Or cartDTO(z).t_productProperty = "******* MAIN *******" Or cartDTO(z).t_productProperty = "****** DESSERTS ******" Or cartDTO(z).t_productProperty = "********* SHARE ********" Or cartDTO(z).t_productProperty = "********* TA ********" Or cartDTO(z).t_productProperty = "******* CONTINUE ******" Or cartDTO(z).t_productProperty = "******* SIDES *******" Or cartDTO(z).t_productProperty = "******* MTF *******" Or cartDTO(z).t_productProperty = "******* HOLD *******" Or cartDTO(z).t_productProperty = "******* TBC *******" Or cartDTO(z).t_productProperty = "**** TBC Coffees ***" Or cartDTO(z).t_productProperty = "**** No Entrees ****" Or cartDTO(z).t_productProperty = "**** Hold Beverages ****" Or cartDTO(z).t_productProperty = "****** Hold Kitchen ******" Or cartDTO(z).t_productProperty = "*** Ignore Beverages ***" Or cartDTO(z).t_productProperty = "**** Ignore Kitchen ****" Or cartDTO(z).t_productProperty = "****** Hurry Please ******") Then

                        If cartDTO(z).t_qtyProperty < 0 Then
                            bulkUpdateStockOnStartup = bulkUpdateStockOnStartup & "update products set t_stock = t_stock+" & cartDTO(z).t_qtyProperty * -1 & " where t_productID = " & CInt(cartDTO(z).t_productIDProperty) & ";"
                        Else
                            bulkUpdateStockOnStartup = bulkUpdateStockOnStartup & "update products set t_stock = t_stock-" & cartDTO(z).t_qtyProperty & " where t_productID = " & CInt(cartDTO(z).t_productIDProperty) & ";"
                        End If
                    End If
                End If
            Next

            ' When no line qualified, the string stays empty and updateBulkStock is not called.
            If bulkUpdateStockOnStartup <> "" Then
                result = orderDAO.updateBulkStock(bulkUpdateStockOnStartup)
            End If

            ' Publishes the new order ID and the given amount in shared fields before the receipt
            ' is built from them.
            theNewOrderID = orderID
            givenProperty = orderDTO.t_givenProperty
            Dim printOrderSmallDTOList As New List(Of DTO.Printing.printOrderSmallDTO)
            ' The payment method for the receipt is read back from the database for the saved
            ' order, not taken from eftposDTO.
            Dim paymentMethod As String = orderDAO.getPaymentMethod(theNewOrderID, 1)
            printOrderSmallDTOList = Common.mainFunctions.printSmallReceipt(theNewOrderID, paymentMethod, "", 0)
            Common.doPrint.printReceipt_DTO = printOrderSmallDTOList
            ' The drawer opens in both branches. The receipt prints only when the alwaysPrint
            ' option is 1.
            If Common.Constants.optionsDTO.alwaysPrintProperty = 1 Then
                Common.mainFunctions.opendrawer()
                Common.doPrint.printReceipt()
            Else
                Common.mainFunctions.opendrawer()
            End If

            ' Reached only when every step above succeeded. After an exception the cart is left as
            ' it was.
            startNewOrder()

        Catch ex As Exception
            ' Error path: hideThenShow(0) brings up the error form, the message is logged, and the
            ' form is enabled again.
            frmError.lblError.Text = "A critical error has occurred while trying " & vbCrLf & "to waste your order!"
            hideThenShow(0)
            Dim daoImpl As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
            daoImpl.insertError("XXY:: " & ex.Message)
            Me.Enabled = True
        End Try
    End Sub

#Region "ON SCREEN KEYPAD EVENTS"

    ''' <summary>
    ''' DotEntered counts dot presses, and only the first one appends "." to theLabel. After "12"
    ''' and ".", theLabel is "12." and AmountEntered is "12."; a second dot adds nothing. A lone "."
    ''' does not update AmountEntered. makeDouble runs on every non-scanner press.
    ''' </summary>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Dot.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            DotEntered = DotEntered + 1
            If DotEntered = 1 Then
                theLabel = theLabel & "."
                If theLabel <> "." Then
                    AmountEntered = theLabel
                End If
            End If
            makeDouble()
        End If
    End Sub

    ''' <summary>
    ''' Each digit key appends its digit to theLabel, copies the whole string into AmountEntered and
    ''' calls makeDouble. Keys 1–9 below follow the same pattern.
    ''' </summary>
    Private Sub btn_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_0.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel = theLabel & "0"
            AmountEntered = (theLabel)
            makeDouble()
        End If

    End Sub

    ''' <summary>
    ''' Outside scanner mode this calls clearPay.
    ''' </summary>
    Private Sub btnClearLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLast.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            clearPay()
        End If


    End Sub

    ''' <summary>
    ''' Outside scanner mode this discards the current sale through startNewOrder.
    ''' </summary>
    Private Sub btnClearSale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSale.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            startNewOrder()
        End If
    End Sub

    Private Sub btn_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_1.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            theLabel = theLabel & "1"
            AmountEntered = (theLabel)

            makeDouble()
        End If
    End Sub

    Private Sub btn_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_2.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "2"
            AmountEntered = (theLabel)

            makeDouble()
        End If

    End Sub

    Private Sub btn_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_3.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "3"
            AmountEntered = (theLabel)

            makeDouble()
        End If

    End Sub

    Private Sub btn_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_4.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "4"
            AmountEntered = (theLabel)

            makeDouble()
        End If

    End Sub

    Private Sub btn_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_5.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "5"
            AmountEntered = (theLabel)

            makeDouble()
        End If


    End Sub

    Private Sub btn_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_6.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "6"
            AmountEntered = (theLabel)

            makeDouble()
        End If


    End Sub
    Private Sub btn_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_7.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "7"
            AmountEntered = (theLabel)

            makeDouble()
        End If

    End Sub

    Private Sub btn_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_8.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "8"
            AmountEntered = (theLabel)

            makeDouble()
        End If


    End Sub

    Private Sub btn_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_9.Click


        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            theLabel = theLabel & "9"
            AmountEntered = (theLabel)

            makeDouble()
        End If


    End Sub

#End Region


    ''' <summary>
    ''' Starts a software update. A fixed connection string blocks the option with a message.
    ''' Otherwise the cart is cleared and a new order started before frmUpdate opens, so the cart is
    ''' gone even if the user cancels there. Any exception is logged with the prefix "X3 ".
    ''' </summary>
    Public Sub checkForUpdates()
        If Common.Constants.dbConnectionString = "Data Source=203.0.113.10\SQLExpress,8888;Initial Catalog=simplypo_demo;Persist Security Info=True;User ID=demo_user;Password=<password>" Then
            frmInformation.lblInformation.Text = "This option is not available to ""trial"" users."
            hideThenShow(1)
            Exit Sub
        End If
        Dim daoImpyl As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Try


            'empty cart
            cartDTO.Clear()
            startNewOrder()

            'show update screen
            frmUpdate.ShowDialog()
            ' Only returnClick 1 goes on. checkNewerFile(1) returning False means the versions
            ' match: a product-specific "up to date" message is shown and nothing is copied.
            If frmUpdate.returnClick = 1 Then
                If Not checkNewerFile(1) Then
                    If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                        frmInformation.lblInformation.Text = "Elrodex POS is up to date!"
                    Else
                        frmInformation.lblInformation.Text = "Elrodex POS Back Office is up to date!"
                    End If

                    frmInformation.ShowDialog()
                    Exit Sub
                End If
                ' The drive letter is the text before ":" in the system folder path. For example,
                ' "C:\Windows\System32" gives "C". The UpdateTemp folder is placed on that drive.
                Dim workingDir As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
                Dim drivePath As String = Split(workingDir, ":")(0)
                ' Copies the updater executable for the current softwareName from the working
                ' directory into UpdateTemp, overwriting any older copy, and starts it elevated.
                ' After the launch, End stops this application at once.
                If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                    File.Copy("updateJalraTix.exe", drivePath & ":\JalraTix\UpdateTemp\updateJalraTix.exe", True)

                    runProcessWithElevatedPriv(drivePath & ":\JalraTix\UpdateTemp\updateJalraTix.exe", "")
                Else
                    File.Copy("updateJalraTixBack.exe", drivePath & ":\JalraTix\UpdateTemp\updateJalraTixBack.exe", True)

                    runProcessWithElevatedPriv(drivePath & ":\JalraTix\UpdateTemp\updateJalraTixBack.exe", "")
                End If
                End
            End If
        Catch ex As Exception
            'close down condition:
            daoImpyl.insertError("X3 " & ex.Message)

        End Try


    End Sub
    ''' <summary>
    ''' Returns False only when the installed version text exactly equals the downloaded one. Any
    ''' difference returns True, and so does any exception in the outer block, which is shown only
    ''' when doDisplayError is 1. For example, installed "1.121" and downloaded "1.122" give True.
    ''' </summary>
    Public Function checkNewerFile(ByVal doDisplayError As Integer) As Boolean
        Try


            Dim workingDir As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
            Dim drivePath As String = Split(workingDir, ":")(0)

            ' UpdateTemp must exist before the download and the reads below, which all use that
            ' folder.
            If Not Directory.Exists(drivePath & ":\JalraTix\UpdateTemp") Then
                ' "/" so that the folder is the one the file calls below reach under Mono too.
                Directory.CreateDirectory((drivePath & ":\JalraTix\UpdateTemp").Replace("\", "/"))
            End If
            'get version from ftp
            Dim msgVar As String = ""
            ' Download errors are swallowed. The read of the downloaded file further down then
            ' finds a copy left from an earlier run, or throws and so returns True.
            Try
                If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                    FTPDownLoad(drivePath & ":\JalraTix\UpdateTemp\versionHospitality.txt", "versionHospitality.txt", msgVar, "update_user", "<password>", System.Configuration.ConfigurationManager.AppSettings("updateServer"))
                Else
                    FTPDownLoad(drivePath & ":\JalraTix\UpdateTemp\versionHospitalityBack.txt", "versionHospitalityBack.txt", msgVar, "update_user", "<password>", System.Configuration.ConfigurationManager.AppSettings("updateServer"))
                End If

            Catch ex As Exception

            End Try

            'get version on comp
            Dim versionStr As String = ""
            Dim versionComp As String = ""
            Try
                If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                    ' Looks for the installed version file under Program Files first, then under
                    ' Program Files (x86). If both reads fail, "1.121" is used and the user is
                    ' warned.
                    versionStr = File.ReadAllText(drivePath & ":\Program Files\Elrodex POS Systems\Elrodex POS\.includes\versionHospitality.txt")
                Else
                    versionStr = File.ReadAllText(drivePath & ":\Program Files\Elrodex POS Systems\Elrodex POS Back Office\.includes\versionHospitalityBack.txt")
                End If

            Catch ex As Exception
                Try
                    If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                        versionStr = File.ReadAllText(drivePath & ":\Program Files (x86)\Elrodex POS Systems\Elrodex POS\.includes\versionHospitality.txt")
                    Else
                        versionStr = File.ReadAllText(drivePath & ":\Program Files (x86)\Elrodex POS Systems\Elrodex POS Back Office\.includes\versionHospitalityBack.txt")
                    End If

                Catch ex2 As Exception
                    versionStr = "1.121"
                    MsgBox("The version directory doesnt exist? We will try and update the software anyway.")
                End Try

            End Try

            If Common.Constants.softwareName = "ELRODEX POS Front Office" Then
                versionComp = File.ReadAllText(drivePath & ":\JalraTix\UpdateTemp\versionHospitality.txt")
            Else
                versionComp = File.ReadAllText(drivePath & ":\JalraTix\UpdateTemp\versionHospitalityBack.txt")
            End If

            ' A plain string comparison. A trailing newline or space in either file makes them
            ' differ, which counts as an update.
            If versionStr = versionComp Then
                Return False
            End If
        Catch ex As Exception
            If doDisplayError = 1 Then
                MsgBox(ex.Message)
            End If


        End Try
        Return True
    End Function
    ''' <summary>
    ''' Lists the running processes through the WMI Win32_process class and compares each Caption,
    ''' trimmed, with name, ignoring case. It returns True at the first match. If the query throws,
    ''' the function ends without a Return and gives the default False.
    ''' </summary>
    Public Function checkProcessIsActive(ByVal name As String) As Boolean

        Try
            Dim [myClass] As New System.Management.ManagementClass("Win32_process")
            Dim mObject As System.Management.ManagementObject
            For Each mObject In [myClass].GetInstances()
                Dim processName As String = mObject.GetPropertyValue("Caption").ToString().Trim()
                If processName.ToUpper = name.ToUpper Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception

        End Try


    End Function

    ''' <summary>
    ''' The "runas" verb asks Windows to elevate, and it needs UseShellExecute True. The call does
    ''' not wait for the process and always returns "". If the user declines the elevation prompt,
    ''' Process.Start throws, and the caller's catch handles it.
    ''' </summary>
    Public Function runProcessWithElevatedPriv(ByVal programName As String, ByVal parameters As String) As String
        Dim pSI As New ProcessStartInfo()
        pSI.UseShellExecute = True
        pSI.CreateNoWindow = True

        pSI.WorkingDirectory = System.Environment.CurrentDirectory
        pSI.FileName = programName
        pSI.Arguments = parameters
        pSI.Verb = "runas"
        Dim proc As Process
        proc = System.Diagnostics.Process.Start(pSI)

        Return ""
    End Function

End Class
