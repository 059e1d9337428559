' Stands in for the PC-EFTPOS ActiveX control (AxCSDEFTLib.AxCsdEft, the Windows Forms wrapper of
' CSDEFTLib). There is no COM here, so it is a plain control. A device stand-in: DoTransaction
' answers as a terminal would, on the caller's thread before it returns. A purchase ("P") of a
' positive amount or a refund ("R") of a non-zero amount succeeds; anything else fails. It raises
' PrintReceiptEvent with type "C" (customer receipt), then with type "R" while Receipt holds the
' receipt text, then TransactionEvent with Success set.
Imports System.ComponentModel

Namespace AxCSDEFTLib

    Public Class _DCsdEftEvents_PrintReceiptEventEvent
        Public receiptType As String

        Public Sub New(ByVal receiptType As String)
            Me.receiptType = receiptType
        End Sub
    End Class

    Public Delegate Sub _DCsdEftEvents_PrintReceiptEventEventHandler(ByVal sender As Object, ByVal e As _DCsdEftEvents_PrintReceiptEventEvent)

    Public Class AxCsdEft
        Inherits Control
        Implements ISupportInitialize

        Public Event TransactionEvent As EventHandler
        Public Event PrintReceiptEvent As _DCsdEftEvents_PrintReceiptEventEventHandler

        ''' <summary>The saved ActiveX state from the form's resources; the stand-in has none to use.</summary>
        Public Property OcxState As AxHost.State

        Public Property AmtPurchase As Decimal
        Public Property AmtCash As Decimal
        Public Property TxnType As String = "P"
        Public Property TxnRef As String = ""
        Public Property CutReceipt As Boolean
        Public Property ReceiptAutoPrint As Boolean
        Public ReadOnly Property Success As Boolean
            Get
                Return _success
            End Get
        End Property
        Public ReadOnly Property Receipt As String
            Get
                Return _receipt
            End Get
        End Property

        Private _success As Boolean
        Private _receipt As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Sub DoTransaction()
            Dim type As String = If(TxnType, "").ToUpperInvariant()
            Dim amount As Decimal = Math.Abs(AmtPurchase)
            Dim name As String
            If type = "P" AndAlso AmtPurchase > 0 AndAlso AmtCash >= 0 Then
                name = "PURCHASE"
                _success = True
            ElseIf type = "R" AndAlso AmtPurchase <> 0 Then
                name = "REFUND"
                _success = True
            Else
                name = "TRANSACTION " & type
                _success = False
            End If
            Dim lines As New List(Of String)
            lines.Add("CUSTOMER COPY")
            lines.Add(name.PadRight(16) & amount.ToString("$0.00", Globalization.CultureInfo.InvariantCulture))
            If AmtCash > 0 Then lines.Add("CASH".PadRight(16) & AmtCash.ToString("$0.00", Globalization.CultureInfo.InvariantCulture))
            lines.Add("REF " & TxnRef)
            lines.Add(If(_success, "APPROVED", "DECLINED"))
            _receipt = String.Join(vbCrLf, lines)

            RaiseEvent PrintReceiptEvent(Me, New _DCsdEftEvents_PrintReceiptEventEvent("C"))
            RaiseEvent PrintReceiptEvent(Me, New _DCsdEftEvents_PrintReceiptEventEvent("R"))
            RaiseEvent TransactionEvent(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
