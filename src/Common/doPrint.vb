' Prints order dockets through Crystal Reports: a customer receipt built from the shared
' printReceipt_DTO list, and kitchen tickets routed to one of eight printer slots numbered 0 to 7.
' Callers fill printReceipt_DTO first. printReceipt renders it at once. printReceipt_Kitchen binds
' it to a slot's list and prints that slot, and each WorkerDoWork handler prints the same way but
' with the signature a BackgroundWorker DoWork event needs. The kitchen path takes the printer
' name, font size and layout from shared settings objects, and two further functions print a
' product list and an order list while discarding any error.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.Sql
Imports Microsoft.SqlServer
Imports JALRATIX.BLL.Tables
Imports JALRATIX.BLL.Transaction
Imports JALRATIX.DTO.Users
Imports JALRATIX.DTO.System
Imports JALRATIX.DTO.Tables
Imports JALRATIX.DTO.Transaction
Imports JALRATIX.Common.Constants
Imports JALRATIX.Common.Functions
Imports JALRATIX.DTO.Menu
Imports JALRATIX.BLL.Product
Imports JALRATIX.BLL.Users
Imports JALRATIX.BLL.System
Imports JALRATIX.DAO.users
Imports JALRATIX.DAO.System
Imports JALRATIX.DAO.sqlHelper
Imports JALRATIX.DAO.Tables
Imports JALRATIX.DAO.Menu
Imports JALRATIX.DAO.Transaction
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Product

Namespace Common
    ''' <summary>
    ''' Every member is Shared, so there is one set of lists and workers for the whole process, and
    ''' all callers and worker threads read and write the same fields.
    ''' </summary>
    Public Class doPrint
        ''' <summary>
        ''' One worker for the receipt and one for each printer slot 0 to 7, numbered to match the
        ''' WorkerDoWork handlers.
        ''' </summary>
        Public Shared _workerReceipt As System.ComponentModel.BackgroundWorker
        Public Shared _worker0 As System.ComponentModel.BackgroundWorker
        Public Shared _worker1 As System.ComponentModel.BackgroundWorker
        Public Shared _worker2 As System.ComponentModel.BackgroundWorker
        Public Shared _worker3 As System.ComponentModel.BackgroundWorker
        Public Shared _worker4 As System.ComponentModel.BackgroundWorker
        Public Shared _worker5 As System.ComponentModel.BackgroundWorker
        Public Shared _worker6 As System.ComponentModel.BackgroundWorker
        Public Shared _worker7 As System.ComponentModel.BackgroundWorker

        ''' <summary>
        ''' Input for every print. The whole list is bound as the report data source, but only item
        ''' 0 supplies the line, price and docket texts that become formulas.
        ''' </summary>
        Public Shared printReceipt_DTO As New List(Of printOrderSmallDTO)
        ''' <summary>
        ''' Used only to record kitchen printing failures.
        ''' </summary>
        Public Shared errorDAO As New simplyTouchDAOImpl
        Public Shared printKitchenReceiptToBeUsedReceipt As New List(Of printOrderSmallDTO)
        ''' <summary>
        ''' Per-slot lists read by trySuperFastPrintingMethod. Each holds whatever list
        ''' printReceipt_Kitchen last assigned for that slot number.
        ''' </summary>
        Public Shared printKitchenReceiptToBeUsed0 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed1 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed2 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed3 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed4 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed5 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed6 As New List(Of printOrderSmallDTO)
        Public Shared printKitchenReceiptToBeUsed7 As New List(Of printOrderSmallDTO)

        ''' <summary>
        ''' Prints the receipt on the caller's thread. Nothing is assigned to the function result,
        ''' so callers always get 0.
        ''' </summary>
        Public Shared Function printReceipt() As Integer
            Dim flag As Integer = 1
            flag = 0
            Call superFastReceiptPrint()
        End Function

        ''' <summary>
        ''' DoWork handler that prints printReceipt_DTO as it stands when the worker runs, so the
        ''' list must be filled before the worker starts.
        ''' </summary>
        Public Shared Sub WorkerDoWorkReceipt(ByVal sender As Object, _
            ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call superFastReceiptPrint()
        End Sub

        ''' <summary>
        ''' Binds printReceipt_DTO to the receipt report, turns item 0's multi-line texts into
        ''' string formulas, can collapse the docket line, and prints to the report's saved printer,
        ''' since no PrinterName is set here.
        ''' </summary>
        Public Shared Sub superFastReceiptPrint()
            Try
                ' The Using block disposes the report engine object even when printing throws.
                Using cr0 As New printOrderSmall

                    cr0.SetDataSource(printReceipt_DTO)

                    Dim linesText As TextObject
                    Dim Crd1prt As TextObject
                    Dim cr0dockerObject As FieldObject
                    linesText = cr0.ReportDefinition.ReportObjects("txt7")
                    ' A Crystal formula here must be a quoted string literal. In VB the "\r\n"
                    ' literal is the four characters backslash, r, backslash, n, not a CRLF, and
                    ' each such sequence becomes a chr(10) join, so A\r\nB turns into 'A' +
                    ' chr(10) + 'B'. FormulaFields(1) must stay the item-lines formula, because
                    ' reordering the report's formulas would put this text in the wrong place.
                    cr0.DataDefinition.FormulaFields(1).Text = "'" & printReceipt_DTO(0).TheLineProperty.Replace("\r\n", "' + chr(10) + '") & "'"
                    Crd1prt = cr0.ReportDefinition.ReportObjects("txt15")
                    ' FormulaFields(0) receives the price column, built with the same conversion,
                    ' so each price line sits beside its item line.
                    cr0.DataDefinition.FormulaFields(0).Text = "'" & printReceipt_DTO(0).TheLinePriceProperty.Replace("\r\n", "' + chr(10) + '") & "'"
                    cr0dockerObject = cr0.ReportDefinition.ReportObjects("t_dockerOffer")
                    ' Single quotes in the docket text are doubled first, so it's becomes 'it''s'
                    ' and the formula string is not closed early.
                    cr0.DataDefinition.FormulaFields(2).Text = "'" & printReceipt_DTO(0).t_docketInformationProperty.Replace("'", "''").Replace("\r\n", "' + chr(10) + '") & "'"
                    ' A t_lineVisibleProperty of 0 hides the separator line and the docket offer
                    ' field. Any other value leaves them as designed.
                    If printReceipt_DTO(0).t_lineVisibleProperty = 0 Then
                        Dim cr0Line As LineObject
                        cr0Line = cr0.ReportDefinition.ReportObjects("Line1")
                        ' Setting the line's right edge to 0 and the docket field's width to 0
                        ' collapses both, so nothing is drawn for them.
                        cr0Line.Right = 0
                        cr0dockerObject.Width = 0
                    End If

                    ' Prints one uncollated copy.
                    cr0.PrintToPrinter(1, False, 0, 0)
                End Using
            Catch ex As Exception
                ' Any failure ends here, including an empty printReceipt_DTO, because the (0)
                ' index then throws. The handler shows the install message in a modal dialog and,
                ' after it closes, opens the runtime download page in the browser.
                frmInformation.lblInformation.Text = "It seems that Crystal Report isn't installed properly (Error: " & ex.Message & "." & vbCrLf & vbCrLf & "Click OK to download/install Crystal Report from the" & vbCrLf & "ELRODEX POS website && fix this problem." & vbCrLf & vbCrLf & "(Exit ELRODEX POS, restart after installation is complete!)"
                frmInformation.ShowDialog()
                Common.mainFunctions.openWebPage("http://www.pos-vendor.example/pos/CRRuntime_32bit_13_0_1.msi")
            End Try
        End Sub

        ''' <summary>
        ''' Binds printReceipt_DTO to the chosen slot and prints that slot at once. The assignment
        ''' shares the list object rather than copying it, so later edits to its contents show in
        ''' the slot until printReceipt_DTO is replaced by a new list. IDs outside 0 to 7 leave
        ''' every slot unchanged. The result is always 0.
        ''' </summary>
        Public Shared Function printReceipt_Kitchen(ByVal printerID As Integer) As Integer
            Dim flag As Integer = 1
            flag = 0

            If printerID = 0 Then
                printKitchenReceiptToBeUsed0 = printReceipt_DTO
            ElseIf printerID = 1 Then
                printKitchenReceiptToBeUsed1 = printReceipt_DTO
            ElseIf printerID = 2 Then
                printKitchenReceiptToBeUsed2 = printReceipt_DTO
            ElseIf printerID = 3 Then
                printKitchenReceiptToBeUsed3 = printReceipt_DTO
            ElseIf printerID = 4 Then
                printKitchenReceiptToBeUsed4 = printReceipt_DTO
            ElseIf printerID = 5 Then
                printKitchenReceiptToBeUsed5 = printReceipt_DTO
            ElseIf printerID = 6 Then
                printKitchenReceiptToBeUsed6 = printReceipt_DTO
            ElseIf printerID = 7 Then
                printKitchenReceiptToBeUsed7 = printReceipt_DTO
            End If

            Call trySuperFastPrintingMethod(printerID)
        End Function

        ''' <summary>
        ''' DoWork handler for slot 0. It prints whatever printKitchenReceiptToBeUsed0 holds when
        ''' the worker runs, so the slot must be set first. Handlers 1 to 7 do the same for their
        ''' own slots.
        ''' </summary>
        Public Shared Sub WorkerDoWork0(ByVal sender As Object, _
         ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(0)
        End Sub

        Public Shared Sub WorkerDoWork1(ByVal sender As Object, _
       ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(1)
        End Sub

        Public Shared Sub WorkerDoWork2(ByVal sender As Object, _
                       ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(2)
        End Sub

        Public Shared Sub WorkerDoWork3(ByVal sender As Object, _
                               ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(3)
        End Sub

        Public Shared Sub WorkerDoWork4(ByVal sender As Object, _
               ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(4)
        End Sub

        Public Shared Sub WorkerDoWork5(ByVal sender As Object, _
               ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(5)
        End Sub


        Public Shared Sub WorkerDoWork6(ByVal sender As Object, _
               ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(6)
        End Sub


        Public Shared Sub WorkerDoWork7(ByVal sender As Object, _
               ByVal e As System.ComponentModel.DoWorkEventArgs)
            Call trySuperFastPrintingMethod(7)
        End Sub


        ''' <summary>
        ''' Prints one slot's list on the kitchen report. It sizes fonts from restType, the business
        ''' name and the font setting, then routes the job to the printer configured for that slot.
        ''' </summary>
        Public Shared Sub trySuperFastPrintingMethod(ByVal printerID As Integer)
            ' Starts from a new empty list, so an ID outside 0 to 7 finds no rows and nothing
            ' prints.
            Dim printKitchenReceiptToBeUsed As New List(Of printOrderSmallDTO)
            If printerID = 0 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed0
            ElseIf printerID = 1 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed1
            ElseIf printerID = 2 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed2
            ElseIf printerID = 3 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed3
            ElseIf printerID = 4 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed4
            ElseIf printerID = 5 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed5
            ElseIf printerID = 6 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed6
            ElseIf printerID = 7 Then
                printKitchenReceiptToBeUsed = printKitchenReceiptToBeUsed7
            End If

            Try
                ' Nothing prints when the slot list is empty or its first item has empty line
                ' text.
                If printKitchenReceiptToBeUsed.Count > 0 Then
                    If printKitchenReceiptToBeUsed(0).TheLineProperty <> "" Then
                        Using cr0Kitchen As New printOrderSmallKitchen

                            cr0Kitchen.SetDataSource(printKitchenReceiptToBeUsed)

                            Dim linesText As TextObject
                            linesText = cr0Kitchen.ReportDefinition.ReportObjects("txt7")
                            ' On the kitchen report, FormulaFields(0) carries the item lines,
                            ' built with the same chr(10) conversion as the receipt. Quotes are
                            ' not doubled here.
                            cr0Kitchen.DataDefinition.FormulaFields(0).Text = "'" & printKitchenReceiptToBeUsed(0).TheLineProperty.Replace("\r\n", "' + chr(10) + '") & "'"

                            ' When restType is 3, fonts change only for businesses whose
                            ' upper-cased name contains one of the two strings tested below. For
                            ' those, slot 0 enlarges four objects by 5.5 points in regular style,
                            ' so 9 becomes 14.5.
                            If restType = 3 Then
                                Dim serverBKitchenObject As FieldObject
                                Dim tNotesBKitchenObject As FieldObject
                                Dim lineBGapKitchenObject As FieldObject
                                Dim tDateBKitchenObject As FieldObject
                                serverBKitchenObject = cr0Kitchen.ReportDefinition.ReportObjects("ServerByProperty1")
                                tNotesBKitchenObject = cr0Kitchen.ReportDefinition.ReportObjects("TnotesProperty1")
                                lineBGapKitchenObject = cr0Kitchen.ReportDefinition.ReportObjects("LineGapProperty1")
                                tDateBKitchenObject = cr0Kitchen.ReportDefinition.ReportObjects("TdateProperty1")

                                Dim fontSizeAffected_dian_double As Double = linesText.Font.Size
                                fontSizeAffected_dian_double = fontSizeAffected_dian_double + 5.5

                                ' The name is upper-cased before Contains, so the match ignores
                                ' case as long as the test strings stay upper case.
                                If (invoiceDTO.t_businessNameProperty.ToUpper.Contains("DISTILLERY WOODFIRE") = True) Or (invoiceDTO.t_businessNameProperty.ToUpper.Contains("SHANGHAI NOOO DUMPLING CHAT") = True) Then
                                    If printerID = 0 Then 'Coffee
                                        linesText.ApplyFont(New Font(linesText.Font.Name, fontSizeAffected_dian_double, FontStyle.Regular, linesText.Font.Unit))
                                        tNotesBKitchenObject.ApplyFont(New Font(tNotesBKitchenObject.Font.Name, fontSizeAffected_dian_double, FontStyle.Regular, tNotesBKitchenObject.Font.Unit))
                                        lineBGapKitchenObject.ApplyFont(New Font(lineBGapKitchenObject.Font.Name, fontSizeAffected_dian_double, FontStyle.Regular, lineBGapKitchenObject.Font.Unit))
                                        tDateBKitchenObject.ApplyFont(New Font(tDateBKitchenObject.Font.Name, fontSizeAffected_dian_double, FontStyle.Regular, tDateBKitchenObject.Font.Unit))
                                    Else
                                        Dim fontSizeAffected_Others As Double = linesText.Font.Size
                                        ' Shifts the lines font by the setting minus 12. Unlike
                                        ' the similar step further down, this runs even when the
                                        ' setting is below 12, so a setting of 10 takes a 9 point
                                        ' font down to 7.
                                        Dim updateFontBy_Others As Integer = otherSettings.t_fontProperty - 12
                                        fontSizeAffected_Others = fontSizeAffected_Others + updateFontBy_Others + 0
                                        linesText.ApplyFont(New Font(linesText.Font.Name, fontSizeAffected_Others, FontStyle.Regular, linesText.Font.Unit))
                                    End If
                                End If
                            Else
                                ' For any restType other than 3, a name match adds 6 points or
                                ' sets a fixed 10. Otherwise a font setting above 12 adds its
                                ' excess, so 15 on a 9 point text gives 12, and settings of 12 or
                                ' less keep the designed size. This branch keeps the existing
                                ' style instead of forcing regular.
                                If invoiceDTO.t_businessNameProperty.ToUpper.Contains("YOUNG MANDARIN") = True Then
                                    Dim fontSizeAffected_double As Double = linesText.Font.Size
                                    fontSizeAffected_double = fontSizeAffected_double + 6
                                    linesText.ApplyFont(New Font(linesText.Font.Name, fontSizeAffected_double, linesText.Font.Style, linesText.Font.Unit))
                                ElseIf invoiceDTO.t_businessNameProperty.ToUpper.Contains("CALTEX") = True Then
                                    Dim fontSizeAffected_double As Double = 10
                                    linesText.ApplyFont(New Font(linesText.Font.Name, fontSizeAffected_double, linesText.Font.Style, linesText.Font.Unit))
                                ElseIf otherSettings.t_fontProperty > 12 Then
                                    Dim fontSizeAffected_Others As Double = linesText.Font.Size
                                    Dim updateFontBy_Others As Integer = otherSettings.t_fontProperty - 12
                                    fontSizeAffected_Others = fontSizeAffected_Others + updateFontBy_Others + 0
                                    linesText.ApplyFont(New Font(linesText.Font.Name, fontSizeAffected_Others, linesText.Font.Style, linesText.Font.Unit))
                                End If
                            End If

                            ' Maps slots to settings: 0 the main printer name, 1 bar, 2 pizza, and
                            ' 3 to 7 printers A to E. A value of NETWORK, in any letter case, or
                            ' an empty value keeps the report's saved printer.
                            If printerID = 0 Then
                                If UCase(optionsDTO.T_printerNameProperty) <> "NETWORK" And UCase(optionsDTO.T_printerNameProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.T_printerNameProperty
                                End If
                            ElseIf printerID = 1 Then
                                If UCase(optionsDTO.T_sentToPrinterBarProperty) <> "NETWORK" And UCase(optionsDTO.T_sentToPrinterBarProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.T_sentToPrinterBarProperty
                                End If
                            ElseIf printerID = 2 Then
                                If UCase(optionsDTO.T_sentToPrinterPizzaProperty) <> "NETWORK" And UCase(optionsDTO.T_sentToPrinterPizzaProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.T_sentToPrinterPizzaProperty
                                End If
                            ElseIf printerID = 3 Then
                                If UCase(optionsDTO.t_printerAProperty) <> "NETWORK" And UCase(optionsDTO.t_printerAProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.t_printerAProperty
                                End If
                            ElseIf printerID = 4 Then
                                If UCase(optionsDTO.t_printerBProperty) <> "NETWORK" And UCase(optionsDTO.t_printerBProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.t_printerBProperty
                                End If
                            ElseIf printerID = 5 Then
                                If UCase(optionsDTO.t_printerCProperty) <> "NETWORK" And UCase(optionsDTO.t_printerCProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.t_printerCProperty
                                End If
                            ElseIf printerID = 6 Then
                                If UCase(optionsDTO.t_printerDProperty) <> "NETWORK" And UCase(optionsDTO.t_printerDProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.t_printerDProperty
                                End If
                            ElseIf printerID = 7 Then
                                If UCase(optionsDTO.t_printerEProperty) <> "NETWORK" And UCase(optionsDTO.t_printerEProperty) <> "" Then
                                    cr0Kitchen.PrintOptions.PrinterName = optionsDTO.t_printerEProperty
                                End If
                            ElseIf printerID = -1 Then

                            End If
                            cr0Kitchen.PrintToPrinter(1, False, 0, 2)
                        End Using
                    End If
                End If
            Catch ex As Exception
                ' Any failure shows a blocking dialog asking staff to confirm that the order
                ' arrived, then records the message. A failure while recording is discarded, so it
                ' does not escape this handler.
                frmError.lblError.Text = "ERROR: A critical printing error has occured while trying to print." & _
                                         vbNewLine & _
                                         "Please confirm with Kitchen/Coffee or Bar to make sure your order was received" & _
                                         vbNewLine & _
                                         "and printed!" & _
                                         vbNewLine & _
                                         vbNewLine & _
                                         "***** IMPORTANT - DO NOT IGNORE *****"
                frmError.ShowDialog()

                Try
                    errorDAO.insertError("KITCHEN PRINTING ERROR: " & ex.Message)
                Catch exe As Exception

                End Try
            End Try

        End Sub

        ''' <summary>
        ''' Prints the given product list on its own report to the report's saved printer.
        ''' Exceptions are discarded, and the result is always 0.
        ''' </summary>
        Public Shared Function printTyroSignature(ByVal theText As List(Of productDTO)) As Integer
            Try
                Using cr0 As New tyroReceipt

                    cr0.SetDataSource(theText)

                    cr0.PrintToPrinter(1, False, 0, 2)
                End Using
            Catch ex As Exception

            End Try
        End Function

        ''' <summary>
        ''' Prints an order list on the printToZebra report to the printer set for the slot. Unlike
        ''' the kitchen path, the setting is applied as it stands, with no NETWORK or empty check.
        ''' An ID outside 0 to 7 keeps the report's saved printer. Errors are discarded, and the
        ''' result is always 0.
        ''' </summary>
        Public Shared Function printToZebraPrinter(ByVal theList As List(Of printOrderSmallDTO), ByVal printerID As Integer) As Integer
            Try
                Using crZebra As New printToZebra
                    crZebra.SetDataSource(theList)

                    If printerID = 0 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.T_printerNameProperty
                    ElseIf printerID = 1 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.T_sentToPrinterBarProperty
                    ElseIf printerID = 2 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.T_sentToPrinterPizzaProperty
                    ElseIf printerID = 3 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.t_printerAProperty
                    ElseIf printerID = 4 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.t_printerBProperty
                    ElseIf printerID = 5 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.t_printerCProperty
                    ElseIf printerID = 6 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.t_printerDProperty
                    ElseIf printerID = 7 Then
                        crZebra.PrintOptions.PrinterName = optionsDTO.t_printerEProperty
                    End If

                    crZebra.PrintToPrinter(1, False, 0, 2)
                End Using
            Catch ex As Exception

            End Try
        End Function
    End Class
End Namespace
