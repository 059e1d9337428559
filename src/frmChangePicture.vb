''' <summary>
''' Picks the picture file of a product. The product screen passes its current path in
''' initialPicture and reads frmMaintainProduts.picture after the dialog closes; a blank path
''' means no picture. Cancel leaves the path as it was.
''' </summary>
Public Class frmChangePicture

    Public Shared initialPicture As String = ""

    Dim newPicture As String = ""

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            Me.Close()
        End If
    End Sub

    Private Sub frmChangePicture_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmChangePicture_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showPicture(initialPicture)
    End Sub

    ''' <summary>
    ''' "sampleProduct" is the built-in sample image, as on the product screen.
    ''' </summary>
    Sub showPicture(ByVal picturePath As String)
        newPicture = picturePath
        lblPath.Text = picturePath
        t_picture.ImageLocation = Nothing
        t_picture.Image = Nothing
        Try
            If picturePath = "sampleProduct" Then
                t_picture.Image = My.Resources.sampleProduct
            ElseIf picturePath.Trim <> "" Then
                t_picture.ImageLocation = picturePath
            End If
        Catch ex As Exception
            t_picture.Image = Nothing
        End Try
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Using dialog As New OpenFileDialog
            dialog.Title = "Select a picture"
            dialog.Filter = "Pictures (*.jpg;*.jpeg;*.png;*.bmp;*.gif)|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All files (*.*)|*.*"
            If dialog.ShowDialog() = DialogResult.OK Then
                showPicture(dialog.FileName)
            End If
        End Using
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        showPicture("")
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmMaintainProduts.picture = newPicture
        Me.Close()
    End Sub
End Class
