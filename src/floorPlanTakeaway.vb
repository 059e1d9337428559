' Part of a Windows Forms form that declares three buttons, disposal of its component container,
' and private state for a last-clicked button, barcode text, a background worker and open orders.
Imports System.Collections.Generic
Imports System.Linq
Imports ADODB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class floorPlanTakeaway
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees the base form is disposed even if releasing components throws.
        Try
            ' Components are released only on explicit disposal, and only when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tbl75 As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRecallTA As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts as an unparented Button, so it is never Nothing.
    ''' </summary>
    Private lastClickedBtn As New Button
    Private barcodeData As String

    Dim barcodeFlag As Object = 0
    Dim _worker As System.ComponentModel.BackgroundWorker
    Dim openOrderDTO As New List(Of DTO.Order.openOrders)

End Class
