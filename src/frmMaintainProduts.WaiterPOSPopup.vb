Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the Waiter POS tab from the sizes and option groups stored for theProductID, the way
    ''' doSaveWaiterPOS writes them: sizes go to t_size/t_price 1 to 5, and option type 1 to 4 goes
    ''' to t_typeDescription_N with t_item_K/t_itemExtra_K (group 1) or t_item_N_K/t_itemExtra_N_K.
    ''' The boxes are cleared first. cboPopulatePopup lists the other products that have a popup.
    ''' </summary>
    Public Sub doLoadWaiterPOSPopup(ByVal theProductID As Integer)
        For k As Integer = 1 To 5
            waiterPOSBox("t_size_" & k).Text = ""
            waiterPOSBox("t_price_" & k).Text = ""
        Next
        For g As Integer = 1 To 4
            waiterPOSBox("t_typeDescription_" & g).Text = ""
            For k As Integer = 1 To 16
                waiterPOSBox(waiterPOSItemName("t_item_", g, k)).Text = ""
                waiterPOSBox(waiterPOSItemName("t_itemExtra_", g, k)).Text = ""
            Next
        Next

        Dim sizes As List(Of DTO.WaiterPOS.waiterPOSPopupDTO) = productDAO.getWaiterPOSPopupSizes(theProductID)
        For i As Integer = 0 To Math.Min(sizes.Count, 5) - 1
            waiterPOSBox("t_size_" & (i + 1)).Text = sizes.Item(i).t_itemProperty
            waiterPOSBox("t_price_" & (i + 1)).Text = sizes.Item(i).t_itemExtraProperty
        Next

        Dim counts(4) As Integer
        For Each oneOption As DTO.WaiterPOS.waiterPOSPopupDTO In productDAO.getWaiterPOSPopup(theProductID)
            Dim g As Integer = CInt(oneOption.t_typeProperty)
            If g >= 1 And g <= 4 AndAlso counts(g) < 16 Then
                counts(g) += 1
                waiterPOSBox("t_typeDescription_" & g).Text = oneOption.t_typeDescriptionProperty
                waiterPOSBox(waiterPOSItemName("t_item_", g, counts(g))).Text = oneOption.t_itemProperty
                waiterPOSBox(waiterPOSItemName("t_itemExtra_", g, counts(g))).Text = oneOption.t_itemExtraProperty
            End If
        Next

        cboPopulatePopup.Items.Clear()
        For Each otherProduct As String In productDAO.getWaiterPOSOtherProducts()
            cboPopulatePopup.Items.Add(otherProduct)
        Next
    End Sub

    Private Function waiterPOSItemName(ByVal prefix As String, ByVal g As Integer, ByVal k As Integer) As String
        If g = 1 Then
            Return prefix & k
        End If
        Return prefix & g & "_" & k
    End Function

    Private Function waiterPOSBox(ByVal boxName As String) As TextBox
        Return CType(Me.Controls.Find(boxName, True)(0), TextBox)
    End Function

    Private Sub lnkImport_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkImport.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        Else
            importPopupChoices()
        End If
    End Sub

    ''' <summary>
    ''' The chosen entry reads "ID: name". The boxes are cleared and filled from that product's
    ''' popup; saving stores them for the product on screen.
    ''' </summary>
    Private Sub lnkPopulatePopup_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPopulatePopup.LinkClicked
        If barcodeFlag = 1 Then
            enterKeyPressed()
        ElseIf cboPopulatePopup.Text.Contains(":") Then
            doLoadWaiterPOSPopup(CInt(cboPopulatePopup.Text.Substring(0, cboPopulatePopup.Text.IndexOf(":"))))
        End If
    End Sub
End Class
