' Stand-in for the operations of the SMS web service (JALRATIX_WSSoap) and of the iTakeOut app
' service (iTakeOutSoap) that the program calls; the files they keep in DIR are listed in Program.vb.
Imports System.IO
Imports System.Text
Imports System.Xml

''' <summary>
''' Program.Answer hands each SOAP call here by operation name, and every operation keeps its state
''' only in files under DataDir, which are read again on each call. SMS operations go through
''' SendSms, which reads credit.txt, refuses once the credit reaches zero, appends an outbox line
''' and writes back the credit less one. An unparsable credit.txt counts as zero, not 100, because
''' TryParse sets the value to 0. iTakeOut operations load all of bookings.txt, drop lines with
''' fewer than 12 tab-separated fields, change the list and rewrite the whole file. This is safe
''' only because Program's loop answers one request at a time.
''' </summary>
Public Module Services

    Public DataDir As String

    ' The namespace of the iTakeOut "bookings" data contract (iTakeOutWS.ArrayOfBookings).
    Const BookingsNs As String = "http://elrodex.com.au/iTakeOut"
    Const StartingCredit As Integer = 100
    ReadOnly NoBom As New UTF8Encoding(False)

    Function DataFile(name As String) As String
        Return Path.Combine(DataDir, name)
    End Function

    ' ---- SMS service ----

    Sub SmsOperation(operation As String, soap As SoapCall)
        Select Case operation
            Case "sendNotification"
                soap.Returns(If(SendSms(soap.Text("sendTo"), soap.Text("theMSG"), operation), 0, 1))
            Case "SMSsend"
                soap.Returns(If(SendSms(soap.Text("mobileNumber"), soap.Text("t_message"), operation), 0, 1))
            Case "doProcessLoyalty"
                Dim allSent As Boolean = True
                For Each number As String In soap.Texts("numbers", "t_nameProperty")
                    allSent = SendSms(number, soap.Text("SMS"), operation) AndAlso allSent
                Next
                soap.Returns(If(allSent, 0, 1))
            Case "iTakeOutInvite"
                ' 0 sent, 1 SMS not available to this store (no iTakeOut store or no credit), 2 the number can't take it.
                Dim mobile As String = soap.Text("mobileNumber")
                If soap.Number("storeID") <= 0 Then
                    soap.Returns(1)
                ElseIf mobile.Length <> 9 OrElse Not mobile.All(AddressOf Char.IsDigit) Then
                    soap.Returns(2)
                ElseIf SendSms(mobile, "You are invited to order from us with the iTakeOut app (store " & soap.Number("storeID") & ").", operation) Then
                    soap.Returns(0)
                Else
                    soap.Returns(1)
                End If
            Case "iTakeOutUpdateV1"
                ' Texts an online order's customer; the program marks the order as texted only when this succeeds.
                If Not SendSms(soap.Text("t_contact"), soap.Text("t_content"), operation) Then
                    Throw New InvalidOperationException("No SMS credit left.")
                End If
            Case "SMSremainingCredit", "getUserCredit"
                soap.Returns(ReadCredit())
            Case "createAccount"
                Dim accounts As String = DataFile("accounts.txt")
                Dim id As Integer = If(File.Exists(accounts), File.ReadAllLines(accounts).Length, 0) + 1
                File.AppendAllText(accounts, id & vbTab & OneLine(soap.Text("t_business")) & vbTab & OneLine(soap.Text("t_abn")) & vbLf)
                soap.Returns(id)
            Case Else
                Throw New InvalidOperationException("The stand-in does not serve " & operation & ".")
        End Select
    End Sub

    ' Puts one message in the outbox and takes one credit; False when there is no credit left.
    Function SendSms(toNumber As String, text As String, operation As String) As Boolean
        Dim credit As Integer = ReadCredit()
        If credit <= 0 Then Return False
        File.AppendAllText(DataFile("outbox.txt"), OneLine(toNumber) & vbTab & OneLine(text) & vbTab & operation & vbLf, NoBom)
        File.WriteAllText(DataFile("credit.txt"), (credit - 1).ToString())
        Return True
    End Function

    Function ReadCredit() As Integer
        Dim credit As Integer = StartingCredit
        If File.Exists(DataFile("credit.txt")) Then Integer.TryParse(File.ReadAllText(DataFile("credit.txt")).Trim(), credit)
        Return credit
    End Function

    Function OneLine(text As String) As String
        Return text.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
    End Function

    ' ---- iTakeOut app service ----

    Sub TakeOutOperation(operation As String, soap As SoapCall)
        Dim bookings As List(Of String()) = ReadBookings()
        Select Case operation
            Case "getBookings"
                Dim storeID As String = soap.Number("storeID").ToString()
                soap.Returns(Sub(w As XmlWriter)
                                 For Each b As String() In bookings.Where(Function(x) x(1) = storeID)
                                     WriteBooking(w, b)
                                 Next
                             End Sub)
            Case "updateBooking"
                ' confirmed: 1 accepted, 2 declined. Returns 1 when the booking was found.
                Dim found As String() = bookings.FirstOrDefault(Function(x) x(0) = soap.Number("bookingID").ToString() AndAlso x(1) = soap.Number("storeID").ToString())
                If found IsNot Nothing Then
                    found(2) = soap.Number("confirmed").ToString()
                    WriteBookings(bookings)
                End If
                soap.Returns(If(found Is Nothing, 0, 1))
            Case "doAddBooking"
                Dim id As Integer = If(bookings.Count = 0, 1, bookings.Max(Function(x) CInt(x(0))) + 1)
                bookings.Add({id.ToString(), soap.Number("storeID").ToString(), "0", soap.Number("t_bookingDay").ToString(),
                              soap.Number("t_bookingMonth").ToString(), soap.Number("t_bookingYear").ToString(), soap.Number("t_covers").ToString(),
                              soap.Text("t_dateText"), (soap.Text("t_first") & " " & soap.Text("t_last")).Trim(), soap.Text("t_email"),
                              soap.Text("t_mobile"), soap.Text("t_notes")})
                WriteBookings(bookings)
                soap.Returns(id)
            Case Else
                Throw New InvalidOperationException("The stand-in does not serve " & operation & ".")
        End Select
    End Sub

    Function ReadBookings() As List(Of String())
        Dim list As New List(Of String())
        If File.Exists(DataFile("bookings.txt")) Then
            For Each line As String In File.ReadAllLines(DataFile("bookings.txt"), Encoding.UTF8)
                Dim fields As String() = line.Split(vbTab(0))
                If fields.Length >= 12 Then list.Add(fields)
            Next
        End If
        Return list
    End Function

    Sub WriteBookings(bookings As List(Of String()))
        File.WriteAllLines(DataFile("bookings.txt"), bookings.Select(Function(b) String.Join(vbTab, b.Select(AddressOf OneLine))), NoBom)
    End Sub

    ' One "bookings" data contract, members in their contract order.
    Sub WriteBooking(w As XmlWriter, b As String())
        w.WriteStartElement("bookings", BookingsNs)
        w.WriteElementString("t_orderIDProperty", BookingsNs, b(0))
        w.WriteElementString("t_headingProperty", BookingsNs, b(7))
        w.WriteElementString("t_nameProperty", BookingsNs, b(8))
        w.WriteElementString("t_coversProperty", BookingsNs, b(6))
        w.WriteElementString("t_emailProperty", BookingsNs, b(9))
        w.WriteElementString("t_mobileProperty", BookingsNs, b(10))
        w.WriteElementString("t_notesProperty", BookingsNs, b(11))
        w.WriteElementString("t_statusProperty", BookingsNs, b(2))
        w.WriteElementString("t_dayProperty", BookingsNs, b(3))
        w.WriteElementString("t_monthProperty", BookingsNs, b(4))
        w.WriteElementString("t_yearProperty", BookingsNs, b(5))
        w.WriteEndElement()
    End Sub

End Module
