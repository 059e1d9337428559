<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFloorReservation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' This stays 0 until a table is chosen, because Integer fields start at zero; a check for "no
    ''' table yet" must treat 0 that way.
    ''' </summary>
    Dim tableNumber As Integer
    ''' <summary>
    ''' This starts at 0 like tableNumber and keeps that value until a level is picked.
    ''' </summary>
    Dim levelSelected As Integer
    ''' <summary>
    ''' This starts as an empty string rather than Nothing, so string calls on it do not throw
    ''' before a time has been chosen.
    ''' </summary>
    Dim timeSelected As String = ""

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' MyBase.New has to be the first statement here. Every control field above is Nothing
        ' until InitializeComponent has run, so any code that touches a control belongs after that
        ' call.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, so managed components
            ' must not be touched then. components stays Nothing when the form holds nothing that
            ' registers with a container, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally so the base form still releases its window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
