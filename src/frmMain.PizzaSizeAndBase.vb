' Keeps a running extra-charge total for the custom pizza screen as its option radio buttons are
' checked and unchecked. Each handler reads the price written into its own button text between
' "($" and ")." and adds it to the amount shown in lblExtraCharges_CustomPizza, or subtracts it.
' That label is the only place the total is stored, and the handler then rewrites it in currency
' format. Radio buttons in one container raise CheckedChanged on both the button losing its check
' and the button gaining it, so a switch subtracts the old price and adds the new one. While
' barcodeFlag is 1, every handler skips pricing and calls enterKeyPressed instead.
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Tyro.Integ
Imports System.Data.OleDb
Imports System.Timers
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Custom Pizza "
#Region "radio Buttons"
    ''' <summary>
    ''' Both arithmetic lines convert the label text to Double implicitly, so the label must hold
    ''' text that converts to a number before this runs. With Option Strict off, String + Double
    ''' adds numerically rather than concatenating, and String - Double subtracts.
    ''' </summary>
    Private Sub rd1_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd1_CustomPizza.CheckedChanged
        ' In barcode input mode, checking or unchecking an option leaves the charges untouched and
        ' passes control to enterKeyPressed.
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else


            ' Stays 0 when the button text has no price marker. Such buttons then change only the
            ' label's formatting, not the total.
            Dim number As Double

            If rd1_CustomPizza.Text.Contains("($") And rd1_CustomPizza.Text.Contains(").") Then
                ' Takes the text between "($" and ")."; "Olives
                ' ($1.50)." yields "1.50". The implicit conversion to Double throws here if that
                ' text is not numeric, and this line sits outside the Try below.
                number = rd1_CustomPizza.Text.Substring(rd1_CustomPizza.Text.IndexOf("($") + 2, rd1_CustomPizza.Text.IndexOf(").") - (rd1_CustomPizza.Text.IndexOf("($") + 2))
                ' The checked and unchecked branches mirror each other. With the label at $2.00,
                ' checking "Olives ($1.50)." gives 3.5, and unchecking it later brings the total
                ' back to 2.
                If rd1_CustomPizza.Checked = True Then
                    ' Checking one of the first four options also sets lblHalf_CustomPizza to zero
                    ' currency. The handlers for rd6 to rd10 do not touch it.
                    lblHalf_CustomPizza.Text = String.Format("{0:C}", 0)
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            ' Reformats the raw sum for display, for example 3.5 becomes "$3.50" under a US
            ' culture. If the text cannot be converted, the exception is swallowed and the label
            ' keeps whatever the arithmetic produced.
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd1_CustomPizza_CheckedChanged, including resetting
    ''' lblHalf_CustomPizza to zero when checked.
    ''' </summary>
    Private Sub rd2_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd2_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd2_CustomPizza.Text.Contains("($") And rd2_CustomPizza.Text.Contains(").") Then
                ' IndexOf finds the first occurrence of each marker. If ")." comes before "($" in
                ' the text, the computed length is negative and Substring throws outside any Try.
                number = rd2_CustomPizza.Text.Substring(rd2_CustomPizza.Text.IndexOf("($") + 2, rd2_CustomPizza.Text.IndexOf(").") - (rd2_CustomPizza.Text.IndexOf("($") + 2))
                If rd2_CustomPizza.Checked = True Then
                    lblHalf_CustomPizza.Text = String.Format("{0:C}", 0)
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    ' Fires when another button in the same group takes the check, which removes
                    ' this option's price before the new one is added.
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd1_CustomPizza_CheckedChanged, including resetting
    ''' lblHalf_CustomPizza to zero when checked.
    ''' </summary>
    Private Sub rd3_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd3_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd3_CustomPizza.Text.Contains("($") And rd3_CustomPizza.Text.Contains(").") Then
                number = rd3_CustomPizza.Text.Substring(rd3_CustomPizza.Text.IndexOf("($") + 2, rd3_CustomPizza.Text.IndexOf(").") - (rd3_CustomPizza.Text.IndexOf("($") + 2))
                If rd3_CustomPizza.Checked = True Then
                    lblHalf_CustomPizza.Text = String.Format("{0:C}", 0)
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd1_CustomPizza_CheckedChanged, including resetting
    ''' lblHalf_CustomPizza to zero when checked.
    ''' </summary>
    Private Sub rd4_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd4_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd4_CustomPizza.Text.Contains("($") And rd4_CustomPizza.Text.Contains(").") Then
                number = rd4_CustomPizza.Text.Substring(rd4_CustomPizza.Text.IndexOf("($") + 2, rd4_CustomPizza.Text.IndexOf(").") - (rd4_CustomPizza.Text.IndexOf("($") + 2))
                If rd4_CustomPizza.Checked = True Then
                    lblHalf_CustomPizza.Text = String.Format("{0:C}", 0)
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same as the earlier handlers except that checking this option leaves lblHalf_CustomPizza
    ''' unchanged, so any half charge already shown stays.
    ''' </summary>
    Private Sub rd6_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd6_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd6_CustomPizza.Text.Contains("($") And rd6_CustomPizza.Text.Contains(").") Then
                number = rd6_CustomPizza.Text.Substring(rd6_CustomPizza.Text.IndexOf("($") + 2, rd6_CustomPizza.Text.IndexOf(").") - (rd6_CustomPizza.Text.IndexOf("($") + 2))
                If rd6_CustomPizza.Checked = True Then
                    ' Adds the parsed price straight onto the displayed total, and only the
                    ' extra-charges label changes.
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd6_CustomPizza_CheckedChanged, with lblHalf_CustomPizza left
    ''' unchanged.
    ''' </summary>
    Private Sub rd7_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd7_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd7_CustomPizza.Text.Contains("($") And rd7_CustomPizza.Text.Contains(").") Then
                number = rd7_CustomPizza.Text.Substring(rd7_CustomPizza.Text.IndexOf("($") + 2, rd7_CustomPizza.Text.IndexOf(").") - (rd7_CustomPizza.Text.IndexOf("($") + 2))
                If rd7_CustomPizza.Checked = True Then
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            ' A failed conversion leaves the unformatted number in the label. The next handler
            ' still converts it, because plain numeric text parses to Double.
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd6_CustomPizza_CheckedChanged, with lblHalf_CustomPizza left
    ''' unchanged.
    ''' </summary>
    Private Sub rd8_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd8_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd8_CustomPizza.Text.Contains("($") And rd8_CustomPizza.Text.Contains(").") Then
                number = rd8_CustomPizza.Text.Substring(rd8_CustomPizza.Text.IndexOf("($") + 2, rd8_CustomPizza.Text.IndexOf(").") - (rd8_CustomPizza.Text.IndexOf("($") + 2))
                If rd8_CustomPizza.Checked = True Then
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd6_CustomPizza_CheckedChanged, with lblHalf_CustomPizza left
    ''' unchanged.
    ''' </summary>
    Private Sub rd9_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd9_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd9_CustomPizza.Text.Contains("($") And rd9_CustomPizza.Text.Contains(").") Then
                number = rd9_CustomPizza.Text.Substring(rd9_CustomPizza.Text.IndexOf("($") + 2, rd9_CustomPizza.Text.IndexOf(").") - (rd9_CustomPizza.Text.IndexOf("($") + 2))
                If rd9_CustomPizza.Checked = True Then
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pricing steps as rd6_CustomPizza_CheckedChanged, with lblHalf_CustomPizza left
    ''' unchanged. A new option added to the group needs its own copy of this handler, with its
    ''' button text following the "($price)." pattern.
    ''' </summary>
    Private Sub rd10_CustomPizza_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rd10_CustomPizza.CheckedChanged
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else

            Dim number As Double
            If rd10_CustomPizza.Text.Contains("($") And rd10_CustomPizza.Text.Contains(").") Then
                number = rd10_CustomPizza.Text.Substring(rd10_CustomPizza.Text.IndexOf("($") + 2, rd10_CustomPizza.Text.IndexOf(").") - (rd10_CustomPizza.Text.IndexOf("($") + 2))
                If rd10_CustomPizza.Checked = True Then
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text + number
                Else
                    ' If this option is unchecked without having been counted, for example after
                    ' the label was reset elsewhere, the total drops by its price and can go below
                    ' zero.
                    lblExtraCharges_CustomPizza.Text = lblExtraCharges_CustomPizza.Text - number

                End If
            End If
            Try
                lblExtraCharges_CustomPizza.Text = String.Format("{0:C}", CDbl(lblExtraCharges_CustomPizza.Text))
            Catch ex As Exception

            End Try
        End If
    End Sub
#End Region
#End Region

End Class
