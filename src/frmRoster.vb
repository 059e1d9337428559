' Designer-side half of the roster form: it holds the form's buttons, panel and link labels,
' releases the designer's component container on dispose, and works out the Monday of the current
' week when the form is created. The date fields are set up in declaration order, each using the
' one before it, before the constructor calls InitializeComponent.
Imports JALRATIX.DAO.Staff
Imports JALRATIX.DAO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRoster
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base class dispose run even if releasing the components throws.
        Try
            ' disposing is False when called from a finalizer, so managed components are only
            ' released on an explicit Dispose.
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
    ''' WithEvents lets Handles clauses in the form's code attach to these controls' events.
    ''' </summary>
    Friend WithEvents btn_day_3_9 As System.Windows.Forms.Button
    Friend WithEvents btn_day_2_9 As System.Windows.Forms.Button
    Friend WithEvents btn_day_1_9 As System.Windows.Forms.Button
    Friend WithEvents pnl_10 As System.Windows.Forms.Panel
    Friend WithEvents btn_day_7_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_6_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_5_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_4_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_3_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_2_10 As System.Windows.Forms.Button
    Friend WithEvents btn_day_1_10 As System.Windows.Forms.Button
    Friend WithEvents lnkZoom_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkZoom_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSMS As System.Windows.Forms.Button

    Dim startDate As Integer
    Dim levelSelected As Integer
    ''' <summary>
    ''' Field initializers run before the constructor body and nothing has assigned startDate yet,
    ''' so it is 0 here and today is the current date.
    ''' </summary>
    Dim today As DateTime = DateTime.Today.AddDays(startDate)
    ''' <summary>
    ''' DayOfWeek counts Sunday as 0 and Monday as 1, so this is today's distance back to Monday.
    ''' For a Wednesday, (3 + 6) Mod 7 = 2, and for a Sunday it is 6.
    ''' </summary>
    Dim dayDiff As Integer = (today.DayOfWeek + 6) Mod 7
    ''' <summary>
    ''' On a Monday dayDiff is 0, so monday equals today.
    ''' </summary>
    Dim monday As Date = today.AddDays(-dayDiff)
    Dim staffDAO As New staffDAOImpl

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls, so none of them exist before this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
