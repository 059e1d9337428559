' Holds this form's designer-declared controls and a set of Shared fields for customer, delivery,
' cart, voucher and note data, plus a background routine that polls for new bookings and syncs
' accounts. The shared fields belong to the class, so every part of the program that reads
' frmMain's fields sees the same values. BackgroundWorker1_DoWork runs off the UI thread. Each
' pass pauses, then acts only in the first seconds of a minute.
Imports ADODB
Imports JALRATIX.DTO.Adjustment
Imports JALRATIX.DTO.Tables
Imports JALRATIX.DTO.Splitting
Imports System.Threading
Imports Tyro.ECR
Imports System.IO.Ports
Imports Microsoft.VisualBasic
Imports JALRATIX.DTO.Posting
Imports JALRATIX.DTO.Product
Imports System.Threading.Timer
Imports JALRATIX.DTO.Customer
Imports System.Xml.Serialization
Imports Microsoft.SqlServer.Management.Smo
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the form's Handles clauses attach to these controls' events. Swapping a
    ''' control instance rewires those handlers automatically.
    ''' </summary>
    Friend WithEvents tillExpenseNote_Button13 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents chkMaximise As System.Windows.Forms.CheckBox
    Friend WithEvents btn3_Discount As System.Windows.Forms.Button
    Friend WithEvents btnOnlinePayment As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents panelToHideMainForm As System.Windows.Forms.Panel
    Friend WithEvents panelToHideFloor As System.Windows.Forms.Panel
    Friend WithEvents btn100Dollars_2 As System.Windows.Forms.Button
    Friend WithEvents btn100Dollars As System.Windows.Forms.Button
    Friend WithEvents pnlHideKeyboardCustomize As System.Windows.Forms.Panel
    Friend WithEvents pnlHideSplit As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents panelToHidePayTable As System.Windows.Forms.Panel
    Friend WithEvents presetDiscount2 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount8 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount7 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount6 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount12 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount4 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount1 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents presetDiscount10 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount9 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount5 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount11 As System.Windows.Forms.Button
    Friend WithEvents presetDiscount3 As System.Windows.Forms.Button
    Friend WithEvents btnCancelDiscountForTA As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_10 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_9 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_5 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_11 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_3 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_2 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_8 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_7 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_6 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_12 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_4 As System.Windows.Forms.Button
    Friend WithEvents btnReasonTill_1 As System.Windows.Forms.Button
    Friend WithEvents btnCalculatorEqual As System.Windows.Forms.Button
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents btnReservationDown As System.Windows.Forms.Button
    Friend WithEvents btnReservationUp As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button44 As System.Windows.Forms.Button

   ''' <summary>
   ''' Shared, so one value is kept for the whole process rather than one per form. It starts as an
   ''' empty string, not Nothing.
   ''' </summary>
   Public Shared customerActualName As String = ""
    Public Shared customerName As String = ""
    ''' <summary>
    ''' The field has the same name as its element type, cartDTO. Code in this class that writes
    ''' cartDTO can mean either the list or the type, depending on context.
    ''' </summary>
    Public Shared cartDTO As New List(Of cartDTO)
    ''' <summary>
    ''' Declared WithEvents so the SMO Backup object's events can be handled by methods that use
    ''' Handles oBackup.
    ''' </summary>
    Private WithEvents oBackup As Microsoft.SqlServer.Management.Smo.Backup

    Public Shared deliveryAdd1 As String = ""
    Public Shared deliveryAdd2 As String = ""
    Public Shared deliveryAdd3 As String = ""
    Public Shared postalAdd2 As String = ""
    Public Shared postalAdd3 As String = ""
    Public Shared t_notes As String = ""

    ''' <summary>
    ''' Integer fields used as state flags start at 0 until other code sets them.
    ''' </summary>
    Public Shared TableTakeawaySelected As Integer = 0
    Public Shared selectCustomer As Integer = 0

    'xxx for eftpos
    Public Shared EFTPOSDetails As String = ""
    Public Shared discountNote As String = ""
    'this ia for item note
    Public Shared appendItem As String = ""

    Public Shared customerDiscount As Integer = 0

    Public Shared voucherToUse As New List(Of voucherToUseDTO)
    Public Shared floorMapAlreadySet As Integer = 0
    Public Shared x_returnedCartDTO As New cartDTO

    ''' <summary>
    ''' BackgroundWorker raises DoWork on a thread-pool thread, so code here must not touch the
    ''' form's controls directly.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork


        ' A one-second pause before the clock is checked.
        Dim timer As Integer = 1000

        Thread.Sleep(timer)


        ' Only seconds 1 to 5 pass. Second 0 is excluded. For example, 14:07:03 passes, while
        ' 14:07:00 and 14:07:06 do nothing.
        If Date.Now.Second > 0 And Date.Now.Second <= 5 Then

            ' Accounts are synced only when the minute is 0. For example, at 14:00:03 both the
            ' sync and the booking check run, while at 14:07:03 only the booking check runs.
            If Date.Now.Minute = 0 Then

                onlineDAO.syncAccounts()

                ' The 60-second pause follows the account sync, so the booking check that comes
                ' after it runs about a minute later.
                Thread.Sleep(60000)
            Else

            End If

            ' Runs on every pass that falls inside the 1-to-5-second window. The 5-second pause
            ' after it moves the clock past second 5, so a later pass in the same minute finds the
            ' window closed.
            checkForNewAppBookings()
            Thread.Sleep(5000)
        Else

        End If


    End Sub
    ''' <summary>
    ''' Initialised with String.Empty, like the other note fields, so readers never get Nothing.
    ''' </summary>
    Public Shared deletedNote As String = String.Empty
End Class
