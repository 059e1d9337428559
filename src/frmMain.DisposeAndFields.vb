<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is touched only when disposing is True, meaning an explicit Dispose
            ' call and not finalization. It can also be Nothing when no designer component needed
            ' one, so both checks are required before calling it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs after the container is released. The base Form then tears down its window
            ' handle and the child controls it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' created in frmMain.ControlCreation.Designer.vb
    Friend WithEvents Button29 As System.Windows.Forms.Button
    ''' <summary>
    ''' Because these fields are declared WithEvents, any Handles clause in another part of frmMain
    ''' is wired to whatever instance the field holds. Assigning a new control to the field unhooks
    ''' the old instance's handlers and hooks the new one, so replacing a control keeps its event
    ''' wiring.
    ''' </summary>
    Friend WithEvents GroupBoxAdvanced As System.Windows.Forms.GroupBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents addNewCustomer_Button1 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button10 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button15 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button16 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button18 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button19 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button20 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button21 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button22 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button23 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button24 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button31 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button32 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button33 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button34 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button35 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button40 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button41 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button5 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button6 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button7 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button8 As System.Windows.Forms.Button
    Friend WithEvents addNewCustomer_Button9 As System.Windows.Forms.Button
    Friend WithEvents btnAccount As System.Windows.Forms.Button
    Friend WithEvents btnCash As System.Windows.Forms.Button
    Friend WithEvents btnEftpos As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btn_1_i As System.Windows.Forms.Button
    Friend WithEvents btn_4_i As System.Windows.Forms.Button
    Friend WithEvents btn_5_i As System.Windows.Forms.Button
    Friend WithEvents btn_6_i As System.Windows.Forms.Button
    Friend WithEvents btn_9_i As System.Windows.Forms.Button
    Friend WithEvents lnkPopulateStreets As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkValidate As System.Windows.Forms.LinkLabel
    ' created in frmMain.Designer.vb
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents btnAwayDessert As System.Windows.Forms.Button
    Friend WithEvents btnAwayEntree As System.Windows.Forms.Button
    Friend WithEvents btnAwayMains As System.Windows.Forms.Button
    Friend WithEvents btnFirstPage As System.Windows.Forms.Button
    Friend WithEvents btnNextPage As System.Windows.Forms.Button
    Friend WithEvents btn_0 As System.Windows.Forms.Button
    Friend WithEvents btn_1 As System.Windows.Forms.Button
    Friend WithEvents btn_2 As System.Windows.Forms.Button
    Friend WithEvents btn_3 As System.Windows.Forms.Button
    Friend WithEvents btn_4 As System.Windows.Forms.Button
    Friend WithEvents btn_5 As System.Windows.Forms.Button
    Friend WithEvents btn_6 As System.Windows.Forms.Button
    Friend WithEvents btn_7 As System.Windows.Forms.Button
    Friend WithEvents btn_8 As System.Windows.Forms.Button
    Friend WithEvents btn_9 As System.Windows.Forms.Button
    Friend WithEvents btn_Dot As System.Windows.Forms.Button
    Friend WithEvents btn_P10 As System.Windows.Forms.Button
    Friend WithEvents btn_P11 As System.Windows.Forms.Button
    Friend WithEvents btn_P12 As System.Windows.Forms.Button
    Friend WithEvents btn_P3 As System.Windows.Forms.Button
    Friend WithEvents btn_P4 As System.Windows.Forms.Button
    Friend WithEvents btn_P5 As System.Windows.Forms.Button
    Friend WithEvents btn_P6 As System.Windows.Forms.Button
    Friend WithEvents btn_P7 As System.Windows.Forms.Button
    Friend WithEvents btn_P8 As System.Windows.Forms.Button
    Friend WithEvents btn_P9 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_10 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_15 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_20 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_23 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_24 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_25 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_26 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_27 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_28 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_29 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_30 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_31 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_32 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_33 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_34 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_35 As System.Windows.Forms.Button
    Friend WithEvents btn_pro_5 As System.Windows.Forms.Button
    Friend WithEvents customize_btnFree As System.Windows.Forms.Button
    Friend WithEvents customize_lnkLong As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' showFloorMap resets this label's Text to "Description" every time the floor is shown, so any
    ''' text put here is lost when the floor view returns.
    ''' </summary>
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents lblTapNumber As System.Windows.Forms.Label
    Friend WithEvents panelEmailTop As System.Windows.Forms.Panel
    ''' <summary>
    ''' This panel is never hidden by setting Visible. showFloorMap moves it to (5000, 5000)
    ''' whenever its Y is below 1000, so any code that shows it must place it with a Y under 1000,
    ''' or it will not be moved away when the floor is shown.
    ''' </summary>
    Friend WithEvents xPanel_Customize As System.Windows.Forms.Panel

End Class
