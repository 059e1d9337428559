' On load, places the main panel at the form's top-left corner and shows the picture file from a
' fixed path if it exists, otherwise a built-in resource image.
Imports System.IO

Public Class frmCustomerDisplayTest
    Private Sub frmCustomerDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mainPanel.Location = New Size(0, 0)
        If File.Exists("C:\JalraTix\ad.png") Then
            PictureBox1.ImageLocation = "C:\JalraTix\ad.png"
        Else
            PictureBox1.Image = My.Resources.elrodex
        End If
    End Sub
End Class
