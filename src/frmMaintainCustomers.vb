' Declares the controls and per-form state of a Windows form, including favourite buttons, date
' combo boxes, a sales grid and export links. The shared fields hold a customer ID and a returned
' product number and price as one value per class, not per form. Dispose releases the designer's
' component container before the base form cleans up.
Imports JALRATIX.Common
Imports JALRATIX.DAO
Imports JALRATIX.Entities
Imports System.Data.SqlClient
Imports Microsoft.Office.Core
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMaintainCustomers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any handler bound with a Handles clause on one of these fields is
    ''' attached automatically whenever the field is assigned a control.
    ''' </summary>
    Friend WithEvents btn_fav_3 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_6 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_5 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_4 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_9 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_8 As System.Windows.Forms.Button
    Friend WithEvents btn_fav_7 As System.Windows.Forms.Button
    Friend WithEvents pnlFavorites As System.Windows.Forms.Panel
    Friend WithEvents t_since As System.Windows.Forms.ComboBox
    Friend WithEvents t_company As System.Windows.Forms.TextBox
    Friend WithEvents lnkExportCompany As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPoints As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPoints As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lnkPointReport As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkExportCompanyExcel As System.Windows.Forms.LinkLabel
    Friend WithEvents dgSales As System.Windows.Forms.DataGridView
    Friend WithEvents t_year As System.Windows.Forms.ComboBox
    Friend WithEvents t_month As System.Windows.Forms.ComboBox
    Friend WithEvents t_day As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lnkDuplicate As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btniTakeOut As System.Windows.Forms.Button
    Friend WithEvents lnkLastOrderLoyalty As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' Each form instance builds its own helper and data-access object when it is constructed.
    ''' </summary>
    Dim mainFunctions As New mainFunctions()
    Dim customerDAO As New Customer.CustomerDAOImpl()
    ''' <summary>
    ''' Shared, so the value can be read or set from outside as frmMaintainCustomers.customerID
    ''' without an instance, and it persists after a form closes.
    ''' </summary>
    Public Shared customerID As Integer
    Dim barcodeData As String
    ''' <summary>
    ''' With no As clause, this field is typed Object and starts out holding the Integer 0, since
    ''' type inference does not apply to fields.
    ''' </summary>
    Dim barcodeFlag = 0
    Public Shared returnProductNumber As Integer
    Public Shared returnItemPrice As Double

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed container
            ' is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
