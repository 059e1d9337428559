' Runs the cash tender panel for takeaway payments, the on-screen keyboard for till expense notes,
' receipt printing and minimising on the main form, plus a small login helper. Coin buttons build
' a running tender in theLabel_i, copy it into AmountEntered_i and call makeDouble_i to refresh
' the amount, change and remaining-due fields against orderTotal_i. Once the change is not
' negative they run btnCash_i_Click, which closes the panel through doHidePayiTakeOut(1). Every
' click handler first checks barcodeFlag and, when it is 1, calls enterKeyPressed instead of doing
' its own work. ftpCreate opens a TCP connection, sends USER and PASS commands and keeps each
' command together with the server's reply.
Imports System.Windows.Forms
Imports System.Globalization
Imports System.Threading
Imports JALRATIX.Common.doPrint
Imports JALRATIX.Common.Constants
Imports System.Security.AccessControl
Imports System.IO
Imports JALRATIX.WCFSerivce.ClientSvc
Imports System.Net.NetworkInformation
Imports Tyro.Lib.Devices.External.RS232
Imports System.Threading.Thread
Imports System.IO.File
Imports System.IO.Ports
Imports AxCSDEFTLib.AxCSD
Imports System.Text
Imports JALRATIX.Common
Imports System.Data.SqlClient
Imports System.Management
Imports System.Net.Sockets
Imports System.IO.Stream

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "functional keys"
    ''' <summary>
    ''' Tender state shared by the coin, cash and clear methods: AmountEntered_i is the numeric
    ''' amount tendered, and theLabel_i is the same running amount held as text, where "" means
    ''' nothing has been tendered yet.
    ''' </summary>
    Private AmountEntered_i As Double
    Private theLabel_i As String
    Private DotEntered_i As Integer
    Private orderTotal_i As Double
    ''' <summary>
    ''' The value handed to printOnlineOrder when the print button is clicked.
    ''' </summary>
    Private boxID As Integer
#Region "new cash"

    ''' <summary>
    ''' Adds 0.20 to the running tender. theLabel_i is a String, so assigning 0.2 stores its text,
    ''' and += converts that text back to a number before adding. For example, two taps give "0.2"
    ''' and then "0.4". If the refreshed change is zero or more, the tender covers the order and the
    ''' cash handler finishes it.
    ''' </summary>
    Private Sub btn20Cents_i_Click(sender As System.Object, e As System.EventArgs) Handles btn20Cents_i.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If theLabel_i = "" Then
                theLabel_i = 0.2
            Else
                theLabel_i += 0.2
            End If
            AmountEntered_i = theLabel_i
            makeDouble_i()
            ' txtChange.Text is compared as a number through VB's implicit string conversion, so
            ' this relies on makeDouble_i having just rewritten it.
            If txtChange.Text >= 0 Then
                btnCash_i_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same accumulation as the 20-cent button, adding 0.10 per tap.
    ''' </summary>
    Private Sub btn10Cents_i_Click(sender As System.Object, e As System.EventArgs) Handles btn10Cents_i.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If theLabel_i = "" Then
                theLabel_i = 0.1
            Else
                theLabel_i += 0.1
            End If
            AmountEntered_i = theLabel_i
            makeDouble_i()
            If txtChange.Text >= 0 Then
                btnCash_i_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same accumulation as the 20-cent button, adding 0.05 per tap.
    ''' </summary>
    Private Sub btn5Cents_i_Click(sender As System.Object, e As System.EventArgs) Handles btn5Cents_i.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            If theLabel_i = "" Then
                theLabel_i = 0.05
            Else
                theLabel_i += 0.05
            End If
            AmountEntered_i = theLabel_i
            makeDouble_i()
            If txtChange.Text >= 0 Then
                btnCash_i_Click(sender, e)
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Redraws the payment fields from AmountEntered_i and orderTotal_i. Change is tendered minus
    ''' due, passed through removeDecimalDigit, and the remaining due is that change negated. For
    ''' example, a total of 10.00 with 0.30 tendered gives change of -9.70, a remaining due of 9.70
    ''' and a red change box.
    ''' </summary>
    Public Sub makeDouble_i()
        ' Held at zero, so totals below always equals orderTotal_i.
        Dim alreadyPaid_i As Double
        alreadyPaid_i = 0

        Dim totals As Double
        totals = orderTotal_i - alreadyPaid_i
        Me.txtAmountEntered_i.Text = AmountEntered_i.ToString("c", New CultureInfo(defaultCulture, False))
        Me.txtChange.Text = removeDecimalDigit((AmountEntered_i - totals).ToString("c", New CultureInfo(defaultCulture, False)), AmountEntered_i - totals)
        ' Negates the change text that was just written, using implicit conversion of that text to
        ' a number, so this field follows whatever removeDecimalDigit produced.
        Me.txtTotal_i.Text = (txtChange.Text * (-1)).ToString("c", New CultureInfo(defaultCulture, False))
        Me.lblTotal_2_i.Text = orderTotal_i.ToString("c", New CultureInfo(defaultCulture, False))

        ' Negative change means the tender is short, so the box stays tinted red until the change
        ' reaches zero or more.
        If Me.txtChange.Text < 0 Then
            Me.txtChange.BackColor = Color.FromArgb(255, 128, 128)
        Else
            Me.txtChange.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Resets the tender to nothing entered and redraws, so the change shows the full total as
    ''' owed. It then sets both total fields straight from orderTotal_i and blanks the already-paid
    ''' label.
    ''' </summary>
    Public Sub clearPay_i()
        theLabel_i = ""
        AmountEntered_i = 0
        DotEntered_i = 0
        makeDouble_i()
        Me.txtTotal_i.Text = orderTotal_i.ToString("c", New CultureInfo(defaultCulture, False))
        Me.lblTotal_2_i.Text = txtTotal_i.Text
        Me.lblAlreadyPaid_i.Text = ""
    End Sub

    ''' <summary>
    ''' With nothing tendered, exact cash is assumed by taking orderTotal_i as the amount.
    ''' doHidePayiTakeOut(1) runs only when the tender reaches the total, so a short tender leaves
    ''' the panel open.
    ''' </summary>
    Private Sub btnCash_i_Click(sender As System.Object, e As System.EventArgs) Handles btnCash_i.Click

        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            If AmountEntered_i = 0 Then
                AmountEntered_i = orderTotal_i
            End If
            If AmountEntered_i >= orderTotal_i Then
                doHidePayiTakeOut(1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes the panel with 0, where a covered cash payment passes 1.
    ''' </summary>
    Private Sub btnCancelPayTakeaway_i_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelPayTakeaway_i.Click
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            doHidePayiTakeOut(0)
        End If
    End Sub
#End Region
   
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click


        If (barcodeFlag = 1) Then
            enterKeyPressed()
        Else

            'DOT NET PACKET PRINTER CONVERSION
            Dim obj_DAO As New DAO.OnlineOrdering.onlineOrderingDAOImpl
            Dim printableOrders As New List(Of DTO.Printing.printOrderSmallDTO)

            ' The list reaches doPrint only through its shared printReceipt_DTO field, so that
            ' field is set before printReceipt is called.
            printableOrders = obj_DAO.printOnlineOrder(boxID)

            Common.doPrint.printReceipt_DTO = printableOrders
            Common.doPrint.printReceipt()


        End If
    End Sub


    Private Sub btnMinimize_Click(sender As System.Object, e As System.EventArgs) Handles btnMinimize.Click

        If (barcodeFlag = 1) Then
            enterKeyPressed()
        Else
            Me.WindowState = FormWindowState.Minimized
        End If
    End Sub
    ''' <summary>
    ''' One handler serves every key of the expense-note keyboard. An empty note first gets the
    ''' "NOTE: " prefix, and then the key's caption is appended; SPACE adds a space, and
    ''' &amp;Backspace, whose caption carries the mnemonic ampersand, removes the last character.
    ''' For example, Backspace on an empty note leaves "NOTE:", because the prefix is added before
    ''' the deletion. Exceptions are stored in myException and otherwise dropped.
    ''' </summary>
    Private Sub tillExpenseNote_KeyboardClick(sender As System.Object, e As System.EventArgs) Handles tillExpenseNote_Button43.Click, tillExpenseNote_Button41.Click, tillExpenseNote_Button40.Click, tillExpenseNote_Button22.Click, tillExpenseNote_Button21.Click, tillExpenseNote_Button23.Click, tillExpenseNote_Button7.Click, tillExpenseNote_Button8.Click, tillExpenseNote_Button20.Click, tillExpenseNote_Button24.Click, tillExpenseNote_Button6.Click, tillExpenseNote_Button9.Click, tillExpenseNote_Button19.Click, tillExpenseNote_Button1.Click, tillExpenseNote_Button16.Click, tillExpenseNote_Button31.Click, tillExpenseNote_Button5.Click, tillExpenseNote_Button32.Click, tillExpenseNote_Button10.Click, tillExpenseNote_Button33.Click, tillExpenseNote_Button18.Click, tillExpenseNote_Button34.Click, tillExpenseNote_Button15.Click, tillExpenseNote_Button35.Click, tillExpenseNote_Button4.Click, tillExpenseNote_Button36.Click, tillExpenseNote_Button11.Click, tillExpenseNote_Button37.Click, tillExpenseNote_Button17.Click, tillExpenseNote_Button38.Click, tillExpenseNote_Button14.Click, tillExpenseNote_Button39.Click, tillExpenseNote_Button3.Click, tillExpenseNote_Button28.Click, tillExpenseNote_Button12.Click, tillExpenseNote_Button27.Click, tillExpenseNote_Button26.Click, tillExpenseNote_Button25.Click, tillExpenseNote_Button13.Click
        If (barcodeFlag = 1) Then
            enterKeyPressed()
        Else
            Dim btnClicked As Button
            Dim myException As System.Exception

            Try
                If t_notes_TillExpenses.Text = "" Then
                    t_notes_TillExpenses.Text = "NOTE: "
                End If

                btnClicked = CType(sender, Button)
                'inputing the vaules
                If btnClicked.Text = "A" Then
                    t_notes_TillExpenses.Text &= "A"
                ElseIf btnClicked.Text = "B" Then
                    t_notes_TillExpenses.Text &= "B"
                ElseIf btnClicked.Text = "C" Then
                    t_notes_TillExpenses.Text &= "C"
                ElseIf btnClicked.Text = "D" Then
                    t_notes_TillExpenses.Text &= "D"
                ElseIf btnClicked.Text = "E" Then
                    t_notes_TillExpenses.Text &= "E"
                ElseIf btnClicked.Text = "F" Then
                    t_notes_TillExpenses.Text &= "F"
                ElseIf btnClicked.Text = "G" Then
                    t_notes_TillExpenses.Text &= "G"
                ElseIf btnClicked.Text = "H" Then
                    t_notes_TillExpenses.Text &= "H"
                ElseIf btnClicked.Text = "I" Then
                    t_notes_TillExpenses.Text &= "I"
                ElseIf btnClicked.Text = "J" Then
                    t_notes_TillExpenses.Text &= "J"
                ElseIf btnClicked.Text = "K" Then
                    t_notes_TillExpenses.Text &= "K"
                ElseIf btnClicked.Text = "L" Then
                    t_notes_TillExpenses.Text &= "L"
                ElseIf btnClicked.Text = "M" Then
                    t_notes_TillExpenses.Text &= "M"
                ElseIf btnClicked.Text = "N" Then
                    t_notes_TillExpenses.Text &= "N"
                ElseIf btnClicked.Text = "O" Then
                    t_notes_TillExpenses.Text &= "O"
                ElseIf btnClicked.Text = "P" Then
                    t_notes_TillExpenses.Text &= "P"
                ElseIf btnClicked.Text = "Q" Then
                    t_notes_TillExpenses.Text &= "Q"
                ElseIf btnClicked.Text = "R" Then
                    t_notes_TillExpenses.Text &= "R"
                ElseIf btnClicked.Text = "S" Then
                    t_notes_TillExpenses.Text &= "S"
                ElseIf btnClicked.Text = "T" Then
                    t_notes_TillExpenses.Text &= "T"
                ElseIf btnClicked.Text = "U" Then
                    t_notes_TillExpenses.Text &= "U"
                ElseIf btnClicked.Text = "V" Then
                    t_notes_TillExpenses.Text &= "V"
                ElseIf btnClicked.Text = "W" Then
                    t_notes_TillExpenses.Text &= "W"
                ElseIf btnClicked.Text = "X" Then
                    t_notes_TillExpenses.Text &= "X"
                ElseIf btnClicked.Text = "Y" Then
                    t_notes_TillExpenses.Text &= "Y"
                ElseIf btnClicked.Text = "Z" Then
                    t_notes_TillExpenses.Text &= "Z"
                ElseIf btnClicked.Text = "0" Then
                    t_notes_TillExpenses.Text &= "0"
                ElseIf btnClicked.Text = "1" Then
                    t_notes_TillExpenses.Text &= "1"
                ElseIf btnClicked.Text = "2" Then
                    t_notes_TillExpenses.Text &= "2"
                ElseIf btnClicked.Text = "3" Then
                    t_notes_TillExpenses.Text &= "3"
                ElseIf btnClicked.Text = "4" Then
                    t_notes_TillExpenses.Text &= "4"
                ElseIf btnClicked.Text = "5" Then
                    t_notes_TillExpenses.Text &= "5"
                ElseIf btnClicked.Text = "6" Then
                    t_notes_TillExpenses.Text &= "6"
                ElseIf btnClicked.Text = "7" Then
                    t_notes_TillExpenses.Text &= "7"
                ElseIf btnClicked.Text = "8" Then
                    t_notes_TillExpenses.Text &= "8"
                ElseIf btnClicked.Text = "9" Then
                    t_notes_TillExpenses.Text &= "9"
                ElseIf btnClicked.Text = "-" Then
                    t_notes_TillExpenses.Text &= "-"
                ElseIf btnClicked.Text = "SPACE" Then
                    t_notes_TillExpenses.Text &= " "
                ElseIf btnClicked.Text = "&Backspace" Then
                    If t_notes_TillExpenses.Text <> "" Then
                        t_notes_TillExpenses.Text = t_notes_TillExpenses.Text.Substring(0, t_notes_TillExpenses.Text.Length - 1)
                    End If
                End If

                ' Runs after every key, including captions that matched no branch, passing the
                ' key's own sender and event args.
                t_notes_TillExpenses_GotFocus(sender, e)

            Catch ex As Exception
                myException = ex

            End Try

        End If
    End Sub

#End Region

    Private Delegate Sub AddTheText(ByVal ctrToAdd As Control)

    ''' <summary>
    ''' Get the Login/pwd return value
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ftpCreate

        ''' <summary>
        ''' ResponseStream is this client's stream, so later reads through it continue the same
        ''' session that ftpLogin opened.
        ''' </summary>
        Private ftpTcpClient As TcpClient
        ' Get the response stream, which will be used to check file info
        Public ResponseStream As NetworkStream

        ''' <summary>
        ''' Each message holds the command sent, then the server's reply, then "/ ". After a
        ''' SocketException, ReturnPwdMessage holds the exception message instead and
        ''' ReturnNameMessage keeps whatever it had.
        ''' </summary>
        Public ReturnNameMessage As String
        Public ReturnPwdMessage As String


        ''' <summary>
        ''' Logs in over one connection: connect to the port given by the updatePort app setting,
        ''' discard the greeting, send USER and record the reply, then send PASS and record that
        ''' reply. Only SocketException is caught, so other failures, such as an IOException from a
        ''' stream read, reach the caller.
        ''' </summary>
        Public Sub ftpLogin(ByVal strName As String, ByVal strPWD As String, ByVal hostname As String)
            '1. login
            Try
                ' Create tcpClient handle to the update server's port (updatePort setting)
                ftpTcpClient = New TcpClient(hostname, CInt(System.Configuration.ConfigurationManager.AppSettings("updatePort")))

                ResponseStream = ftpTcpClient.GetStream()

                Dim sendBuffer As Byte()
                Dim Data As Byte()
                ' Read the server greeting that arrives on connect, before any command is sent
                Data = New [Byte](ftpTcpClient.ReceiveBufferSize) {}
                ' Data has ReceiveBufferSize + 1 elements because VB array bounds are inclusive,
                ' and each read fills at most ReceiveBufferSize of them.
                ResponseStream.Read(Data, 0, ftpTcpClient.ReceiveBufferSize)
                ' Form a format string
                Dim strSend As String = "USER " & strName & vbCrLf

                ' The command must be converted to the ASCII character format to send
                ' the server will read the ASCII code and then restore the command
                sendBuffer = Encoding.ASCII.GetBytes(strSend)

                ' Sends the command to the server
                ResponseStream.Write(sendBuffer, 0, sendBuffer.Length)

                Dim BufferSize As Integer = ftpTcpClient.ReceiveBufferSize

                Data = New [Byte](BufferSize) {} ' -  Get the FTP Response
                ' A single Read returns only what has arrived so far. GetString then decodes
                ' only the bytes that were read.
                Dim BytesRead As Integer = ResponseStream.Read(Data, 0, BufferSize)

                Dim strGet As String = System.Text.Encoding.ASCII.GetString(Data, 0, BytesRead)
                strGet += "/ "

                ReturnNameMessage = strSend + strGet

                ' Form a format string
                strSend = "PASS " & strPWD & vbCrLf

                ' The command must be converted to the ASCII character format to send
                ' the server will read the ASCII code and then restore the command
                Array.Clear(sendBuffer, 0, sendBuffer.Length)
                sendBuffer = System.Text.Encoding.ASCII.GetBytes(strSend)

                ' Sends the command to the server
                ResponseStream.Write(sendBuffer, 0, sendBuffer.Length)

                BufferSize = ftpTcpClient.ReceiveBufferSize

                Data = New [Byte](BufferSize) {} ' -  Get the FTP Response
                BytesRead = ResponseStream.Read(Data, 0, BufferSize)

                strGet = System.Text.Encoding.ASCII.GetString(Data, 0, BytesRead)
                strGet += "/ "

                ' Unlike ReturnNameMessage, the password message also ends with a line break.
                ReturnPwdMessage = strSend + strGet + vbCrLf


            Catch ex As SocketException

                ReturnPwdMessage = ex.Message

            End Try


        End Sub

    End Class

    Public Delegate Sub delOpenMeLogin()
    Public Delegate Sub delOpenMeLogin_Printing()
    Public Delegate Sub delkeepLooping()

End Class
