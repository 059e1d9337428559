' Fills the product maintenance form's text boxes from the popup data chosen in cbopopup.
' importPopupChoices looks up the selected popup's ID and reads the third entry of its list to get
' a parameter name and a key. It then fetches the choice list for that key and writes up to
' sixteen choices, with their prices, into one block of text boxes. Which block it fills depends
' on the loop value from the DAO and on whether a block's first item box already holds text; sizes
' go to five size and price fields instead. Any exception ends the import with a message box, and
' fields already written keep their text.
Partial Public Class frmMaintainProduts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only Text properties are set and no box is cleared, so boxes beyond the returned choices
    ''' keep whatever text they held before the call.
    ''' </summary>
    Public Sub importPopupChoices()

        Try
            Dim popupDAO_ As New DAO.Popups.popupDAOImpl
            ' The popup ID from getpopupID(0, 0, selected item) is fetched again, with another DAO
            ' call, at every price lookup below instead of being kept in a variable.
            Dim popupList_ As List(Of String) = popupDAO_.getpopupList(1, popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem))
            Dim checker As Integer
            Dim popupLoop As Integer
            Dim paramValue As String = String.Empty
            Dim popupPrepare As String = String.Empty
            ' Only a list with at least three entries is used, and only its third entry (index 2).
            ' With one or two entries popupPrepare stays empty and popupLoop stays 0, so checker
            ' drops to 0 and nothing is imported.
            If popupList_.Count = 0 Then
                popupPrepare = ""
            ElseIf popupList_.Count >= 3 Then
                popupPrepare = popupList_.Item(2).ToString
                ' paramValue is everything after the first "; ". For "abcdXYZ; Size", IndexOf
                ' gives 7, so the start is 9 and the length is 13 - 9 = 4, giving "Size". Without
                ' "; " IndexOf is -1, and the result is the whole string minus its first
                ' character.
                paramValue = popupPrepare.ToString.Substring(popupPrepare.ToString.IndexOf("; ") + 2, popupPrepare.ToString.Length - (popupPrepare.ToString.IndexOf("; ") + 2))
                ' popupLoop picks the target below: 0 means the first or second item block (or the
                ' size fields), and any other value means the t_item_4 block.
                popupLoop = popupDAO_.getPopupLoop(popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem), paramValue)

            End If
            ' A checker of 1 lets the import go ahead. It is cleared just below for a blank entry,
            ' and again later when the nonzero-loop block is already in use.
            checker = 1

            If popupPrepare.ToString.Trim = "" Then
                checker = 0
            End If

            Dim descCount As Integer
            ' With popupLoop 0, block 1 is used while t_item_1 is empty, otherwise block 2, which
            ' is written even if it already holds text. With a nonzero loop only an empty
            ' t_item_4_1 lets the import run; a filled one stops it and leaves descCount at 0.
            If popupLoop = 0 Then
                If t_item_1.Text = "" Then
                    descCount = 1
                Else
                    descCount = 2
                End If
            Else
                If t_item_4_1.Text = "" Then
                    descCount = 3
                Else
                    checker = 0
                End If
            End If
            If checker = 1 Then
                ' popupPrepare2 is the text from index 4 up to the "; " and is the key for the
                ' second list: "abcdXYZ; Size" gives Substring(4, 7 - 4) = "XYZ". The separator
                ' must sit at index 4 or later; otherwise the length is negative, Substring throws
                ' and the Catch reports the failure.
                Dim popupPrepare2 As String = popupPrepare.ToString.Substring(4, popupPrepare.ToString.IndexOf("; ") - 4)
                Dim popupList2_ As List(Of String) = popupDAO_.getpopupList(2, popupPrepare2)
                ' An empty choice list writes nothing and leaves the form unchanged.
                If popupList2_.Count = 0 Then
                Else
                    For i As Integer = 0 To popupList2_.Count - 1
                        ' Each block has sixteen item and price pairs, so only indexes 0 to 15 are
                        ' written and any further choices are dropped.
                        If i = 16 Then Exit For
                        ' Sizes go to the size fields only when the parameter is "Size" or "Sizes"
                        ' in any letter case and popupLoop is 0; with a nonzero loop, size choices
                        ' go into the t_item_4 block like any other choice. Only the first five
                        ' sizes fill t_size_1 to t_size_5 and their price boxes, and later ones
                        ' are passed over without error.
                        If (paramValue.ToUpper = "SIZE" Or paramValue.ToUpper = "SIZES") And popupLoop = 0 Then
                            If i = 0 Then
                                t_size_1.Text = popupList2_.Item(i).ToString
                                ' Each price comes from getPopupPrice, given an ID from
                                ' getpopupID(1, popup ID, paramValue) and the choice text, so the
                                ' DAO is queried twice more for every choice.
                                t_price_1.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf i = 1 Then
                                t_size_2.Text = popupList2_.Item(i).ToString
                                t_price_2.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf i = 2 Then
                                t_size_3.Text = popupList2_.Item(i).ToString
                                t_price_3.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf i = 3 Then
                                t_size_4.Text = popupList2_.Item(i).ToString
                                t_price_4.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf i = 4 Then
                                t_size_5.Text = popupList2_.Item(i).ToString
                                t_price_5.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            End If

                        Else
                            ' The block's description box gets paramValue, set again on each pass
                            ' with the same value.
                            If descCount = 1 Then
                                t_typeDescription_1.Text = paramValue
                                ' Each variable starts as a new TextBox, but every index from 0 to
                                ' 15 maps to a form control below, so the write always lands on a
                                ' box of the form.
                                Dim item, price As New TextBox
                                If i = 0 Then
                                    item = t_item_1
                                    price = t_itemExtra_1
                                ElseIf i = 1 Then
                                    item = t_item_2
                                    price = t_itemExtra_2
                                ElseIf i = 2 Then
                                    item = t_item_3
                                    price = t_itemExtra_3
                                ElseIf i = 3 Then
                                    item = t_item_4
                                    price = t_itemExtra_4
                                ElseIf i = 4 Then
                                    item = t_item_5
                                    price = t_itemExtra_5
                                ElseIf i = 5 Then
                                    item = t_item_6
                                    price = t_itemExtra_6
                                ElseIf i = 6 Then
                                    item = t_item_7
                                    price = t_itemExtra_7
                                ElseIf i = 7 Then
                                    item = t_item_8
                                    price = t_itemExtra_8
                                ElseIf i = 8 Then
                                    item = t_item_9
                                    price = t_itemExtra_9
                                ElseIf i = 9 Then
                                    item = t_item_10
                                    price = t_itemExtra_10
                                ElseIf i = 10 Then
                                    item = t_item_11
                                    price = t_itemExtra_11
                                ElseIf i = 11 Then
                                    item = t_item_12
                                    price = t_itemExtra_12
                                ElseIf i = 12 Then
                                    item = t_item_13
                                    price = t_itemExtra_13
                                ElseIf i = 13 Then
                                    item = t_item_14
                                    price = t_itemExtra_14
                                ElseIf i = 14 Then
                                    item = t_item_15
                                    price = t_itemExtra_15
                                ElseIf i = 15 Then
                                    item = t_item_16
                                    price = t_itemExtra_16
                                End If
                                ' The choice text goes into the item box, and its price, looked up
                                ' as in the size branch, goes into the matching extra box.
                                item.Text = popupList2_.Item(i).ToString
                                price.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf descCount = 2 Then
                                ' Block 2 works like block 1, using the t_item_2_n and
                                ' t_itemExtra_2_n boxes and t_typeDescription_2.
                                t_typeDescription_2.Text = paramValue
                                Dim item, price As New TextBox
                                If i = 0 Then
                                    item = t_item_2_1
                                    price = t_itemExtra_2_1
                                ElseIf i = 1 Then
                                    item = t_item_2_2
                                    price = t_itemExtra_2_2
                                ElseIf i = 2 Then
                                    item = t_item_2_3
                                    price = t_itemExtra_2_3
                                ElseIf i = 3 Then
                                    item = t_item_2_4
                                    price = t_itemExtra_2_4
                                ElseIf i = 4 Then
                                    item = t_item_2_5
                                    price = t_itemExtra_2_5
                                ElseIf i = 5 Then
                                    item = t_item_2_6
                                    price = t_itemExtra_2_6
                                ElseIf i = 6 Then
                                    item = t_item_2_7
                                    price = t_itemExtra_2_7
                                ElseIf i = 7 Then
                                    item = t_item_2_8
                                    price = t_itemExtra_2_8
                                ElseIf i = 8 Then
                                    item = t_item_2_9
                                    price = t_itemExtra_2_9
                                ElseIf i = 9 Then
                                    item = t_item_2_10
                                    price = t_itemExtra_2_10
                                ElseIf i = 10 Then
                                    item = t_item_2_11
                                    price = t_itemExtra_2_11
                                ElseIf i = 11 Then
                                    item = t_item_2_12
                                    price = t_itemExtra_2_12
                                ElseIf i = 12 Then
                                    item = t_item_2_13
                                    price = t_itemExtra_2_13
                                ElseIf i = 13 Then
                                    item = t_item_2_14
                                    price = t_itemExtra_2_14
                                ElseIf i = 14 Then
                                    item = t_item_2_15
                                    price = t_itemExtra_2_15
                                ElseIf i = 15 Then
                                    item = t_item_2_16
                                    price = t_itemExtra_2_16
                                End If
                                item.Text = popupList2_.Item(i).ToString
                                price.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)

                            ElseIf descCount = 3 Then
                                ' descCount 3 fills the block whose controls are numbered 4:
                                ' t_typeDescription_4, t_item_4_n and t_itemExtra_4_n.
                                t_typeDescription_4.Text = paramValue
                                Dim item, price As New TextBox
                                If i = 0 Then
                                    item = t_item_4_1
                                    price = t_itemExtra_4_1
                                ElseIf i = 1 Then
                                    item = t_item_4_2
                                    price = t_itemExtra_4_2
                                ElseIf i = 2 Then
                                    item = t_item_4_3
                                    price = t_itemExtra_4_3
                                ElseIf i = 3 Then
                                    item = t_item_4_4
                                    price = t_itemExtra_4_4
                                ElseIf i = 4 Then
                                    item = t_item_4_5
                                    price = t_itemExtra_4_5
                                ElseIf i = 5 Then
                                    item = t_item_4_6
                                    price = t_itemExtra_4_6
                                ElseIf i = 6 Then
                                    item = t_item_4_7
                                    price = t_itemExtra_4_7
                                ElseIf i = 7 Then
                                    item = t_item_4_8
                                    price = t_itemExtra_4_8
                                ElseIf i = 8 Then
                                    item = t_item_4_9
                                    price = t_itemExtra_4_9
                                ElseIf i = 9 Then
                                    item = t_item_4_10
                                    price = t_itemExtra_4_10
                                ElseIf i = 10 Then
                                    item = t_item_4_11
                                    price = t_itemExtra_4_11
                                ElseIf i = 11 Then
                                    item = t_item_4_12
                                    price = t_itemExtra_4_12
                                ElseIf i = 12 Then
                                    item = t_item_4_13
                                    price = t_itemExtra_4_13
                                ElseIf i = 13 Then
                                    item = t_item_4_14
                                    price = t_itemExtra_4_14
                                ElseIf i = 14 Then
                                    item = t_item_4_15
                                    price = t_itemExtra_4_15
                                ElseIf i = 15 Then
                                    item = t_item_4_16
                                    price = t_itemExtra_4_16
                                End If
                                item.Text = popupList2_.Item(i).ToString
                                price.Text = popupDAO_.getPopupPrice(popupDAO_.getpopupID(1, (popupDAO_.getpopupID(0, 0, cbopopup.SelectedItem)), paramValue), popupList2_.Item(i).ToString)
                            End If
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            ' Any exception from the DAO calls or the string handling lands here, and boxes filled
            ' before the failure keep their new text.
            System.Windows.Forms.MessageBox.Show("Import failed: " & ex.Message)
        End Try
    End Sub
End Class
