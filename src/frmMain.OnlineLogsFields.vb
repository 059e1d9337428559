' Declares, as part of the frmMain form class, the control fields for a screen whose names end in
' _OnlineLogs, plus a few iTakeOut controls. The fields come in four numbered groups, suffixes _1
' to _4, and each group has the same set of panels, labels and a reprint button, so code that
' fills one group can be repeated for the others by changing the suffix. Navigation, refresh and
' close buttons sit outside the groups. No field is assigned in this file, so each holds Nothing
' until a control object is stored in it.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.Drawing.Printing
Imports System.Net.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets a method with a Handles clause for these buttons receive their events, and
    ''' storing a new control in the field moves those handlers to it. Friend lets any code in the
    ''' same assembly reach the fields.
    ''' </summary>
    Friend WithEvents btnNext_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents btnPrevious_OnlineLogs As System.Windows.Forms.Button
    ''' <summary>
    ''' Group 4 has two panels, four lbl_ value labels, three plainly numbered labels, a reprint
    ''' button, an invoice label and an unlabelled lbl_4. Groups 3, 2 and 1 below repeat this shape.
    ''' </summary>
    Friend WithEvents Panel10_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents Panel11_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents lbl_printer_id_4_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_time_4_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_sent_by_4_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_printer_4_OnlineLogs As System.Windows.Forms.Label
    ''' <summary>
    ''' The plain LabelNNN numbers do not follow the group suffixes. Find each one by its place in
    ''' its group, not by its number.
    ''' </summary>
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents btnReprint_4_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents lbl_inv_4_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_4_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents Panel8_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents Panel9_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents lbl_printer_id_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_time_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_sent_by_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_printer_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents btnReprint_3_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents lbl_inv_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_3_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents Panel6_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents Panel7_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents lbl_printer_id_2_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_time_2_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_sent_by_2_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_printer_2_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents btnReprint_2_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents lbl_inv_2_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_2_OnlineLogs As System.Windows.Forms.Label
    ''' <summary>
    ''' The refresh button is declared between group 2 and group 1 and belongs to neither.
    ''' </summary>
    Friend WithEvents btnRefresh_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents Panel4_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents Panel5_OnlineLogs As System.Windows.Forms.Panel
    Friend WithEvents lbl_printer_id_1_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_time_1_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_sent_by_1_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_printer_1_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents btnReprint_1_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents lbl_inv_1_OnlineLogs As System.Windows.Forms.Label
    Friend WithEvents lbl_1_OnlineLogs As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields have no _OnlineLogs suffix, so their names give no sign of which screen uses
    ''' them.
    ''' </summary>
    Friend WithEvents btnClose_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lnkiTakeOutSample As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkiTakeOut As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCloseiTakeOut As System.Windows.Forms.Button
    ''' <summary>
    ''' The print buttons are declared apart from the reprint buttons, with one for each of groups
    ''' 4, 3 and 2.
    ''' </summary>
    Friend WithEvents btnPrint_4_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents btnPrint_3_OnlineLogs As System.Windows.Forms.Button
    Friend WithEvents btnPrint_2_OnlineLogs As System.Windows.Forms.Button
End Class
