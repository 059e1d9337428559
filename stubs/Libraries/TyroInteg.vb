' Stands in for the Tyro EFTPOS .NET integration library (Tyro.Integ: TerminalAdapter and the
' Domain types). A device stand-in: there is no terminal, so TerminalAdapter answers a purchase as
' a terminal would, through its events, on the caller's thread before Purchase returns. A purchase
' of a positive amount (and a cash-out of zero or more) is approved: ReceiptReturned brings the
' customer receipt, then TransactionCompleted the approved transaction. Any other amount raises
' ErrorOccured and no transaction starts. Reference numbers count up from 1 in each process.
Namespace Tyro.Integ

    Public Class TerminalAdapter
        Private Shared _lastReference As Integer
        Private ReadOnly _posInformation As Domain.POSInformation

        Public Event ReceiptReturned(ByVal receipt As Domain.Receipt)
        Public Event ErrorOccured(ByVal [error] As Domain.Error)
        Public Event TransactionCompleted(ByVal transaction As Domain.Transaction)

        Public Sub New(ByVal posInformation As Domain.POSInformation)
            _posInformation = posInformation
        End Sub

        ''' <summary>Buys for amountCents (in cents) with cashoutCents of cash out.</summary>
        Public Sub Purchase(ByVal amountCents As Integer, ByVal cashoutCents As Integer)
            If amountCents <= 0 OrElse cashoutCents < 0 Then
                RaiseEvent ErrorOccured(New Domain.Error("Invalid amount: " & FormatCents(amountCents), False))
                Return
            End If
            Dim reference As Integer = Threading.Interlocked.Increment(_lastReference)
            Dim t As New Domain.Transaction("APPROVED", "success", ((CLng(reference) * 7919 + 104729) Mod 1000000).ToString("000000"), "Visa", reference.ToString("000000000000"), reference.ToString("000000"))
            Dim lines As New List(Of String)
            lines.Add(_posInformation.ProductName)
            lines.Add("CUSTOMER COPY")
            lines.Add("PURCHASE        " & FormatCents(amountCents))
            If cashoutCents > 0 Then lines.Add("CASH OUT        " & FormatCents(cashoutCents))
            lines.Add("TOTAL           " & FormatCents(amountCents + cashoutCents))
            lines.Add("CARD            " & t.CardType)
            lines.Add("REF " & t.ReferenceNumber & "  AUTH " & t.AuthorisationCode)
            lines.Add(t.Result)
            RaiseEvent ReceiptReturned(New Domain.Receipt(String.Join(vbCrLf, lines), False))
            RaiseEvent TransactionCompleted(t)
        End Sub

        Private Shared Function FormatCents(ByVal cents As Integer) As String
            Return "$" & (cents / 100.0R).ToString("0.00", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace

Namespace Tyro.Integ.Domain

    Public Class POSInformation
        Public Sub New(ByVal productName As String, ByVal productVendor As String, ByVal productVersion As String, ByVal siteReference As String)
            Me.ProductName = productName
        End Sub

        Public ReadOnly Property ProductName As String
    End Class

    Public Class Receipt
        Public Sub New(ByVal text As String, ByVal isSignatureRequired As Boolean)
            Me.Text = text
            Me.IsSignatureRequired = isSignatureRequired
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property IsSignatureRequired As Boolean
    End Class

    Public Class [Error]
        Public Sub New(ByVal errorMessage As String, ByVal transactionStarted As Boolean)
            Me.ErrorMessage = errorMessage
            Me.TransactionStarted = transactionStarted
        End Sub

        Public ReadOnly Property ErrorMessage As String
        Public ReadOnly Property TransactionStarted As Boolean
    End Class

    Public Class Transaction
        Public Sub New(ByVal result As String, ByVal status As String, ByVal authorisationCode As String, ByVal cardType As String, ByVal id As String, ByVal referenceNumber As String)
            Me.Result = result
            Me.Status = status
            Me.AuthorisationCode = authorisationCode
            Me.CardType = cardType
            Me.ID = id
            Me.ReferenceNumber = referenceNumber
        End Sub

        Public ReadOnly Property Result As String
        Public ReadOnly Property Status As String
        Public ReadOnly Property AuthorisationCode As String
        Public ReadOnly Property CardType As String
        Public ReadOnly Property ID As String
        Public ReadOnly Property ReferenceNumber As String
    End Class

End Namespace
