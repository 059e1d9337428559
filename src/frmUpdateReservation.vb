' Windows Forms dialog whose constructor builds its controls and whose Dispose frees them; booking
' and date values live on the class and are shared by every instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUpdateReservation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally, so the base form is still disposed if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblTheBookingTime As System.Windows.Forms.Label

    Public Shared bookingID As Integer
    Public Shared theYear As Integer
    Public Shared theMonth As Integer
    Public Shared theDay As Integer
    Private levelSelected As Integer
    ''' <summary>
    ''' Starts empty rather than Nothing before any time is chosen.
    ''' </summary>
    Private timeSelected As String = String.Empty
    Private tableNumber As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
