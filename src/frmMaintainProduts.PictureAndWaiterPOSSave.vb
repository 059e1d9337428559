' Handles the product form's link actions for customer invoice text, weight and picture, scales
' product pictures into the preview box, and gathers the size prices plus four groups of waiter
' POS extras for saving. Each link handler first checks barcodeFlag and, when it is 1, calls
' enterKeyPressed instead of doing its own work. All the work keys off the product ID typed in
' t_productID, and handlers that need it stop when it does not parse as an integer. The picture
' link relies on resizePicture to refresh the preview. doSaveWaiterPOS reads only form controls
' and sends everything to the data layer in one call.
Imports System.Drawing.Image
Imports JALRATIX.Common
Imports JALRATIX.DAO.File
Imports JALRATIX.DAO.Product
Imports JALRATIX.DAO.Company
Imports JALRATIX.DAO.Category
Imports JALRATIX.DAO.Department
Imports JALRATIX.DAO.User
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Store
Imports JALRATIX.DAOConnection

Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the stored customer invoice text for the current product and opens frmProductInvoice
    ''' on it as a modal dialog.
    ''' </summary>
    Private Sub lnkCustomerInvoiceText_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCustomerInvoiceText.LinkClicked
        ' With barcodeFlag at 1, the click is treated as an Enter key press rather than as a link
        ' action; the other link handlers follow the same rule.
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Try
            ' A blank or non-numeric ID makes CInt throw, and the empty Catch ends the handler
            ' without any message; an ID of zero or less opens nothing.
            If CInt(t_productID.Text) > 0 Then
                Dim customerinvoicedescription As String = String.Empty

                customerinvoicedescription = productDAO.getProductCustomerText(CInt(t_productID.Text))
                ' The ID and text are set on the dialog's default instance before ShowDialog, so
                ' the dialog sees them when it opens.
                frmProductInvoice.theID = CInt(t_productID.Text)
                frmProductInvoice.theDescription = customerinvoicedescription
                frmProductInvoice.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a new weight, shows it in t_weight and writes it straight to the database through
    ''' productDAO.
    ''' </summary>
    Private Sub updateWeight_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles updateWeight.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        Dim weight As String = ""
        Dim weightNo As Double
        ' Cancelling the input box returns an empty string, so CDbl fails and the user sees the
        ' "enter a number" message.
        weight = InputBox("Please enter new weight:", "Weight", "0.001")
        Try
            weightNo = CDbl(weight)
        Catch ex As Exception
            MsgBox("Please enter a number.")
            Exit Sub
        End Try
        If (Not weight = "") Then
            Dim id As Integer
            Try
                ' If the product ID does not parse, the handler leaves before changing t_weight,
                ' so the screen and the database stay in step.
                id = CInt(t_productID.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            ' CStr reformats the parsed value, so an entry such as "1.50" is shown as "1.5".
            t_weight.Text = CStr(weightNo)
            productDAO.updateWeight(id, weightNo)
        End If
    End Sub

    ''' <summary>
    ''' Opens the picture chooser and then refreshes the preview and the link caption from the
    ''' form's picture path.
    ''' </summary>
    Private Sub lnkChangePicture_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkChangePicture.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
            Exit Sub
        End If
        ' When isServer equals 1, only the information dialog is shown, and neither the path nor
        ' the preview changes.
        If isServer = 1 Then
            frmInformation.lblInformation.Text = "You cannot modify Picture Settings when running a Client copy " & vbCrLf & " of Simply POS."
            frmInformation.ShowDialog()
            Exit Sub
        End If
        ' The current path is handed to the dialog, and picture is read again after the dialog
        ' closes, so whatever value it holds then decides the branch below.
        frmChangePicture.initialPicture = picture
        frmChangePicture.ShowDialog()
        ' A path made only of spaces counts as no picture; the Else branch then stores it as a
        ' true empty string.
        If picture.Trim <> "" Then
            resizePicture(picture)
            lnkChangePicture.Text = "Change Picture"
        Else
            Me.t_picture.Image = Nothing
            picture = ""
            lnkChangePicture.Text = "Attach Picture"
        End If

    End Sub

    ''' <summary>
    ''' Shows a product picture scaled so that its longer side is at most 151 pixels, keeping the
    ''' aspect ratio.
    ''' </summary>
    Public Sub resizePicture(ByVal picturePath As String)

        ' When isServer is 1, the sample image is always shown and the path is ignored.
        If isServer = 1 Then
            t_picture.Image = My.Resources.sampleProduct
            Exit Sub
        End If
        Try
            ' "sampleProduct" is a marker value, not a file path, and maps to the built-in sample
            ' image.
            If picturePath = "sampleProduct" Then
                t_picture.Image = My.Resources.sampleProduct
                Exit Sub
            End If
            If Trim(picturePath) = "" Then
                t_picture.Image = My.Resources.noPicture
                Exit Sub
            End If
            Dim b1, b2 As Bitmap
            Dim G As Graphics
            Dim ratio As Single = 0
            Dim b2_h As Integer = 0
            Dim b2_w As Integer = 0
            ' Loading the file inside the Try means a missing or unreadable image falls through to
            ' the noPicture image instead of an error.
            b1 = New Bitmap(picturePath)

            ' The longer side sets the scale; a square image takes the height branch. Sides under
            ' 151 are kept as they are, and a side of exactly 151 scales by a ratio of 1.
            If b1.Width > b1.Height Then
                If b1.Width < 151 Then
                    b2_h = b1.Height
                    b2_w = b1.Width
                Else
                    ' Example: a 604x302 image gives a ratio of 151/604 = 0.25, so the size
                    ' becomes 151 by 75.5. Assigning to an Integer rounds 75.5 to the even value
                    ' 76, giving 151x76.
                    ratio = 151 / b1.Width
                    b2_h = b1.Height * ratio
                    b2_w = b1.Width * ratio
                End If
            Else
                If b1.Height < 151 Then
                    b2_h = b1.Height
                    b2_w = b1.Width
                Else
                    ratio = 151 / b1.Height
                    b2_h = b1.Height * ratio
                    b2_w = b1.Width * ratio
                End If
            End If
            ' A very thin image can round a side down to 0; for example, 1000x1 gives a height of
            ' 0.151, which becomes 0. New Bitmap then throws, and the Catch shows noPicture.
            b2 = New Bitmap(b2_w, b2_h)
            G = Graphics.FromImage(b2)
            ' The source is stretched one pixel past each edge of b2, and the part that falls
            ' outside the bitmap is clipped.
            G.DrawImage(b1, 0, 0, b2.Width + 1, b2.Height + 1)
            G.Dispose()
            ' Disposing the source bitmap releases the image file, which stays locked while a
            ' Bitmap loaded from a path is alive.
            b1.Dispose()
            t_picture.Image = b2
        Catch ex As Exception
            t_picture.Image = My.Resources.noPicture
        End Try

    End Sub

    ''' <summary>
    ''' Collects the size/price rows and up to four described groups of item/extra-price rows into
    ''' parallel lists, then saves them in one data layer call.
    ''' </summary>
    Public Sub doSaveWaiterPOS()
        Dim id As Integer
        Try
            ' Nothing is saved unless the product ID parses as an integer, and a failure here
            ' shows no message.
            id = CInt(t_productID.Text)
        Catch ex As Exception
            Exit Sub
        End Try

        ' sizeList and priceList stay the same length, one entry per filled size row, in row
        ' order.
        Dim sizeList As New List(Of String)
        Dim priceList As New List(Of Double)

        Dim typeList As New List(Of Integer)
        Dim typeDescriptionList As New List(Of String)

        ' typeList, typeDescriptionList, waiterPOSDescList and waiterPOSPriceList are parallel:
        ' index i in each describes the same item row.
        Dim waiterPOSDescList As New List(Of String)
        Dim waiterPOSPriceList As New List(Of Double)

        ' Only z = 0 to 4 map to size boxes; z = 5 matches no branch, so its new empty text boxes
        ' fail the blank check and add nothing.
        For z = 0 To 5
            Dim tSize As New TextBox
            Dim tPrice As New TextBox
            If z = 0 Then
                tSize = t_size_1
                tPrice = t_price_1
            ElseIf z = 1 Then
                tSize = t_size_2
                tPrice = t_price_2
            ElseIf z = 2 Then
                tSize = t_size_3
                tPrice = t_price_3
            ElseIf z = 3 Then
                tSize = t_size_4
                tPrice = t_price_4
            ElseIf z = 4 Then
                tSize = t_size_5
                tPrice = t_price_5
            End If

            ' A row is kept only when both the size and the price are non-blank. A non-numeric
            ' price makes CDbl throw, and nothing here catches it, so the save stops before the
            ' data layer call.
            If Not tSize.Text.Trim = "" And Not tPrice.Text.Trim = "" Then
                ' Text is cleaned before storing: apostrophes are removed, and "&" and "+" become
                ' hyphens, so "Fish & Chips 'L'" is stored as "Fish - Chips L".
                sizeList.Add(tSize.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                priceList.Add(CDbl(tPrice.Text.Trim))
            End If

        Next

        ' A group is skipped entirely when its description is blank, even if its item boxes are
        ' filled. As with the sizes, z = 16 maps to no box and adds nothing.
        If Not t_typeDescription_1.Text.Trim = "" Then
            For z = 0 To 16
                Dim tSize As New TextBox
                Dim tPrice As New TextBox

                If z = 0 Then
                    tSize = t_item_1
                    tPrice = t_itemExtra_1
                ElseIf z = 1 Then
                    tSize = t_item_2
                    tPrice = t_itemExtra_2
                ElseIf z = 2 Then
                    tSize = t_item_3
                    tPrice = t_itemExtra_3
                ElseIf z = 3 Then
                    tSize = t_item_4
                    tPrice = t_itemExtra_4
                ElseIf z = 4 Then
                    tSize = t_item_5
                    tPrice = t_itemExtra_5
                ElseIf z = 5 Then
                    tSize = t_item_6
                    tPrice = t_itemExtra_6
                ElseIf z = 6 Then
                    tSize = t_item_7
                    tPrice = t_itemExtra_7
                ElseIf z = 7 Then
                    tSize = t_item_8
                    tPrice = t_itemExtra_8
                ElseIf z = 8 Then
                    tSize = t_item_9
                    tPrice = t_itemExtra_9
                ElseIf z = 9 Then
                    tSize = t_item_10
                    tPrice = t_itemExtra_10
                ElseIf z = 10 Then
                    tSize = t_item_11
                    tPrice = t_itemExtra_11
                ElseIf z = 11 Then
                    tSize = t_item_12
                    tPrice = t_itemExtra_12
                ElseIf z = 12 Then
                    tSize = t_item_13
                    tPrice = t_itemExtra_13
                ElseIf z = 13 Then
                    tSize = t_item_14
                    tPrice = t_itemExtra_14
                ElseIf z = 14 Then
                    tSize = t_item_15
                    tPrice = t_itemExtra_15
                ElseIf z = 15 Then
                    tSize = t_item_16
                    tPrice = t_itemExtra_16
                End If

                If Not tSize.Text.Trim = "" And Not tPrice.Text.Trim = "" Then
                    ' The group number and its cleaned description are repeated for each kept row;
                    ' for example, two filled rows under the description "Sauce" add 1, 1 to
                    ' typeList and "Sauce", "Sauce" to typeDescriptionList.
                    typeList.Add(1)
                    typeDescriptionList.Add(t_typeDescription_1.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSDescList.Add(tSize.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSPriceList.Add(CDbl(tPrice.Text.Trim))
                End If

            Next
        End If

        ' The second group follows the same rules as the first but tags its rows with type 2.
        If Not t_typeDescription_2.Text.Trim = "" Then
            For z = 0 To 16
                Dim tSize As New TextBox
                Dim tPrice As New TextBox

                If z = 0 Then
                    tSize = t_item_2_1
                    tPrice = t_itemExtra_2_1
                ElseIf z = 1 Then
                    tSize = t_item_2_2
                    tPrice = t_itemExtra_2_2
                ElseIf z = 2 Then
                    tSize = t_item_2_3
                    tPrice = t_itemExtra_2_3
                ElseIf z = 3 Then
                    tSize = t_item_2_4
                    tPrice = t_itemExtra_2_4
                ElseIf z = 4 Then
                    tSize = t_item_2_5
                    tPrice = t_itemExtra_2_5
                ElseIf z = 5 Then
                    tSize = t_item_2_6
                    tPrice = t_itemExtra_2_6
                ElseIf z = 6 Then
                    tSize = t_item_2_7
                    tPrice = t_itemExtra_2_7
                ElseIf z = 7 Then
                    tSize = t_item_2_8
                    tPrice = t_itemExtra_2_8
                ElseIf z = 8 Then
                    tSize = t_item_2_9
                    tPrice = t_itemExtra_2_9
                ElseIf z = 9 Then
                    tSize = t_item_2_10
                    tPrice = t_itemExtra_2_10
                ElseIf z = 10 Then
                    tSize = t_item_2_11
                    tPrice = t_itemExtra_2_11
                ElseIf z = 11 Then
                    tSize = t_item_2_12
                    tPrice = t_itemExtra_2_12
                ElseIf z = 12 Then
                    tSize = t_item_2_13
                    tPrice = t_itemExtra_2_13
                ElseIf z = 13 Then
                    tSize = t_item_2_14
                    tPrice = t_itemExtra_2_14
                ElseIf z = 14 Then
                    tSize = t_item_2_15
                    tPrice = t_itemExtra_2_15
                ElseIf z = 15 Then
                    tSize = t_item_2_16
                    tPrice = t_itemExtra_2_16
                End If

                If Not tSize.Text.Trim = "" And Not tPrice.Text.Trim = "" Then
                    typeList.Add(2)
                    typeDescriptionList.Add(t_typeDescription_2.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSDescList.Add(tSize.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSPriceList.Add(CDbl(tPrice.Text.Trim))
                End If

            Next
        End If

        ' The third group follows the same rules but tags its rows with type 3.
        If Not t_typeDescription_3.Text.Trim = "" Then
            For z = 0 To 16
                Dim tSize As New TextBox
                Dim tPrice As New TextBox

                If z = 0 Then
                    tSize = t_item_3_1
                    tPrice = t_itemExtra_3_1
                ElseIf z = 1 Then
                    tSize = t_item_3_2
                    tPrice = t_itemExtra_3_2
                ElseIf z = 2 Then
                    tSize = t_item_3_3
                    tPrice = t_itemExtra_3_3
                ElseIf z = 3 Then
                    tSize = t_item_3_4
                    tPrice = t_itemExtra_3_4
                ElseIf z = 4 Then
                    tSize = t_item_3_5
                    tPrice = t_itemExtra_3_5
                ElseIf z = 5 Then
                    tSize = t_item_3_6
                    tPrice = t_itemExtra_3_6
                ElseIf z = 6 Then
                    tSize = t_item_3_7
                    tPrice = t_itemExtra_3_7
                ElseIf z = 7 Then
                    tSize = t_item_3_8
                    tPrice = t_itemExtra_3_8
                ElseIf z = 8 Then
                    tSize = t_item_3_9
                    tPrice = t_itemExtra_3_9
                ElseIf z = 9 Then
                    tSize = t_item_3_10
                    tPrice = t_itemExtra_3_10
                ElseIf z = 10 Then
                    tSize = t_item_3_11
                    tPrice = t_itemExtra_3_11
                ElseIf z = 11 Then
                    tSize = t_item_3_12
                    tPrice = t_itemExtra_3_12
                ElseIf z = 12 Then
                    tSize = t_item_3_13
                    tPrice = t_itemExtra_3_13
                ElseIf z = 13 Then
                    tSize = t_item_3_14
                    tPrice = t_itemExtra_3_14
                ElseIf z = 14 Then
                    tSize = t_item_3_15
                    tPrice = t_itemExtra_3_15
                ElseIf z = 15 Then
                    tSize = t_item_3_16
                    tPrice = t_itemExtra_3_16
                End If

                If Not tSize.Text.Trim = "" And Not tPrice.Text.Trim = "" Then
                    typeList.Add(3)
                    typeDescriptionList.Add(t_typeDescription_3.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSDescList.Add(tSize.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSPriceList.Add(CDbl(tPrice.Text.Trim))
                End If

            Next
        End If

        ' The fourth group follows the same rules but tags its rows with type 4.
        If Not t_typeDescription_4.Text.Trim = "" Then
            For z = 0 To 16
                Dim tSize As New TextBox
                Dim tPrice As New TextBox

                If z = 0 Then
                    tSize = t_item_4_1
                    tPrice = t_itemExtra_4_1
                ElseIf z = 1 Then
                    tSize = t_item_4_2
                    tPrice = t_itemExtra_4_2
                ElseIf z = 2 Then
                    tSize = t_item_4_3
                    tPrice = t_itemExtra_4_3
                ElseIf z = 3 Then
                    tSize = t_item_4_4
                    tPrice = t_itemExtra_4_4
                ElseIf z = 4 Then
                    tSize = t_item_4_5
                    tPrice = t_itemExtra_4_5
                ElseIf z = 5 Then
                    tSize = t_item_4_6
                    tPrice = t_itemExtra_4_6
                ElseIf z = 6 Then
                    tSize = t_item_4_7
                    tPrice = t_itemExtra_4_7
                ElseIf z = 7 Then
                    tSize = t_item_4_8
                    tPrice = t_itemExtra_4_8
                ElseIf z = 8 Then
                    tSize = t_item_4_9
                    tPrice = t_itemExtra_4_9
                ElseIf z = 9 Then
                    tSize = t_item_4_10
                    tPrice = t_itemExtra_4_10
                ElseIf z = 10 Then
                    tSize = t_item_4_11
                    tPrice = t_itemExtra_4_11
                ElseIf z = 11 Then
                    tSize = t_item_4_12
                    tPrice = t_itemExtra_4_12
                ElseIf z = 12 Then
                    tSize = t_item_4_13
                    tPrice = t_itemExtra_4_13
                ElseIf z = 13 Then
                    tSize = t_item_4_14
                    tPrice = t_itemExtra_4_14
                ElseIf z = 14 Then
                    tSize = t_item_4_15
                    tPrice = t_itemExtra_4_15
                ElseIf z = 15 Then
                    tSize = t_item_4_16
                    tPrice = t_itemExtra_4_16
                End If

                If Not tSize.Text.Trim = "" And Not tPrice.Text.Trim = "" Then
                    typeList.Add(4)
                    typeDescriptionList.Add(t_typeDescription_4.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSDescList.Add(tSize.Text.Trim.Replace("'", "").Replace("&", "-").Replace("+", "-"))
                    waiterPOSPriceList.Add(CDbl(tPrice.Text.Trim))
                End If

            Next
        End If

        ' This local ProductDAOImpl shadows the form's productDAO for this call. Any of the lists
        ' may be empty when no row was filled.
        Dim productDAO As New ProductDAOImpl
        productDAO.doAddWaiterPOSPopup(id, sizeList, priceList, typeList, typeDescriptionList, waiterPOSDescList, waiterPOSPriceList)
    End Sub

End Class
