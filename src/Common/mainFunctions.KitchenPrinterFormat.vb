' Turns an order cart into the line list sent to the kitchen printer. It expands set-menu lines
' into one line per course, drops the set-menu lines, and groups what is left under course
' headers. Two scans first decide whether to reformat at all. Expansion and removal then work on
' the caller's list in place, and the list is sorted. A grouping loop then builds a new list. It
' holds mains back in a buffer and writes them as one block before the next header or at the end.
' The shared invoice business name picks the text of the sides header. Any failure returns the
' input list.
Imports excel = Microsoft.Office.Interop.Excel
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.Delivery
Imports JALRATIX.DTO.System
Imports JALRATIX.DTO.Reports
Imports JALRATIX.DTO
Namespace Common
Partial Public Class mainFunctions

    ''' <summary>
    ''' Returns the kitchen version of the cart. When reformatting runs, the caller's list is
    ''' changed in place: lines are appended and removed, and the list is sorted. A caller that
    ''' needs the cart as entered must pass a copy. Worked case: a cart of Downtown Mezza Banquet x2
    ''' (category 1) and Lamb x1 (category 2) becomes a MAIN header followed by Lamb and the MEZZA
    ''' BANQUET line with quantity 2. It gets no ENTREE header, because no category 1 line is left
    ''' after removal.
    ''' </summary>
    Public Shared Function formatKitchenPrinter(ByVal orinigalCart As List(Of cartDTO)) As List(Of DTO.Product.cartDTO)

        ' Result list. It stays empty until the grouping pass, and it is replaced outright on the
        ' pass-through and failure paths.
        Dim newCart As New List(Of DTO.Product.cartDTO)
        Dim tempCart As New List(Of DTO.Product.cartDTO)
        ' Assigning a List copies the reference, so tempCart is the caller's list itself. On
        ' failure the function returns that list in whatever state the expansion, removal and sort
        ' left it.
        tempCart = orinigalCart

        Try
            ' Set to 1 when at least one line has a course category. It is cleared again if the
            ' cart already holds a header or marker line. Only the value 1 leads to reformatting.
            Dim continueFlag As Integer = 0
            ' One line with a positive category is enough. A cart made only of category 0 lines is
            ' returned untouched, so any set menus in it are not expanded either.
            For i = 0 To orinigalCart.Count - 1
                If orinigalCart(i).t_itemCategoryProperty > 0 Then
                    continueFlag = 1
                    Exit For
                End If
            Next
            ' A cart that already contains any of these marker texts is passed through as it is.
            ' Every header the grouping pass writes appears in this list. So feeding the function
            ' its own output returns that output unchanged instead of doubling the headers.
            If continueFlag = 1 Then
                For i = 0 To orinigalCart.Count - 1
                    If orinigalCart(i).t_productProperty = "***************" Or orinigalCart(i).t_productProperty = "****** ENTREE ******" _
                         Or orinigalCart(i).t_productProperty = "******* MAIN *******" Or orinigalCart(i).t_productProperty = "****** DESSERTS ******" Or orinigalCart(i).t_productProperty = "********* SHARE ********" _
                         Or orinigalCart(i).t_productProperty = "********* TA ********" Or orinigalCart(i).t_productProperty = "******* CONTINUE ******" _
                         Or orinigalCart(i).t_productProperty = "******* SIDES *******" Or orinigalCart(i).t_productProperty = "******* MTF *******" _
                         Or orinigalCart(i).t_productProperty = "******* LUNCH *******" _
                         Or orinigalCart(i).t_productProperty = "******* HOLD *******" Or orinigalCart(i).t_productProperty = "******* TBC *******" _
                         Or orinigalCart(i).t_productProperty = "**** TBC Coffees ***" Or orinigalCart(i).t_productProperty = "**** No Entrees ****" _
                         Or orinigalCart(i).t_productProperty = "****** Hold Kitchen ******" Or orinigalCart(i).t_productProperty = "**** Ignore Kitchen ****" _
                         Or orinigalCart(i).t_productProperty = "****** Hurry Please ******" Then
                        ' One marker is enough to cancel reformatting, so the scan stops at the
                        ' first match.
                        continueFlag = 0
                        Exit For
                    End If
                Next
            End If

            ' The pass-through returns the same list object that was passed in, not a copy.
            If continueFlag = 0 Then
                newCart = orinigalCart
            Else

                ' Any exception inside the expansion or removal passes is discarded, for example
                ' ToUpper on a line with no product text. Sorting and grouping still run on the
                ' list as it stands at that point.
                Try
                    ' The upper bound of a VB For loop is read once on entry. Lines appended
                    ' during this pass are therefore not visited, and each set-menu line present
                    ' at entry is expanded once.
                    For i = 0 To orinigalCart.Count - 1
                        ' Expansion needs an exact match on the upper-cased name. The removal pass
                        ' further down uses the same exact names, so only expanded lines are removed.
                        Select Case orinigalCart(i).t_productProperty.ToUpper()

                            ' A Downtown banquet becomes three course lines: entree, main and
                            ' dessert. In the cold entree list, the bracketed suffix adds one more
                            ' line naming that salad; the plain name lists each salad once.
                            Case "DOWNTOWN BANQUET", "DOWNTOWN BANQUET (TABOULI)", "DOWNTOWN BANQUET (FATOUSH)"
                                Dim newLineItem As New cartDTO
                                ' Category numbers decide the group in the grouping loop below: 1
                                ' is entree, 2 is main, 3 is sides and 4 is desserts.
                                newLineItem.t_itemCategoryProperty = 1
                                If orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN BANQUET (TABOULI)" Then
                                    ' VB has no escape sequences, so the "\r\n" text here is
                                    ' printed as literal characters; the actual line breaks come
                                    ' from vbCrLf. The heading is "DOWNTOWN-BANQUET" with a
                                    ' hyphen, so the removal below
                                    ' does not delete this new line.
                                    newLineItem.t_productProperty = "DOWNTOWN-BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "TABOULI" & vbCrLf & "FATOUSH" & vbCrLf & "TABOULI" & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "KABKOUB" & vbCrLf & "SAMBUSEK" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "CORRIANDER POTATOES"
                                ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN BANQUET (FATOUSH)" Then
                                    newLineItem.t_productProperty = "DOWNTOWN-BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "TABOULI" & vbCrLf & "FATOUSH" & vbCrLf & "FATOUSH" & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "KABKOUB" & vbCrLf & "SAMBUSEK" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "CORRIANDER POTATOES"
                                Else
                                    newLineItem.t_productProperty = "DOWNTOWN-BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "TABOULI" & vbCrLf & "FATOUSH" & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "KABKOUB" & vbCrLf & "SAMBUSEK" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "CORRIANDER POTATOES"
                                End If
                                ' Each added line copies the quantity of the set-menu line, so a
                                ' banquet for 4 sends 4 of every course line.
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                ' A fresh object is needed for each line, because List.Add stores
                                ' the reference. Reusing the previous object would make every
                                ' appended entry the same line.
                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 2
                                newLineItem.t_productProperty = "SKEWERS"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 4
                                newLineItem.t_productProperty = "FRUIT PLATTER" & vbCrLf & "LEABANESE COFFEE"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)


                            ' The seafood banquet also sends entree, main and dessert lines. Here
                            ' the plain name lists neither salad, and each suffix adds only the
                            ' salad it names.
                            Case "DOWNTOWN SEAFOOD BANQUET", "DOWNTOWN SEAFOOD BANQUET (TABOULI)", "DOWNTOWN SEAFOOD BANQUET (FATOUSH)"
                                Dim newLineItem As New cartDTO
                                newLineItem.t_itemCategoryProperty = 1
                                If orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN SEAFOOD BANQUET (TABOULI)" Then
                                    newLineItem.t_productProperty = "SEAFOOD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "TABOULI" & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "SIZZLING GARLIC CHILLI PRAWNS" & vbCrLf & "SALT - PEPPER SQUID"
                                ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN SEAFOOD BANQUET (FATOUSH)" Then
                                    newLineItem.t_productProperty = "SEAFOOD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "FATOUSH" & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "SIZZLING GARLIC CHILLI PRAWNS" & vbCrLf & "SALT - PEPPER SQUID"
                                Else
                                    newLineItem.t_productProperty = "SEAFOOD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "HUMMUS" & vbCrLf & "BABA GHANOUSH" & vbCrLf & "LABNE" & vbCrLf & "SHANGLISH" & vbCrLf & "MIXED PICKLES" & vbCrLf & "KIBBI NEYEH" & vbCrLf & "\r\n" & vbCrLf & "ENTRÉE HOT:" & vbCrLf & "SIZZLING GARLIC CHILLI PRAWNS" & vbCrLf & "SALT - PEPPER SQUID"
                                End If
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 2
                                newLineItem.t_productProperty = "SAMKE HARRA" & vbCrLf & "BARRAMUNDI FILLETS"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 4
                                newLineItem.t_productProperty = "FRUIT PLATTER" & vbCrLf & "LEABANESE COFFEE"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                            ' Mixed grill and standard banquets send only an entree line and a
                            ' main line. On their own they produce no DESSERTS group.
                            Case "DOWNTOWN MIXED GRILL BANQUET", "DOWNTOWN MIXED GRILL BANQUET (TABOULI)", "DOWNTOWN MIXED GRILL BANQUET (FATOUSH)"
                                Dim newLineItem As New cartDTO
                                newLineItem.t_itemCategoryProperty = 1
                                If orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MIXED GRILL BANQUET (TABOULI)" Then
                                    newLineItem.t_productProperty = "MIXED GRILL BANQUET (COLD)" & "\r\n" & vbCrLf & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "TABOULI" & vbCrLf & vbCrLf & "(HOT):" & vbCrLf & "KABKOUB" & vbCrLf & "HOT CHIPS\r\n"
                                ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MIXED GRILL BANQUET (FATOUSH)" Then
                                    newLineItem.t_productProperty = "MIXED GRILL BANQUET (COLD)" & "\r\n" & vbCrLf & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "FATOUSH" & vbCrLf & vbCrLf & "(HOT):" & vbCrLf & "KABKOUB" & vbCrLf & "HOT CHIPS\r\n"
                                Else
                                    newLineItem.t_productProperty = "MIXED GRILL BANQUET (COLD)" & "\r\n" & vbCrLf & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & vbCrLf & "(HOT):" & vbCrLf & "KABKOUB" & vbCrLf & "HOT CHIPS\r\n"
                                End If
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 2
                                newLineItem.t_productProperty = "Skewers"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                            Case "DOWNTOWN STANDARD BANQUET", "DOWNTOWN STANDARD BANQUET (TABOULI)", "DOWNTOWN STANDARD BANQUET (FATOUSH)"
                                Dim newLineItem As New cartDTO
                                newLineItem.t_itemCategoryProperty = 1
                                If orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN STANDARD BANQUET (TABOULI)" Then
                                    newLineItem.t_productProperty = "STANDARD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "TABOULI" & "\r\n" & vbCrLf & "Entree Hot:" & vbCrLf & "Kabkoub" & vbCrLf & "Sambusek" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "HOT CHIPS"
                                ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN STANDARD BANQUET (FATOUSH)" Then
                                    newLineItem.t_productProperty = "STANDARD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & vbCrLf & "FATOUSH" & "\r\n" & vbCrLf & "Entree Hot:" & vbCrLf & "Kabkoub" & vbCrLf & "Sambusek" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "HOT CHIPS"
                                Else
                                    newLineItem.t_productProperty = "STANDARD BANQUET\r\n" & vbCrLf & vbCrLf & "Entree Cold:" & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "MIXED PICKLES" & vbCrLf & "VINE LEAVES" & "\r\n" & vbCrLf & "Entree Hot:" & vbCrLf & "Kabkoub" & vbCrLf & "Sambusek" & vbCrLf & "LEBANESE SAUSAGE" & vbCrLf & "HOT CHIPS"
                                End If
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                                newLineItem = New cartDTO
                                newLineItem.t_itemCategoryProperty = 2
                                newLineItem.t_productProperty = "Skewers"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)


                            ' The Mezza banquet becomes a single main-course line and no entree.
                            Case "DOWNTOWN MEZZA BANQUET"
                                Dim newLineItem As New cartDTO
                                newLineItem.t_itemCategoryProperty = 2
                                newLineItem.t_productProperty = "MEZZA BANQUET" & "\r\n" & vbCrLf & "Hummus" & vbCrLf & "Baba Ganoush" & vbCrLf & "Labne" & vbCrLf & "Mixed Pickles" & vbCrLf & "VINE LEAVES" & vbCrLf & "Shanklish" & vbCrLf & "Kibbi" & vbCrLf & "Neyeh" & vbCrLf & "Tabouli" & vbCrLf & "Fatoush" & vbCrLf & "Mixed Nuts"
                                newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                                orinigalCart.Add(newLineItem)

                        End Select

                        ' This If chain runs after the Select, on the same upper-cased text, for
                        ' every original line. Each of these four menus sends one entree line and
                        ' one main line with the dishes listed in a sentence.
                        If orinigalCart(i).t_productProperty.ToUpper() = "ATOM LOTUS MENU" Then
                            Dim newLineItem As New cartDTO
                            newLineItem.t_itemCategoryProperty = 1
                            newLineItem.t_productProperty = "LOTUS BANQ: Curry Puff, Miang Goong, Vegetarian Spring Roll, Salt and Pepper Egg Plant."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)
                            newLineItem = New cartDTO
                            newLineItem.t_itemCategoryProperty = 2
                            newLineItem.t_productProperty = "LOTUS BANQ: Choo Chee King Prawn, Duck Salad, Chicken Cashew Nut, Crispy Pork Prik Khing Sauce."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)

                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM JAMINE MENU" Then
                            Dim newLineItem As New cartDTO
                            newLineItem.t_itemCategoryProperty = 1
                            newLineItem.t_productProperty = "JASMINE BANQ: Miang Goong, Crab Spring Roll, Satay Chicken, Salt and Pepper Egg Plant."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)
                            newLineItem = New cartDTO
                            newLineItem.t_itemCategoryProperty = 2
                            newLineItem.t_productProperty = "JASMINE BANQ: Garlic and Pepper King Prawn, Barramundi Fillet Salad, Luv-a-Duck Panang, Crying Tiger."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)

                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM ORCHID MENU" Then
                            Dim newLineItem As New cartDTO
                            newLineItem.t_itemCategoryProperty = 1
                            newLineItem.t_productProperty = "ORCHID BANQ: Miang Goong, Crab Spring Roll, Money Bag, Satay Chicken."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)
                            newLineItem = New cartDTO
                            newLineItem.t_itemCategoryProperty = 2
                            newLineItem.t_productProperty = "ORCHID BANQ: Choo Chee King Prawn, Garlic and Pepper Barramundi fillet, Crispy Pork Stir fried, Duck Salad."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)

                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM ROYAL MENU" Then
                            Dim newLineItem As New cartDTO
                            newLineItem.t_itemCategoryProperty = 1
                            newLineItem.t_productProperty = "ROYAL BANQ: Miang Goong, Crab Spring Roll, Money Bag,Satay Chicken, Salt and Pepper Squid."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)
                            newLineItem = New cartDTO
                            newLineItem.t_itemCategoryProperty = 2
                            newLineItem.t_productProperty = "ROYAL BANQ: Sweet and Sour Prawn, Whole Baramundi Salad, Crispy Pork Stir Fried, Red Curry Duck."
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            orinigalCart.Add(newLineItem)
                        End If
                    Next

                    ' Removes the set-menu lines that were expanded. Expansion and removal share
                    ' one Try, so if expansion fails part-way, no set-menu line is removed.
                    For i = 0 To orinigalCart.Count - 1
                        ' The loop bound was fixed before any removal. Once the list has shrunk,
                        ' this check stops the loop before it indexes past the end.
                        If i > orinigalCart.Count - 1 Then Exit For
                        ' These checks mirror the Case lists and the ATOM names above. A name
                        ' added to one place must be added to the other as well. Otherwise the
                        ' set-menu line either stays next to its expansion, or is dropped with
                        ' nothing printed in its place.
                        If orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN BANQUET" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN BANQUET (TABOULI)" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN BANQUET (FATOUSH)" Then
                            orinigalCart.RemoveAt(i)
                            ' Stepping i back makes the loop re-check index i, which now holds the
                            ' line that followed the removed one. Trace: [Banquet, Banquet, Lamb]
                            ' removes at 0, removes at 0 again, reads Lamb at 0, and stops when i
                            ' reaches 1.
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN SEAFOOD BANQUET" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN SEAFOOD BANQUET (TABOULI)" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN SEAFOOD BANQUET (FATOUSH)" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MIXED GRILL BANQUET" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MIXED GRILL BANQUET (TABOULI)" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MIXED GRILL BANQUET (FATOUSH)" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN STANDARD BANQUET" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN STANDARD BANQUET (TABOULI)" Or orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN STANDARD BANQUET (FATOUSH)" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "DOWNTOWN MEZZA BANQUET" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1

                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM LOTUS MENU" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM JAMINE MENU" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM ORCHID MENU" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        ElseIf orinigalCart(i).t_productProperty.ToUpper() = "ATOM ROYAL MENU" Then
                            orinigalCart.RemoveAt(i)
                            i = i - 1
                        End If
                    Next
                Catch ex As Exception

                End Try

                ' The grouping below writes a header when it meets the first line of a category.
                ' Lines must therefore arrive grouped by category, and the comparer is given the
                ' category property for that.
                orinigalCart.Sort(New sortCartItems("t_itemCategoryProperty"))

                ' Name of the last group whose header was written. It stays empty until the first
                ' entree, main, side or dessert line.
                Dim previousCat As String = ""
                ' Mains are held here instead of going straight to newCart. That lets them be
                ' reordered by product text and written as one block under the MAIN header.
                Dim cartMains As New List(Of cartDTO)
                For i = 0 To orinigalCart.Count - 1

                    Dim newLineItem As New cartDTO
                    ' Category 0 lines are copied without a header and do not change previousCat.
                    ' A line whose category is outside 0 to 4 matches none of these branches and
                    ' is not copied to the result.
                    If orinigalCart(i).t_itemCategoryProperty = 0 Then

                        newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                        newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                        newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                        newCart.Add(newLineItem)

                    ElseIf orinigalCart(i).t_itemCategoryProperty = 1 Then

                        ' The ENTREE header is written only while previousCat is still empty, that
                        ' is, before any other group has started.
                        If previousCat = "" Then
                            newLineItem.t_productProperty = "****** ENTREE ******"
                            newLineItem.t_qtyProperty = 0
                            newCart.Add(newLineItem)

                            newLineItem = New cartDTO
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)
                            previousCat = "ENTREE"
                        Else
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)
                        End If

                    ElseIf orinigalCart(i).t_itemCategoryProperty = 2 Then

                        ' Every main after the first skips the header and only joins the buffer.
                        If previousCat = "MAIN" Then
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            cartMains.Add(newLineItem)
                        Else
                            ' The header goes into newCart now, but the mains stay in cartMains
                            ' until a side, a dessert or the end of the cart flushes them. Nothing
                            ' else is written in between, so the header still lands directly above
                            ' its mains.
                            newLineItem.t_productProperty = "******* MAIN *******"
                            newLineItem.t_qtyProperty = 0
                            newCart.Add(newLineItem)

                            newLineItem = New cartDTO
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            cartMains.Add(newLineItem)
                            previousCat = "MAIN"
                        End If

                    ElseIf orinigalCart(i).t_itemCategoryProperty = 3 Then
                        ' Side lines are written straight to newCart. The first side line closes
                        ' the mains block.
                        If previousCat = "SIDES" Then
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)
                        Else

                            ' Buffered mains are flushed before the next header so they stay under
                            ' MAIN. The buffer is then replaced with an empty list so the same
                            ' mains are not written twice.
                            If cartMains.Count > 0 Then
                                cartMains.Sort(New sortCartItems("t_productProperty"))
                                For d = 0 To cartMains.Count - 1
                                    Dim newItem As New cartDTO
                                    newItem.t_productProperty = cartMains(d).t_productProperty
                                    newItem.t_qtyProperty = cartMains(d).t_qtyProperty
                                    newItem.t_itemCategoryProperty = cartMains(d).t_itemCategoryProperty
                                    newCart.Add(newItem)
                                Next
                                cartMains = New List(Of cartDTO)
                                newLineItem = New cartDTO
                            End If

                            Try
                                ' The header text depends on shared invoice state. A business name
                                ' containing "THE HOUSE OF", in any letter case, gets the LUNCH
                                ' header; any other name gets SIDES.
                                If Constants.invoiceDTO.t_businessNameProperty.ToUpper().Contains("THE HOUSE OF") Then
                                    newLineItem.t_productProperty = "******* LUNCH *******"
                                Else
                                    newLineItem.t_productProperty = "******* SIDES *******"
                                End If
                            Catch ex As Exception
                                ' If the shared invoice or its business name is not set, reading
                                ' it throws and the SIDES header is used instead.
                                newLineItem.t_productProperty = "******* SIDES *******"
                            End Try

                            ' Header lines carry quantity 0, and no category is copied onto them.
                            newLineItem.t_qtyProperty = 0
                            newCart.Add(newLineItem)

                            newLineItem = New cartDTO
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)
                            previousCat = "SIDES"
                        End If

                    ElseIf orinigalCart(i).t_itemCategoryProperty = 4 Then
                        ' Desserts follow the same pattern as sides. Buffered mains are flushed,
                        ' the DESSERTS header is written once, and then each dessert line is
                        ' copied.
                        If previousCat = "DESSERTS" Then
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)
                        Else

                            If cartMains.Count > 0 Then
                                cartMains.Sort(New sortCartItems("t_productProperty"))
                                For d = 0 To cartMains.Count - 1
                                    Dim newItem As New cartDTO
                                    newItem.t_productProperty = cartMains(d).t_productProperty
                                    newItem.t_qtyProperty = cartMains(d).t_qtyProperty
                                    newItem.t_itemCategoryProperty = cartMains(d).t_itemCategoryProperty
                                    newCart.Add(newItem)
                                Next
                                cartMains = New List(Of cartDTO)
                                newLineItem = New cartDTO
                            End If

                            newLineItem.t_productProperty = "****** DESSERTS ******"
                            newLineItem.t_qtyProperty = 0
                            newCart.Add(newLineItem)

                            newLineItem = New cartDTO
                            newLineItem.t_productProperty = orinigalCart(i).t_productProperty
                            newLineItem.t_qtyProperty = orinigalCart(i).t_qtyProperty
                            newLineItem.t_itemCategoryProperty = orinigalCart(i).t_itemCategoryProperty
                            newCart.Add(newLineItem)

                            previousCat = "DESSERTS"
                        End If
                    End If
                Next

                ' add whats left of the Main to the cart
                If cartMains.Count > 0 Then
                    ' Mains are still buffered here when no side or dessert line follows them, as
                    ' in a cart of only entrees and mains.
                    cartMains.Sort(New sortCartItems("t_productProperty"))
                    For d = 0 To cartMains.Count - 1
                        Dim newItem As New cartDTO
                        newItem = New cartDTO
                        newItem.t_productProperty = cartMains.Item(d).t_productProperty
                        newItem.t_qtyProperty = cartMains.Item(d).t_qtyProperty
                        newItem.t_itemCategoryProperty = cartMains.Item(d).t_itemCategoryProperty
                        newCart.Add(newItem)
                    Next
                    cartMains = New List(Of cartDTO)
                End If
            End If
        Catch ex As Exception
            ' Any failure in the guard scans or the grouping returns the input list reference
            ' instead of a partly built newCart.
            newCart = tempCart
        End Try

        ' The returned list is one of three: the newly grouped list, the input list passed
        ' through, or the input list after a failure.
        Return newCart

    End Function

End Class
End Namespace
