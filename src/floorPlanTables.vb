Imports System.Windows.Forms.Application
Imports System.Data.SqlClient
Imports System.Net.Mail

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class floorPlanTables
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Dispose run even if disposing the component container
        ' throws, so the form's own window handle and child controls are still released.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is only touched on an explicit
            ' Dispose. components stays Nothing unless the designer added a component that needs
            ' it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This always runs, even if disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tabtbl109 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl133 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl119 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl146 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl145 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl120 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl134 As System.Windows.Forms.Button
    Friend WithEvents Tabtbl108 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button


    ''' <summary>
    ''' This starts as a detached Button that sits on no panel, so its properties can be read before
    ''' any table is clicked without a Nothing check. It also matches no table button until it is
    ''' replaced.
    ''' </summary>
    Private lastClickedBtn As New Button


    ''' <summary>
    ''' This is 0 until code assigns a level. Any check on it made before a level button is clicked
    ''' sees that 0.
    ''' </summary>
    Private levelSelected As Integer


    ''' <summary>
    ''' InitializeComponent must run first. Every WithEvents control field is Nothing until it is
    ''' assigned there, and only that assignment attaches the Handles-clause event handlers.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
