' A dialog edits five numeric values for one staff member, identified by the shared staffID that
' the caller sets before the form opens. On load it reads the stored values through staffDAOImpl
' and fills the five boxes in order, leaving "0" in any box the list doesn't reach. On save it
' reads all five boxes back in the same order, turning blank boxes into 0.0, and writes them as
' one list. Every box filters keystrokes through mainFunctions.checkIfNumberIsDouble, and Escape,
' Cancel or a completed save close the form.
Imports JALRATIX.DAO.Staff

Public Class frmAdvancesWages

    Dim mainFunctions As New Common.mainFunctions()
    ''' <summary>
    ''' Shared, so it holds one value for every instance of this form; load and save both key their
    ''' data access on it, so it must be set before the form is shown.
    ''' </summary>
    Public Shared staffID As Integer

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Marking the key handled stops Escape from being processed further once the form is
        ' closing.
        If e.KeyChar = ChrW(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub
#Region "Handling Textbox Color"

    Private Sub t_level1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level1.GotFocus
        ' The focused box turns blue and selects its whole content, so typing replaces the old
        ' value instead of appending to it.
        t_level1.BackColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_level1.SelectAll()
    End Sub

    Private Sub t_level1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level1.LostFocus
        ' Leaving a box puts back the neutral grey used by all five boxes.
        t_level1.BackColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub
    Private Sub t_level2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level2.GotFocus
        t_level2.BackColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_level2.SelectAll()
    End Sub

    Private Sub t_level2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level2.LostFocus
        t_level2.BackColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    Private Sub t_level3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level3.GotFocus
        t_level3.BackColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_level3.SelectAll()
    End Sub

    Private Sub t_level3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level3.LostFocus
        t_level3.BackColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    Private Sub t_level4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level4.GotFocus
        t_level4.BackColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_level4.SelectAll()
    End Sub

    Private Sub t_level4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level4.LostFocus
        t_level4.BackColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    Private Sub t_level5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level5.GotFocus
        t_level5.BackColor = Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_level5.SelectAll()
    End Sub

    Private Sub t_level5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_level5.LostFocus
        t_level5.BackColor = Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub
#End Region


    Private Sub t_level1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_level1.KeyPress
        ' All five boxes share this one key filter, which limits what can be typed before
        ' btnSave_Click converts the text with CDbl.
        Call mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_level2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_level2.KeyPress
        Call mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_level3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_level3.KeyPress
        Call mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_level4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_level4.KeyPress
        Call mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub
    Private Sub t_level5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_level5.KeyPress
        Call mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub frmUpdateiTakeOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' This local instance shadows the form-level field; any failure while setting the icon
            ' is swallowed, so the form still opens.
            Dim mainFunctions As New Common.mainFunctions()
            Me.Icon = mainFunctions.doReturnIconForBackOffice()
        Catch ex As Exception
        End Try

        Dim staffDAOImpl As New staffDAOImpl
        Dim list As New List(Of Double)

        list = staffDAOImpl.getStaffAdvancedWages(staffID)

        ' The boxes are reset first so that a short or empty list leaves the remaining boxes at
        ' zero: a list of two values fills level1 and level2, and levels 3 to 5 keep "0".
        t_level1.Text = "0"
        t_level2.Text = "0"
        t_level3.Text = "0"
        t_level4.Text = "0"
        t_level5.Text = "0"

        ' Index i goes to box i+1; any value from index 5 onward is ignored through Exit For, and
        ' each Double is converted to text when it is assigned.
        For i = 0 To list.Count - 1
            If i = 0 Then
                t_level1.Text = list(i)
            ElseIf i = 1 Then
                t_level2.Text = list(i)
            ElseIf i = 2 Then
                t_level3.Text = list(i)
            ElseIf i = 3 Then
                t_level4.Text = list(i)
            ElseIf i = 4 Then
                t_level5.Text = list(i)
            Else
                Exit For
            End If
        Next


        ' Selecting the first box raises its GotFocus handler, so it opens highlighted with its
        ' text selected.
        t_level1.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim staffDAOImpl As New staffDAOImpl
        Dim list As New List(Of Double)

        ' A blank or whitespace-only box becomes 0.0; otherwise CDbl converts the untrimmed text
        ' under the current culture, and text it can't convert raises an exception before anything
        ' is saved.
        list.Add(If(t_level1.Text.Trim() = "", 0.0, CDbl(t_level1.Text)))
        list.Add(If(t_level2.Text.Trim() = "", 0.0, CDbl(t_level2.Text)))
        list.Add(If(t_level3.Text.Trim() = "", 0.0, CDbl(t_level3.Text)))
        list.Add(If(t_level4.Text.Trim() = "", 0.0, CDbl(t_level4.Text)))
        list.Add(If(t_level5.Text.Trim() = "", 0.0, CDbl(t_level5.Text)))


        ' The list always has exactly five entries in level order, matching the order the load
        ' handler uses to fill the boxes.
        staffDAOImpl.saveStaffAdvancedWages(staffID, list)

        ' The form closes only after saveStaffAdvancedWages returns without throwing.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
