' Handles events from an EFTPOS ActiveX control. Receipt print events build up text in the shared
' receiptLog, and a transaction event then decides its fate. On success the log is copied to the
' form selected by the shared whereFrom, the log is cleared, and that form's eftposSuccess is
' called. The caller sets whereFrom before the transaction starts.
Imports AxCSDEFTLib
Public Class pcEftpos

    ''' <summary>
    ''' Chooses the receiving form: 1 main, 2 pay order, 3 split bill, 4 gift vouchers, 5 loyalty
    ''' recharge, 6 frontend loyalty recharge; any other value only hides the form.
    ''' </summary>
    Public Shared whereFrom As Integer
    ''' <summary>
    ''' Grows across print events until the next transaction event consumes or discards it.
    ''' </summary>
    Public Shared receiptLog As String

    Private Sub axCsdEft_TransactionEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxCsdEft1.TransactionEvent
        ' On failure receiptLog is cleared and the form hides.
        If AxCsdEft1.Success Then
            If whereFrom = 3 Then
                'split bill - whereFrom = 3
                frmPayOrder.EFTPOSDetails = receiptLog
                ' Cleared before the callback because the text has already been copied, so the
                ' next transaction starts with an empty log.
                receiptLog = ""
                frmSplitBill.eftposSuccess()
            ElseIf whereFrom = 2 Then
                'payorder retrieve - whereFrom = 2
                frmPayOrder.EFTPOSDetails = receiptLog
                receiptLog = ""
                frmPayOrder.eftposSuccess()
            ElseIf whereFrom = 1 Then
                'main form == 1
                frmMain.EFTPOSDetails = receiptLog
                receiptLog = ""
                frmMain.eftposSuccess()
            ElseIf whereFrom = 4 Then
                'Maintain Gift Vouchers            
                frmMaintainGiftVouchers.EFTPOSDetails = receiptLog
                receiptLog = ""
                frmMaintainGiftVouchers.eftposSuccess()
            ElseIf whereFrom = 5 Then
                'recharge loyalty card 
                frmRechargeLoyalty.EFTPOSDetails = receiptLog
                receiptLog = ""
                frmRechargeLoyalty.eftposSuccess()
            ElseIf whereFrom = 6 Then
                'recharge loyalty card 
                frmRechargeLoyaltyFrontend.EFTPOSDetails = receiptLog
                receiptLog = ""
                frmRechargeLoyaltyFrontend.eftposSuccess()
            End If
            ' Hidden rather than closed, so this instance and its control stay alive for later
            ' transactions.
            Me.Hide()
        Else
            receiptLog = ""
            Me.Hide()
        End If
    End Sub

    Private Sub axCsdEft_PrintReceiptEvent(ByVal sender As Object, ByVal e As AxCSDEFTLib._DCsdEftEvents_PrintReceiptEventEvent) Handles AxCsdEft1.PrintReceiptEvent        
        ' A print event with an empty type code is ignored.
        If e.receiptType.Length < 1 Then
            Return
        End If

        Dim newline As String
        newline = vbCrLf

        Select Case e.receiptType

            Case "R"
                ' Only "R" appends the control's actual receipt text, then prints the whole log so
                ' far with a tip line and a merchant-copy footer.
                receiptLog += AxCsdEft1.Receipt + newline
                Dim objects As New List(Of DTO.Product.productDTO)
                Dim tyroTest As New DTO.Product.productDTO
                tyroTest.t_productProperty = receiptLog & vbCrLf & vbCrLf & vbCrLf & "Tip: .........................." & vbCrLf & vbCrLf & "** Merchant Copy **"
                objects.Add(tyroTest)
                Common.doPrint.printTyroSignature(objects)
            Case "C"
                ' The other codes append only a heading line to the log.
                receiptLog += "Customer Receipt" + newline

            Case "M"
                receiptLog += "Merchant Receipt" + newline

            Case "S"
                receiptLog += "Settlement Receipt" + newline

            Case "L"
                receiptLog += "Logon Receipt" + newline

            Case "A"
                receiptLog += "Audit Receipt" + newline

            Case Else
                receiptLog += "Unknown Receipt" + newline

        End Select
    End Sub   
End Class
