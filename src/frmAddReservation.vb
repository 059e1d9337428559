' Holds the designer-managed half of a Windows Form: its control fields, a Dispose override that
' frees the designer's component container, and a constructor that builds the controls before
' keeping a reference to the t_name text box. The table ID, date parts, hour, starting time and
' customer search value are Shared, so they belong to the class rather than to any one form.
' Outside code can set them before or while a form is open, and every instance reads the same
' single copy.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddReservation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the container throws, so
        ' the form's own window and controls are still released.
        Try
            ' The container is disposed only on an explicit Dispose call, when disposing is True,
            ' and not from finalization. The Nothing check covers a form whose designer created no
            ' components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the buttons WithEvents lets handler methods attach to their events through Handles
    ''' clauses, without explicit AddHandler calls.
    ''' </summary>
    Friend WithEvents delivery_Button9 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button19 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button1 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button16 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button31 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button5 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button32 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button10 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button33 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button18 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button34 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button15 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button35 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button4 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button36 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button11 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button37 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button17 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button38 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button14 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button39 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button3 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button28 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button12 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button27 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button26 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button25 As System.Windows.Forms.Button
    Friend WithEvents delivery_Button13 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents t_notes As System.Windows.Forms.TextBox
    Friend WithEvents lblFullDate As System.Windows.Forms.Label
    Friend WithEvents chAddToCustomers As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Because these are Shared, opening a second form does not reset them, and values set for one
    ''' reservation stay in place until something overwrites them.
    ''' </summary>
    Public Shared tableID, t_year, t_month, t_day As Integer
    ''' <summary>
    ''' As a Double, the hour can carry a fractional part that an Integer would drop.
    ''' </summary>
    Public Shared t_hour As Double
    Public Shared t_starting_time As String
    Public Shared t_customer_search As Integer
    ''' <summary>
    ''' This stores a reference to an existing TextBox, so reading or changing txt acts directly on
    ''' that same control.
    ''' </summary>
    Dim txt As TextBox

    Public Sub New()
        InitializeComponent()
        ' This runs after InitializeComponent, so txt picks up whatever control
        ' InitializeComponent assigned to t_name. Before that call, t_name could still be Nothing.
        txt = t_name
    End Sub

End Class
