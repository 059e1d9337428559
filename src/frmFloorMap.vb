' Declares a Windows Forms window class: its constructor runs the designer setup, its Dispose
' override releases the component container before the base form, and its fields hold the controls
' and a few working values for the window.
Imports System.ComponentModel
Imports JALRATIX.Model.Entity
Imports JALRATIX.ApplicationConstant.CSSApplicationConstants
Imports JALRATIX.Model

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFloorMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Calls InitializeComponent before returning, so whatever setup it performs is done before any
    ''' caller touches the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' Components are released only on explicit disposal (disposing True), and only if the
            ' container was created.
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
    ''' WithEvents lets Handles clauses bind to these controls' events. Friend makes them reachable
    ''' from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents tbl23 As System.Windows.Forms.Button
    Friend WithEvents tbl24 As System.Windows.Forms.Button
    Friend WithEvents tbl25 As System.Windows.Forms.Button
    Friend WithEvents tbl26 As System.Windows.Forms.Button
    Friend WithEvents tbl27 As System.Windows.Forms.Button
    Friend WithEvents tbl28 As System.Windows.Forms.Button
    Friend WithEvents tbl29 As System.Windows.Forms.Button
    Friend WithEvents tbl30 As System.Windows.Forms.Button
    Friend WithEvents btnRight As System.Windows.Forms.Button
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lnkSaveAs As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboMaps As System.Windows.Forms.ComboBox
    Friend WithEvents lnkDeleteMap As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    Private buttonSelected As Integer = 0
    ''' <summary>
    ''' Each form instance creates its own DAO object when the form is constructed.
    ''' </summary>
    Dim optionDAO As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
    ''' <summary>
    ''' This is a separate Button created at construction, not one of the controls declared above.
    ''' </summary>
    Dim theButton As New Button
    ''' <summary>
    ''' Both coordinates start at 0, and drag1 starts False, until assigned.
    ''' </summary>
    Dim ptX1, ptY1 As Integer
    Dim drag1 As Boolean

    ''' <summary>
    ''' Defaults to 0 until something assigns it.
    ''' </summary>
    Dim levelSelected As Integer

End Class
