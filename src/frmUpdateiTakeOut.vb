' Lets a user link the local record in the shared localID to an online-ordering customer ID, or
' remove that link. On load the form asks onlineDAO.getLink for an existing link: if there is one,
' the ID is shown read-only with a delete button, and otherwise an editable field with a save
' button is shown. Saving first finds a positive takeout ID, either from the value cached in
' Constants or from the first line of a local text file. It then checks that the typed customer
' belongs to this account and stores the link together with currentAccount. Callers set localID
' and currentAccount before showing the form.
Imports JALRATIX.DTO.Customer
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.OnlineOrdering
Imports JALRATIX.Common
Imports System.Data.SqlClient

Public Class frmUpdateiTakeOut

    Private mainFunctions As New mainFunctions
    Private onlineDAO As New onlineOrderingDAOImpl
    ''' <summary>
    ''' Shared, so the caller sets it before the form loads, and Load, delete and save all read it.
    ''' </summary>
    Public Shared localID As Integer
    ''' <summary>
    ''' Not used here except being passed unchanged into AddLink.
    ''' </summary>
    Public Shared currentAccount As Double
    

    Private Sub t_customerID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_customerID.GotFocus
        t_customerID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(238, Byte), Integer))
        t_customerID.SelectAll()
    End Sub

    Private Sub t_customerID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles t_customerID.LostFocus
        t_customerID.BackColor = System.Drawing.Color.FromArgb(CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(135, Byte), Integer))
    End Sub

    Private Sub t_customerID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_customerID.KeyPress
        ' Keystroke filtering is delegated to mainFunctions, so the allowed characters are decided
        ' there.
        mainFunctions.checkIfNumberIsDouble(sender, e)
    End Sub

    Private Sub frmUpdateiTakeOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An icon failure is swallowed so the form still opens.
        Try            
            Dim tempFunc As New mainFunctions
            Me.Icon = tempFunc.doReturnIconForBackOffice()
        Catch ex As Exception
            'do nothing
        End Try
        t_customerID.Visible = False
        btnDeleteLink.Visible = False
        btnSave.Visible = False
        t_customerID.Text = ""
        ' A positive return means a link already exists, and zero or less falls to the editable
        ' branch.
        Dim linkID As Integer = onlineDAO.getLink(localID)
        If linkID > 0 Then
            t_customerID.Visible = True
            t_customerID.Text = linkID
            ' Disabled so the existing link can only be deleted, not edited.
            t_customerID.Enabled = False
            btnDeleteLink.Visible = True
        Else
            t_customerID.Visible = True
            btnSave.Visible = True
            t_customerID.Enabled = True
        End If        
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        If t_customerID.Text <> "" Then
            If t_customerID.Text > 0 Then
                ' The link is removed by localID, and the typed text only gates whether the call
                ' happens.
                onlineDAO.deleteLink(localID)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click        
        Dim itakeout As Integer
        ' Once set, the cached value skips the file read on later saves.
        If Constants.iTakeOut > 0 Then
            itakeout = Constants.iTakeOut
        Else
            Try
                Dim FileReader As New System.IO.StreamReader("C:\JalraTix\iTakeOut\itakeout.txt")
                Dim line As String = ""
                Dim itakeoutList As New ArrayList()
                Do
                    line = FileReader.ReadLine
                    If Not line Is Nothing Then
                        itakeoutList.Add(line)
                    End If
                Loop Until line Is Nothing
                FileReader.Close()
                Dim itakeoutCount As Integer = 0
                ' The counter stops after the first line, so only that line's value is used and
                ' later lines are ignored.
                For Each line In itakeoutList
                    If itakeoutCount = 0 Then
                        itakeout = line
                        Constants.iTakeOut = line
                        itakeoutCount += 1
                    End If
                Next
            Catch ex As Exception
                'do nothing
            End Try
        End If

        If t_customerID.Text <> "" Then
            ' Val reads the leading numeric part, so "12abc" gives 12 and non-numeric text gives
            ' 0.
            If Val(t_customerID.Text) > 0 Then
                If itakeout > 0 Then
                    If onlineDAO.checkIfCustomerBelongsToCustomer(t_customerID.Text) > 0 Then
                        onlineDAO.AddLink(t_customerID.Text, frmUpdateiTakeOut.localID, currentAccount, itakeout)
                        Me.Close()
                    Else
                        MsgBox("Client ID " & t_customerID.Text & " is NOT your customer!!")
                        ' The form closes whether or not the ownership check passed.
                        Me.Close()
                    End If
                End If

            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
