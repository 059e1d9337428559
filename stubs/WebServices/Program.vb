' Stand-in for the two SOAP 1.1 web services the program calls through its WCF clients:
' the SMS service (renvelixWS.JALRATIX_WSSoapClient, http://127.0.0.1:8091/JALRATIX_WS.asmx) and
' the iTakeOut app service (iTakeOutWS.iTakeOutSoapClient, http://127.0.0.1:8092/iTakeOut.asmx).
' It is also the web proxy on port 8093 that App.config's defaultProxy names: it answers a request for any
' page (an absolute http URL, such as onlineOrderingDAOImpl.CheckForInternetConnection's) with a small page.
' It serves only the operations the program calls (Services.vb) and keeps everything in files in DIR:
'   outbox.txt    every SMS "sent", one line per message: number TAB text TAB operation
'   credit.txt    the SMS credit left (100 when the file does not exist yet), one less per message
'   accounts.txt  SMS accounts made by createAccount: id TAB business TAB ABN
'   bookings.txt  iTakeOut app bookings, one line per booking:
'                 id TAB storeID TAB status (0 pending, 1 accepted, 2 declined) TAB day TAB month TAB year
'                 TAB covers TAB heading (e.g. "Fri 12 Jun 2026, 7:30 PM") TAB name TAB email TAB mobile TAB notes
' Usage: mono WebServicesStandIn.exe --data DIR
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Module Program

    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const SmsPort As Integer = 8091
    Const TakeOutPort As Integer = 8092
    Const ProxyPort As Integer = 8093

    Function Main(args As String()) As Integer
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--data" Then Services.DataDir = args(i + 1)
        Next
        If Services.DataDir Is Nothing Then
            Console.Error.WriteLine("usage: WebServicesStandIn.exe --data DIR")
            Return 2
        End If
        Directory.CreateDirectory(Services.DataDir)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & SmsPort & "/")
        listener.Prefixes.Add("http://127.0.0.1:" & TakeOutPort & "/")
        ' Any host: a proxy's requests name the page's host, not the proxy's.
        listener.Prefixes.Add("http://*:" & ProxyPort & "/")
        listener.Start()
        Console.WriteLine("Web services stand-in listening on 127.0.0.1:" & SmsPort & " and 127.0.0.1:" & TakeOutPort & ", web proxy on :" & ProxyPort & ", data in " & Path.GetFullPath(Services.DataDir))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                If context.Request.Url.Port = ProxyPort Then
                    AnswerPage(context)
                Else
                    Answer(context)
                End If
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
        Loop
    End Function

    ' Reads the SOAP request, runs the operation named by SOAPAction (or by the body element) on the
    ' service of the port it came in on, and writes the response or a SOAP fault.
    Sub Answer(context As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As String
        Try
            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim ns As New XmlNamespaceManager(request.NameTable)
            ns.AddNamespace("s", SoapNs)
            Dim body As XmlElement = CType(request.SelectSingleNode("/s:Envelope/s:Body/*", ns), XmlElement)
            If body Is Nothing Then Throw New InvalidOperationException("no SOAP body")
            ns.AddNamespace("o", body.NamespaceURI)
            Dim operation As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            operation = If(operation = "", body.LocalName, operation.Substring(operation.LastIndexOf("/"c) + 1))
            Dim soap As New SoapCall(body, ns)
            If context.Request.Url.Port = SmsPort Then
                Services.SmsOperation(operation, soap)
            Else
                Services.TakeOutOperation(operation, soap)
            End If
            reply = soap.ResponseXml(operation)
            Console.WriteLine(operation & " -> ok")
        Catch ex As Exception
            status = 500
            reply = FaultXml(ex.Message)
            Console.WriteLine("fault: " & ex.Message)
        End Try
        Dim bytes As Byte() = New UTF8Encoding(False).GetBytes(reply)
        context.Response.StatusCode = status
        ' One request per connection: Mono's client can wait forever on a reused keep-alive connection.
        context.Response.KeepAlive = False
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.OutputStream.Close()
    End Sub

    ' A page asked for through the proxy: a small HTML page naming it, as the web would answer.
    Sub AnswerPage(context As HttpListenerContext)
        Dim bytes As Byte() = New UTF8Encoding(False).GetBytes("<html><body>" & WebUtility.HtmlEncode(context.Request.RawUrl) & "</body></html>")
        context.Response.KeepAlive = False
        context.Response.ContentType = "text/html; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.OutputStream.Close()
        Console.WriteLine(context.Request.HttpMethod & " " & context.Request.RawUrl & " -> ok")
    End Sub

    Function FaultXml(message As String) As String
        Dim sb As New StringBuilder()
        Using w As XmlWriter = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            w.WriteStartElement("s", "Envelope", SoapNs)
            w.WriteStartElement("Body", SoapNs)
            w.WriteStartElement("Fault", SoapNs)
            w.WriteElementString("faultcode", "s:Server")
            w.WriteElementString("faultstring", message)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return sb.ToString()
    End Function

End Module

' One operation call: reads the request's arguments (child elements of the body element, in the
' body element's namespace) and builds the response: <opResponse><opResult>..</opResult></opResponse>
' in the same namespace, the way the generated WCF message contracts read it.
Public Class SoapCall
    Private ReadOnly body As XmlElement
    Private ReadOnly ns As XmlNamespaceManager
    Private result As String
    Private resultWriter As Action(Of XmlWriter)

    Public Sub New(body As XmlElement, ns As XmlNamespaceManager)
        Me.body = body
        Me.ns = ns
    End Sub

    Public Function Text(name As String) As String
        Dim node As XmlNode = body.SelectSingleNode("o:" & name, ns)
        Return If(node Is Nothing, "", node.InnerText)
    End Function

    Public Function Number(name As String) As Integer
        Dim value As Integer
        Integer.TryParse(Text(name), value)
        Return value
    End Function

    ' The text of every element with this name anywhere under the argument (e.g. the items of a list).
    Public Function Texts(argument As String, name As String) As List(Of String)
        Dim list As New List(Of String)
        For Each node As XmlNode In body.SelectNodes("o:" & argument & "//o:" & name, ns)
            list.Add(node.InnerText)
        Next
        Return list
    End Function

    Public Sub Returns(value As Integer)
        result = value.ToString()
    End Sub

    ' The result is written by the caller inside the Result element (for lists of data contracts).
    Public Sub Returns(writer As Action(Of XmlWriter))
        resultWriter = writer
    End Sub

    Public Function ResponseXml(operation As String) As String
        Dim sb As New StringBuilder()
        Using w As XmlWriter = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            w.WriteStartElement("s", "Envelope", "http://schemas.xmlsoap.org/soap/envelope/")
            w.WriteStartElement("Body", "http://schemas.xmlsoap.org/soap/envelope/")
            w.WriteStartElement(operation & "Response", body.NamespaceURI)
            If result IsNot Nothing Then
                w.WriteElementString(operation & "Result", body.NamespaceURI, result)
            ElseIf resultWriter IsNot Nothing Then
                w.WriteStartElement(operation & "Result", body.NamespaceURI)
                resultWriter(w)
                w.WriteEndElement()
            End If
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return sb.ToString()
    End Function
End Class
