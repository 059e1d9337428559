Imports System.IO.Ports
Imports System.Text.RegularExpressions

''' <summary>
''' Weighs a scale product. mainFunctions.getWeight sets the product, its price per kg and its
''' tare (initialWeight), shows this dialog and then reads mainFunctions.weightProduct and
''' weightTotal; an empty weightProduct means no weight was taken. The weight is typed in or read
''' from the scale on the serial port set in the POS options.
''' </summary>
Public Class frmGetWeight

    Public Shared initialWeight As Double = 0
    Public Shared t_productDescription As String = ""
    Public Shared t_productTotal As Double = 0

    Dim mainFunctions As New JALRATIX.Common.mainFunctions

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmGetWeight_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmGetWeight_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = t_productDescription
        lblPrice.Text = String.Format("{0:C}", t_productTotal)
        lblTare.Text = CStr(initialWeight)
        Me.AcceptButton = btnOK
        t_weight.Select()
    End Sub

    Private Sub t_weight_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_weight.KeyPress
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    ''' <summary>
    ''' The weight less the tare, or 0 when the box holds no number.
    ''' </summary>
    Function netWeight() As Double
        Try
            Return CDbl(t_weight.Text) - initialWeight
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub t_weight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_weight.TextChanged
        lblTotal.Text = String.Format("{0:C}", Math.Round(netWeight() * t_productTotal, 2))
    End Sub

    ''' <summary>
    ''' Asks the scale for a weight (W and a carriage return) and takes the first number it sends
    ''' back, in kg.
    ''' </summary>
    Private Sub btnReadScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadScale.Click
        Dim simplyTouchDAO As New DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim scaleSettings As List(Of DTO.SimplyTouchForTakeaway.scaleSettingsDTO) = simplyTouchDAO.getScaleSettings()
        If scaleSettings.Count = 0 OrElse scaleSettings(0).t_portNameProperty = "" Then
            frmInformation.lblInformation.Text = "No scale port is set in 'POS OPTIONS'." & vbNewLine & "Please type the weight instead."
            frmInformation.ShowDialog()
            Exit Sub
        End If

        Dim scale As DTO.SimplyTouchForTakeaway.scaleSettingsDTO = scaleSettings(0)
        Try
            Using port As New SerialPort(scale.t_portNameProperty, CInt(scale.t_baudRateProperty), CType(CInt(scale.t_parityProperty), Parity), CInt(scale.t_dataBitsProperty), CType(CInt(scale.t_stopBitsProperty), StopBits))
                port.ReadTimeout = CInt(scale.t_readTimeoutProperty)
                port.WriteTimeout = CInt(scale.t_writeTimeoutProperty)
                port.Open()
                port.Write("W" & vbCr)
                System.Threading.Thread.Sleep(500)
                Dim reply As String = port.ReadExisting()
                Dim theNumber As Match = Regex.Match(reply, "\d+([.,]\d+)?")
                If theNumber.Success Then
                    t_weight.Text = theNumber.Value.Replace(",", ".")
                Else
                    frmInformation.lblInformation.Text = "The scale did not send a weight. Please try again" & vbNewLine & "or type the weight instead."
                    frmInformation.ShowDialog()
                End If
            End Using
        Catch ex As Exception
            frmInformation.lblInformation.Text = "Could not read the scale on " & scale.t_portNameProperty & "." & vbNewLine & "Please type the weight instead."
            frmInformation.ShowDialog()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The cart adds weightTotal to the product's own price, so weightTotal is the weighed price
    ''' less that price: 0.5 kg at $12.00 gives a line of $6.00 and a weightTotal of -$6.00.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim net As Double = netWeight()
        If net <= 0 Then
            frmInformation.lblInformation.Text = "Please enter a weight greater than the tare (" & initialWeight & " kg)."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        JALRATIX.Common.mainFunctions.weightProduct = Format(net, "0.000") & " kg @ " & String.Format("{0:C}", t_productTotal) & "/kg"
        JALRATIX.Common.mainFunctions.weightTotal = Math.Round(net * t_productTotal, 2) - t_productTotal
        Me.Close()
    End Sub
End Class
