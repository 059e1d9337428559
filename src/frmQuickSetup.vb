''' <summary>
''' Lets the user arrange quick-access product buttons, which sit in a grid of 35 slots per page,
''' under six category buttons per category page. Category pages run 1 to 4 and product pages run 1
''' to 4, so there are 24 categories with 140 positions each. A category is chosen through doCat,
''' which resets the product page and calls populateAllProducts to redraw both button sets from the
''' product DAO. A product click turns the selected category and slot into a category ID and an
''' absolute position. From there it either records a swap pick, returns an empty slot through the
''' shared return fields, or opens frmUpdateProduct. Closing the form by any route runs the three
''' cache DAO calls.
''' </summary>
Public Class frmQuickSetup
    ''' <summary>
    ''' Category page, 1 to 4. The absolute category ID is (catPage - 1) * 6 + categoryClicked, and
    ''' the same four-way If block is repeated wherever that ID is needed.
    ''' </summary>
    Dim catPage As Integer = 1
    ''' <summary>
    ''' Product page, 1 to 4. Each page holds 35 slots, so page p starts at absolute position 35 *
    ''' (p - 1) + 1.
    ''' </summary>
    Dim productPage As Integer = 1

    ''' <summary>
    ''' Index 1 to 6 of the selected category button on the current category page, not the absolute
    ''' category ID.
    ''' </summary>
    Dim categoryClicked As Integer = 1
    ''' <summary>
    ''' Holds the clicked button index 1 to 35 until the product click handler adds the page offset.
    ''' After that it holds the absolute position, for example 40 for button 5 on page 2.
    ''' </summary>
    Dim productClicked As Integer = 0

    ''' <summary>
    ''' Shared, so these can still be read through the class after this instance closes. When
    ''' returnLocation is 1, a click on an empty slot stores the category ID and absolute position
    ''' here and closes the form. Every other click path resets the two result fields to 0.
    ''' </summary>
    Public Shared returnLocation As Integer
    Public Shared returnCategoryID As Integer
    Public Shared returnReturnID As Integer

    'variables to catch products for swapping
    Dim doSwap As Integer = 0
    ''' <summary>
    ''' A value of 0 means the first product of a swap has not yet been picked. The product click
    ''' handler uses this to tell the first pick from the second.
    ''' </summary>
    Dim swapOne As Integer = 0
    Dim swapOneCat As Integer = 0
    Dim swapTwo As Integer = 0
    Dim swapTwoCat As Integer = 0

    ''' <summary>
    ''' Runs on every way out, including Escape, Cancel, a category swap, a sort, or an empty-slot
    ''' return. This means the three cache calls run after any changes this form wrote through the
    ''' DAOs.
    ''' </summary>
    Private Sub frmQuickSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim t_quickcache As New DAO.Cache.cacheDAOImpl
        t_quickcache.doQuickCategory()
        t_quickcache.doQuickProduct()
        t_quickcache.doProducts()
    End Sub

    Public Sub me_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character code 27 is Escape. Marking the key handled stops it from being processed
        ' further before the form closes.
        If Asc(e.KeyChar) = 27 Then
            e.Handled = True
            Close()
        End If
    End Sub

    Private Sub frmSetupHomepage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When a frmBack form is open, this form is moved to a fixed screen point. Otherwise it
        ' keeps its default location.
        If Application.OpenForms.OfType(Of frmBack).Any Then
            Me.Location = New Point(195, 30)
        End If

        'call cat button to populate products
        btn_cat_1.PerformClick()

        ' The click on btn_cat_1 above already runs doCat(1), which selects category 1, shows page
        ' 1 and repopulates. This second call draws the same data again.
        populateAllProducts()
    End Sub

    Private Sub frmSetupHomepage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' F12 swaps two whole categories by their absolute IDs. The input boxes default to 1 and
        ' 2.
        If e.KeyCode = Keys.F12 Then
            Dim t_cat_1 As Integer
            Dim t_cat_2 As Integer
            Try
                ' The InputBox string is implicitly converted to Integer. Non-numeric text, or the
                ' empty string returned on Cancel, throws here, and the handler exits without
                ' swapping.
                t_cat_1 = (InputBox("Please enter category 1", "Category 1", "1"))
            Catch ex As Exception
                Return
            End Try

            Try
                t_cat_2 = (InputBox("Please enter category 2", "Category 2", "2"))
            Catch ex As Exception
                Return
            End Try

            Try
                ' Both IDs must be distinct and lie in 1 to 24, which is 4 category pages times 6
                ' buttons. For example, 3 and 9 pass the checks, while 0, 25 or equal values fall
                ' through without any change.
                If t_cat_1 > 0 And t_cat_2 > 0 And t_cat_1 <> t_cat_2 Then
                    If t_cat_1 < 25 And t_cat_2 < 25 Then
                        'SWAP categories
                        Dim t_productDao As New DAO.Product.ProductDAOImpl
                        ' The form closes right after the swap instead of redrawing, so the
                        ' FormClosing cache calls run on the new layout.
                        t_productDao.swapCategories(t_cat_1, t_cat_2)
                        'END swap categories

                        Me.Close()
                    End If
                End If

            Catch ex As Exception
                Return
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Redraws the six category buttons for catPage, then the 35 product buttons for the selected
    ''' category and productPage. Every navigation, rename, swap and edit path calls this after
    ''' changing those fields.
    ''' </summary>
    Sub populateAllProducts()
        'GET the CATEGORIES
        Dim t_categories As New List(Of DTO.Product.quickCategoriesDTO)
        Dim t_products As New List(Of DTO.Product.quickProductsDTO)
        Dim t_quickProductDAO As New DAO.Product.ProductDAOImpl
        t_categories = t_quickProductDAO.getQuickCategories(catPage)

        'PUT CATEGORIES ON ALL BUTTONS
        Dim t_return As New Button
        ' Fills buttons in list order, so entry i - 1 goes to btn_cat_i. Buttons past the returned
        ' count are not touched by this loop.
        For i As Integer = 1 To t_categories.Count
            If i = 1 Then
                t_return = btn_cat_1
            ElseIf i = 2 Then
                t_return = btn_cat_2
            ElseIf i = 3 Then
                t_return = btn_cat_3
            ElseIf i = 4 Then
                t_return = btn_cat_4
            ElseIf i = 5 Then
                t_return = btn_cat_5
            ElseIf i = 6 Then
                t_return = btn_cat_6
            End If

            t_return.Text = t_categories(i - 1).categoryProperty

            ' A category whose show flag is 0 keeps its button but gets empty text.
            If t_categories(i - 1).t_showProperty = 0 Then
                t_return.Text = ""
            End If
        Next
        'END PUT CATEGORIES

        Dim categoryID As Integer = 0
        ' Absolute category ID from page and index. For example, catPage 3 with button 2 gives 12
        ' + 2 = 14. A catPage outside 1 to 4 leaves the ID at 0.
        If catPage = 1 Then
            categoryID = categoryClicked
        ElseIf catPage = 2 Then
            categoryID = 6 + (categoryClicked)
        ElseIf catPage = 3 Then
            categoryID = 12 + (categoryClicked)
        ElseIf catPage = 4 Then
            categoryID = 18 + (categoryClicked)
        End If

        'GET the PRODUCTS
        t_products = t_quickProductDAO.getQuickProducts(productPage, categoryID)

        'PUT PRODUCTS ON ALL BUTTONS
        For i As Integer = 1 To t_products.Count
            ' The new Button is replaced straight away by one of the form's buttons. For an index
            ' above 35, the Else branch exits the whole method, so at most 35 products are drawn.
            t_return = New Button
            If i = 1 Then
                t_return = btn_pro_1
            ElseIf i = 2 Then
                t_return = btn_pro_2
            ElseIf i = 3 Then
                t_return = btn_pro_3
            ElseIf i = 4 Then
                t_return = btn_pro_4
            ElseIf i = 5 Then
                t_return = btn_pro_5
            ElseIf i = 6 Then
                t_return = btn_pro_6
            ElseIf i = 7 Then
                t_return = btn_pro_7
            ElseIf i = 8 Then
                t_return = btn_pro_8
            ElseIf i = 9 Then
                t_return = btn_pro_9
            ElseIf i = 10 Then
                t_return = btn_pro_10
            ElseIf i = 11 Then
                t_return = btn_pro_11
            ElseIf i = 12 Then
                t_return = btn_pro_12
            ElseIf i = 13 Then
                t_return = btn_pro_13
            ElseIf i = 14 Then
                t_return = btn_pro_14
            ElseIf i = 15 Then
                t_return = btn_pro_15
            ElseIf i = 16 Then
                t_return = btn_pro_16
            ElseIf i = 17 Then
                t_return = btn_pro_17
            ElseIf i = 18 Then
                t_return = btn_pro_18
            ElseIf i = 19 Then
                t_return = btn_pro_19
            ElseIf i = 20 Then
                t_return = btn_pro_20
            ElseIf i = 21 Then
                t_return = btn_pro_21
            ElseIf i = 22 Then
                t_return = btn_pro_22
            ElseIf i = 23 Then
                t_return = btn_pro_23
            ElseIf i = 24 Then
                t_return = btn_pro_24
            ElseIf i = 25 Then
                t_return = btn_pro_25
            ElseIf i = 26 Then
                t_return = btn_pro_26
            ElseIf i = 27 Then
                t_return = btn_pro_27
            ElseIf i = 28 Then
                t_return = btn_pro_28
            ElseIf i = 29 Then
                t_return = btn_pro_29
            ElseIf i = 30 Then
                t_return = btn_pro_30
            ElseIf i = 31 Then
                t_return = btn_pro_31
            ElseIf i = 32 Then
                t_return = btn_pro_32
            ElseIf i = 33 Then
                t_return = btn_pro_33
            ElseIf i = 34 Then
                t_return = btn_pro_34
            ElseIf i = 35 Then
                t_return = btn_pro_35
            Else
                Return
            End If

            ' Gray is applied first, so slots that end up blank stay gray. Only slots with visible
            ' text get the stored colour through returnColor.
            t_return.BackColor = Color.Gray
            t_return.Text = t_products(i - 1).descriptionProperty
            ' A product whose show flag is 0 is blanked. The text check below then keeps its
            ' button gray.
            If t_products(i - 1).t_showProperty = 0 Then
                t_return.Text = ""
            End If

            If t_return.Text <> "" Then
                t_return.BackColor = returnColor(t_products(i - 1).colorProperty)
            End If
        Next
        'END PUT PRODUCTS
    End Sub

    ''' <summary>
    ''' Moves back one product page, not to page 1. The button visibility set by
    ''' showFirstNextPageButtons keeps this hidden on page 1.
    ''' </summary>
    Private Sub btnFirstPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirstPage.Click
        productPage = productPage - 1
        showFirstNextPageButtons()
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Moves forward one page. Next is hidden on page 4 and above, which keeps paging within the
    ''' 140 positions that returnID covers.
    ''' </summary>
    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        productPage = productPage + 1
        showFirstNextPageButtons()
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Page 1 hides the back button, pages 2 and 3 show both buttons, and any higher page hides
    ''' Next.
    ''' </summary>
    Sub showFirstNextPageButtons()
        If productPage = 1 Then
            btnFirstPage.Visible = False
            btnNextPage.Visible = True
        ElseIf productPage = 2 Then
            btnFirstPage.Visible = True
            btnNextPage.Visible = True
        ElseIf productPage = 3 Then
            btnFirstPage.Visible = True
            btnNextPage.Visible = True
        Else
            btnFirstPage.Visible = True
            btnNextPage.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the product paging buttons: page 1 hides up, pages 2 and 3 show both,
    ''' and page 4 or more hides down.
    ''' </summary>
    Sub showUpDownPageButtons()
        If catPage = 1 Then
            btn_up.Visible = False
            btn_down.Visible = True
        ElseIf catPage = 2 Then
            btn_up.Visible = True
            btn_down.Visible = True
        ElseIf catPage = 3 Then
            btn_up.Visible = True
            btn_down.Visible = True
        Else
            btn_up.Visible = True
            btn_down.Visible = False
        End If
    End Sub

    Private Sub btn_down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_down.Click
        ' After the page changes, selection goes back to the first category of the new page.
        ' Calling the btn_cat_1 handler runs doCat(1), which redraws the category texts for the
        ' new catPage.
        catPage = catPage + 1
        showUpDownPageButtons()
        categoryClicked = 1
        btn_cat_1_Click(sender, e)
    End Sub

    Private Sub btn_up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_up.Click
        ' Category page 1 has no page above it, so the click is ignored there.
        If catPage = 1 Then
            Return
        End If

        catPage = catPage - 1
        showUpDownPageButtons()
        categoryClicked = 1
        btn_cat_1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Inverse of returnColor. It maps a button's BackColor back to the colour name stored with the
    ''' product, and any colour not listed gives "gray". Both functions must use the same RGB
    ''' values, or a colour read back here would come out as gray.
    ''' </summary>
    Function ret(ByVal t_button As Button) As String
        Dim t_color As String = "gray"
        If t_button.BackColor = Color.FromArgb(243, 73, 74) Then
            t_color = "red"
        ElseIf t_button.BackColor = Color.Gray Then
            t_color = "gray"
        ElseIf t_button.BackColor = Color.FromArgb(238, 178, 64) Then
            t_color = "orange"
        ElseIf t_button.BackColor = Color.FromArgb(0, 173, 238) Then
            t_color = "blue"
        ElseIf t_button.BackColor = Color.Olive Then
            t_color = "olive"
        ElseIf t_button.BackColor = Color.FromArgb(132, 196, 71) Then
            t_color = "green"
        Else
            t_color = "gray"
        End If

        Return t_color
    End Function

    ''' <summary>
    ''' One handler serves all 35 product buttons. It finds the clicked one by checking which button
    ''' has focus rather than by sender. If none is focused, productClicked keeps its previous value
    ''' and the description stays empty.
    ''' </summary>
    Private Sub btn_pro_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_pro_1.Click, btn_pro_2.Click, btn_pro_3.Click, btn_pro_4.Click, btn_pro_5.Click, btn_pro_6.Click, btn_pro_7.Click, btn_pro_8.Click, btn_pro_9.Click, btn_pro_10.Click, btn_pro_11.Click, btn_pro_12.Click, btn_pro_13.Click, btn_pro_14.Click, btn_pro_15.Click, btn_pro_16.Click, btn_pro_17.Click, btn_pro_18.Click, btn_pro_19.Click, btn_pro_20.Click, btn_pro_21.Click, btn_pro_22.Click, btn_pro_23.Click, btn_pro_24.Click, btn_pro_25.Click, btn_pro_26.Click, btn_pro_27.Click, btn_pro_28.Click, btn_pro_29.Click, btn_pro_30.Click, btn_pro_31.Click, btn_pro_32.Click, btn_pro_33.Click, btn_pro_34.Click, btn_pro_35.Click
        Dim t_description As String = ""
        Dim t_color As String = "gray"

        If btn_pro_1.Focused = True Then
            productClicked = 1

            t_description = btn_pro_1.Text
            t_color = ret(btn_pro_1)

        ElseIf btn_pro_2.Focused = True Then
            productClicked = 2

            t_description = btn_pro_2.Text
            t_color = ret(btn_pro_2)

        ElseIf btn_pro_3.Focused = True Then
            productClicked = 3

            t_description = btn_pro_3.Text
            t_color = ret(btn_pro_3)

        ElseIf btn_pro_4.Focused = True Then
            productClicked = 4

            t_description = btn_pro_4.Text
            t_color = ret(btn_pro_4)

        ElseIf btn_pro_5.Focused = True Then
            productClicked = 5

            t_description = btn_pro_5.Text
            t_color = ret(btn_pro_5)

        ElseIf btn_pro_6.Focused = True Then
            productClicked = 6

            t_description = btn_pro_6.Text
            t_color = ret(btn_pro_6)

        ElseIf btn_pro_7.Focused = True Then
            productClicked = 7

            t_description = btn_pro_7.Text
            t_color = ret(btn_pro_7)

        ElseIf btn_pro_8.Focused = True Then
            productClicked = 8

            t_description = btn_pro_8.Text
            t_color = ret(btn_pro_8)

        ElseIf btn_pro_9.Focused = True Then
            productClicked = 9

            t_description = btn_pro_9.Text
            t_color = ret(btn_pro_9)

        ElseIf btn_pro_10.Focused = True Then
            productClicked = 10

            t_description = btn_pro_10.Text
            t_color = ret(btn_pro_10)

        ElseIf btn_pro_11.Focused = True Then
            productClicked = 11

            t_description = btn_pro_11.Text
            t_color = ret(btn_pro_11)

        ElseIf btn_pro_12.Focused = True Then
            productClicked = 12

            t_description = btn_pro_12.Text
            t_color = ret(btn_pro_12)

        ElseIf btn_pro_13.Focused = True Then
            productClicked = 13

            t_description = btn_pro_13.Text
            t_color = ret(btn_pro_13)

        ElseIf btn_pro_14.Focused = True Then
            productClicked = 14

            t_description = btn_pro_14.Text
            t_color = ret(btn_pro_14)

        ElseIf btn_pro_15.Focused = True Then
            productClicked = 15

            t_description = btn_pro_15.Text
            t_color = ret(btn_pro_15)

        ElseIf btn_pro_16.Focused = True Then
            productClicked = 16

            t_description = btn_pro_16.Text
            t_color = ret(btn_pro_16)

        ElseIf btn_pro_17.Focused = True Then
            productClicked = 17

            t_description = btn_pro_17.Text
            t_color = ret(btn_pro_17)

        ElseIf btn_pro_18.Focused = True Then
            productClicked = 18

            t_description = btn_pro_18.Text
            t_color = ret(btn_pro_18)

        ElseIf btn_pro_19.Focused = True Then
            productClicked = 19

            t_description = btn_pro_19.Text
            t_color = ret(btn_pro_19)

        ElseIf btn_pro_20.Focused = True Then
            productClicked = 20

            t_description = btn_pro_20.Text
            t_color = ret(btn_pro_20)

        ElseIf btn_pro_21.Focused = True Then
            productClicked = 21

            t_description = btn_pro_21.Text
            t_color = ret(btn_pro_21)

        ElseIf btn_pro_22.Focused = True Then
            productClicked = 22

            t_description = btn_pro_22.Text
            t_color = ret(btn_pro_22)

        ElseIf btn_pro_23.Focused = True Then
            productClicked = 23

            t_description = btn_pro_23.Text
            t_color = ret(btn_pro_23)

        ElseIf btn_pro_24.Focused = True Then
            productClicked = 24

            t_description = btn_pro_24.Text
            t_color = ret(btn_pro_24)

        ElseIf btn_pro_25.Focused = True Then
            productClicked = 25

            t_description = btn_pro_25.Text
            t_color = ret(btn_pro_25)

        ElseIf btn_pro_26.Focused = True Then
            productClicked = 26

            t_description = btn_pro_26.Text
            t_color = ret(btn_pro_26)

        ElseIf btn_pro_27.Focused = True Then
            productClicked = 27

            t_description = btn_pro_27.Text
            t_color = ret(btn_pro_27)

        ElseIf btn_pro_28.Focused = True Then
            productClicked = 28

            t_description = btn_pro_28.Text
            t_color = ret(btn_pro_28)

        ElseIf btn_pro_29.Focused = True Then
            productClicked = 29

            t_description = btn_pro_29.Text
            t_color = ret(btn_pro_29)

        ElseIf btn_pro_30.Focused = True Then
            productClicked = 30

            t_description = btn_pro_30.Text
            t_color = ret(btn_pro_30)

        ElseIf btn_pro_31.Focused = True Then
            productClicked = 31

            t_description = btn_pro_31.Text
            t_color = ret(btn_pro_31)

        ElseIf btn_pro_32.Focused = True Then
            productClicked = 32

            t_description = btn_pro_32.Text
            t_color = ret(btn_pro_32)

        ElseIf btn_pro_33.Focused = True Then
            productClicked = 33

            t_description = btn_pro_33.Text
            t_color = ret(btn_pro_33)

        ElseIf btn_pro_34.Focused = True Then
            productClicked = 34

            t_description = btn_pro_34.Text
            t_color = ret(btn_pro_34)

        ElseIf btn_pro_35.Focused = True Then
            productClicked = 35

            t_description = btn_pro_35.Text
            t_color = ret(btn_pro_35)
        End If

        ' Same absolute category ID as in populateAllProducts. For example, catPage 2 with button
        ' 4 gives 10.
        Dim t_categoryID As Integer = 0
        If catPage = 1 Then
            t_categoryID = categoryClicked
        ElseIf catPage = 2 Then
            t_categoryID = 6 + (categoryClicked)
        ElseIf catPage = 3 Then
            t_categoryID = 12 + (categoryClicked)
        ElseIf catPage = 4 Then
            t_categoryID = 18 + (categoryClicked)
        End If

        'find the product ID from the category ID and the position
        Dim t_productDao As New DAO.Product.ProductDAOImpl
        Dim t_productID As Integer = 0
        ' returnID must run before the page offset is added below. It expects a button index 1 to
        ' 35 and applies the page offset itself, while a value above 35 would fall through to its
        ' default of 1. A result of 0 is treated below as an empty slot.
        t_productID = t_productDao.getProductByQuick(t_categoryID, returnID())

        ' Turns the button index into an absolute position: +35 on page 2, +70 on page 3 and +105
        ' on page 4. For example, button 5 on page 3 becomes 75. Page 1 needs no offset.
        If productPage = 2 Then
            productClicked = productClicked + 35
        ElseIf productPage = 3 Then
            productClicked = productClicked + 70
        ElseIf productPage = 4 Then
            productClicked = productClicked + 105
        End If

        'if we are doing a swap
        If doSwap = 1 Then
            'check if that is the first or second one
            If swapOne = 0 Then
                ' The first pick stores the absolute position and category, then waits for a
                ' second product click. The pick may be on another page or in another category.
                swapOne = productClicked
                swapOneCat = t_categoryID
                lblSwap.Text = "Select your Second product!"
            Else
                swapTwo = productClicked
                swapTwoCat = t_categoryID

                'SWAP NOW!!!
                Dim t_swapOne As New DTO.Product.quickProductsDTO
                ' Both slots are read before either is written. If swapHomepage ran between the
                ' two reads, the second read would return data that had already been overwritten.
                t_swapOne = t_productDao.getHomegeTextFor(swapOne, swapOneCat)

                Dim t_swapTwo As New DTO.Product.quickProductsDTO
                t_swapTwo = t_productDao.getHomegeTextFor(swapTwo, swapTwoCat)

                ' Each slot receives the other slot's data, so after both calls the two products
                ' have traded positions.
                t_productDao.swapHomepage(t_swapTwo, swapOne, swapOneCat)
                t_productDao.swapHomepage(t_swapOne, swapTwo, swapTwoCat)

                'refresh current page
                populateAllProducts()

                ' Clicking the current category button again runs doCat, which also resets
                ' productPage to 1. So after a swap the view always returns to the first product
                ' page.
                If categoryClicked = 1 Then
                    btn_cat_1.PerformClick()
                ElseIf categoryClicked = 2 Then
                    btn_cat_2.PerformClick()
                ElseIf categoryClicked = 3 Then
                    btn_cat_3.PerformClick()
                ElseIf categoryClicked = 4 Then
                    btn_cat_4.PerformClick()
                ElseIf categoryClicked = 5 Then
                    btn_cat_5.PerformClick()
                ElseIf categoryClicked = 6 Then
                    btn_cat_6.PerformClick()
                End If


                ' Clears swap mode so that the next product click opens the editor again.
                doSwap = 0
                swapOne = 0
                swapOneCat = 0
                swapTwo = 0
                swapTwoCat = 0
                lblSwap.Text = "Click 'Swap' to start..."
            End If
            ' In swap mode the click never goes on to the return or edit path below.
            Return
        End If

        ' Return mode only takes effect for an empty slot, where returnID's position maps to
        ' product ID 0. Clicking an occupied slot clears the results and falls through to the
        ' editor like a normal click.
        If returnLocation = 1 Then
            If t_productID = 0 Then
                returnCategoryID = t_categoryID
                returnReturnID = productClicked
                Me.Close()
                Return
            Else
                returnCategoryID = 0
                returnReturnID = 0
            End If
        Else
            returnCategoryID = 0
            returnReturnID = 0
        End If

        ' frmUpdateProduct is set through its default instance before ShowDialog. Product ID 0
        ' tells it the slot is empty.
        frmUpdateProduct.productID = t_productID

        If catPage = 1 Then
            frmUpdateProduct.catID = categoryClicked
        ElseIf catPage = 2 Then
            frmUpdateProduct.catID = 6 + (categoryClicked)
        ElseIf catPage = 3 Then
            frmUpdateProduct.catID = 12 + (categoryClicked)
        ElseIf catPage = 4 Then
            frmUpdateProduct.catID = 18 + (categoryClicked)
        End If

        ' Passes the absolute position, for example 40 for button 5 on page 2, not the button
        ' index.
        frmUpdateProduct.positionID = productClicked
        frmUpdateProduct.productDescription = t_description
        frmUpdateProduct.productColor = t_color
        frmUpdateProduct.ShowDialog()

        ' The dialog is modal, so this runs after it closes and shows any edit it made.
        populateAllProducts()
    End Sub

#Region "Category Click Functions"
    Private Sub btn_cat_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_1.Click
        doCat(1)
    End Sub

    Private Sub btn_cat_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_2.Click
        doCat(2)
    End Sub

    Private Sub btn_cat_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_3.Click
        doCat(3)
    End Sub

    Private Sub btn_cat_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_4.Click
        doCat(4)
    End Sub

    Private Sub btn_cat_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_5.Click
        doCat(5)
    End Sub

    Private Sub btn_cat_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cat_6.Click
        doCat(6)
    End Sub
#End Region

#Region "Rename Links Click Functions"
    ''' <summary>
    ''' Selects and redraws the category first, then opens the rename dialog with the absolute ID,
    ''' which for button 1 is 1, 7, 13 or 19 by page. The current button text is passed as the
    ''' starting name.
    ''' </summary>
    Private Sub lnkRename_cat_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_1.LinkClicked
        doCat(1)
        If catPage = 1 Then
            frmUpdateCategory.catID = 1
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 7
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 13
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 19
        End If
        frmUpdateCategory.categoryName = btn_cat_1.Text
        frmUpdateCategory.ShowDialog()
        ' The selection is set again and the list redrawn after the modal dialog closes, so the
        ' button shows the new name.
        categoryClicked = 1
        productPage = 1
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Button 2 maps to IDs 2, 8, 14 or 20 by category page.
    ''' </summary>
    Private Sub lnkRename_cat_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_2.LinkClicked
        doCat(2)
        If catPage = 1 Then
            frmUpdateCategory.catID = 2
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 8
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 14
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 20
        End If
        frmUpdateCategory.categoryName = btn_cat_2.Text
        frmUpdateCategory.ShowDialog()
        categoryClicked = 2
        productPage = 1
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Button 3 maps to IDs 3, 9, 15 or 21 by category page.
    ''' </summary>
    Private Sub lnkRename_cat_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_3.LinkClicked
        doCat(3)
        If catPage = 1 Then
            frmUpdateCategory.catID = 3
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 9
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 15
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 21
        End If
        frmUpdateCategory.categoryName = btn_cat_3.Text
        frmUpdateCategory.ShowDialog()
        categoryClicked = 3
        productPage = 1
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Button 4 maps to IDs 4, 10, 16 or 22 by category page.
    ''' </summary>
    Private Sub lnkRename_cat_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_4.LinkClicked
        doCat(4)
        If catPage = 1 Then
            frmUpdateCategory.catID = 4
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 10
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 16
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 22
        End If
        frmUpdateCategory.categoryName = btn_cat_4.Text
        frmUpdateCategory.ShowDialog()
        categoryClicked = 4
        productPage = 1
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Button 5 maps to IDs 5, 11, 17 or 23 by category page.
    ''' </summary>
    Private Sub lnkRename_cat_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_5.LinkClicked
        doCat(5)
        If catPage = 1 Then
            frmUpdateCategory.catID = 5
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 11
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 17
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 23
        End If
        frmUpdateCategory.categoryName = btn_cat_5.Text
        frmUpdateCategory.ShowDialog()
        categoryClicked = 5
        productPage = 1
        populateAllProducts()
    End Sub

    ''' <summary>
    ''' Button 6 maps to IDs 6, 12, 18 or 24 by category page.
    ''' </summary>
    Private Sub lnkRename_cat_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRename_cat_6.LinkClicked
        doCat(6)
        If catPage = 1 Then
            frmUpdateCategory.catID = 6
        ElseIf catPage = 2 Then
            frmUpdateCategory.catID = 12
        ElseIf catPage = 3 Then
            frmUpdateCategory.catID = 18
        ElseIf catPage = 4 Then
            frmUpdateCategory.catID = 24
        End If
        frmUpdateCategory.categoryName = btn_cat_6.Text
        frmUpdateCategory.ShowDialog()
        categoryClicked = 6
        productPage = 1
        populateAllProducts()
    End Sub
#End Region

    ''' <summary>
    ''' Selects category button index 1 to 6 on the current page and resets product paging to page
    ''' 1. Each branch redraws the grid, clears the border and pin image from all six buttons, then
    ''' marks the chosen one. An index outside 1 to 6 changes nothing.
    ''' </summary>
    Sub doCat(ByVal index As Integer)
        If index = 1 Then
            categoryClicked = 1
            productPage = 1
            ' The redraw runs with productPage already reset to 1. The paging buttons are then set
            ' to the page 1 state directly rather than through showFirstNextPageButtons.
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_1.FlatAppearance.BorderSize = 2
            btn_cat_1.Image = My.Resources.Pin
            btn_cat_1.ImageAlign = ContentAlignment.MiddleLeft

        ElseIf index = 2 Then
            categoryClicked = 2
            productPage = 1
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_2.FlatAppearance.BorderSize = 2
            btn_cat_2.Image = My.Resources.Pin
            btn_cat_2.ImageAlign = ContentAlignment.MiddleLeft

        ElseIf index = 3 Then
            categoryClicked = 3
            productPage = 1
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_3.FlatAppearance.BorderSize = 2
            btn_cat_3.Image = My.Resources.Pin
            btn_cat_3.ImageAlign = ContentAlignment.MiddleLeft

        ElseIf index = 4 Then
            categoryClicked = 4
            productPage = 1
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_4.FlatAppearance.BorderSize = 2
            btn_cat_4.Image = My.Resources.Pin
            btn_cat_4.ImageAlign = ContentAlignment.MiddleLeft

        ElseIf index = 5 Then
            categoryClicked = 5
            productPage = 1
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_5.FlatAppearance.BorderSize = 2
            btn_cat_5.Image = My.Resources.Pin
            btn_cat_5.ImageAlign = ContentAlignment.MiddleLeft

        ElseIf index = 6 Then
            categoryClicked = 6
            productPage = 1
            populateAllProducts()
            btnFirstPage.Visible = False
            btnNextPage.Visible = True

            btn_cat_1.FlatAppearance.BorderSize = 0
            btn_cat_1.Image = Nothing
            btn_cat_2.FlatAppearance.BorderSize = 0
            btn_cat_2.Image = Nothing
            btn_cat_3.FlatAppearance.BorderSize = 0
            btn_cat_3.Image = Nothing
            btn_cat_4.FlatAppearance.BorderSize = 0
            btn_cat_4.Image = Nothing
            btn_cat_5.FlatAppearance.BorderSize = 0
            btn_cat_5.Image = Nothing
            btn_cat_6.FlatAppearance.BorderSize = 0
            btn_cat_6.Image = Nothing

            btn_cat_6.FlatAppearance.BorderSize = 2
            btn_cat_6.Image = My.Resources.Pin
            btn_cat_6.ImageAlign = ContentAlignment.MiddleLeft
        End If
    End Sub

    ''' <summary>
    ''' Maps a stored colour name to the button colour. The names are case-sensitive, and any name
    ''' not listed gives gray, as in ret.
    ''' </summary>
    Function returnColor(ByVal color As String) As System.Drawing.Color
        Dim t_Color As New System.Drawing.Color

        If color = "red" Then
            t_Color = CType(System.Drawing.Color.FromArgb(243, 73, 74), System.Drawing.Color)
        ElseIf color = "gray" Then
            t_Color = System.Drawing.Color.Gray
        ElseIf color = "orange" Then
            t_Color = CType(System.Drawing.Color.FromArgb(238, 178, 64), System.Drawing.Color)
        ElseIf color = "blue" Then
            t_Color = CType(System.Drawing.Color.FromArgb(0, 173, 238), System.Drawing.Color)
        ElseIf color = "olive" Then
            t_Color = System.Drawing.Color.Olive
        ElseIf color = "green" Then
            t_Color = CType(System.Drawing.Color.FromArgb(132, 196, 71), System.Drawing.Color)
        Else
            t_Color = System.Drawing.Color.Gray
        End If

        Return t_Color
    End Function

    ''' <summary>
    ''' Returns the absolute position, from 1 to 140, for button index productClicked on
    ''' productPage. On pages 1, 3 and 4 this equals productClicked + 35 * (productPage - 1). Any
    ''' page other than 1, 3 or 4 falls to the Else branch and gets the page 2 value. For example,
    ''' index 5 gives 5, 40, 75 or 110 on pages 1 to 4. An index outside 1 to 35 returns the default
    ''' of 1.
    ''' </summary>
    Function returnID()
        Dim t_productID As Integer = 1
        If productClicked = 1 Then
            If productPage = 1 Then
                t_productID = 1
            ElseIf productPage = 3 Then
                t_productID = 71
            ElseIf productPage = 4 Then
                t_productID = 106
            Else
                t_productID = 36
            End If
        ElseIf productClicked = 2 Then
            If productPage = 1 Then
                t_productID = 2
            ElseIf productPage = 3 Then
                t_productID = 72
            ElseIf productPage = 4 Then
                t_productID = 107
            Else
                t_productID = 37
            End If
        ElseIf productClicked = 3 Then
            If productPage = 1 Then
                t_productID = 3
            ElseIf productPage = 3 Then
                t_productID = 73
            ElseIf productPage = 4 Then
                t_productID = 108
            Else
                t_productID = 38
            End If
        ElseIf productClicked = 4 Then
            If productPage = 1 Then
                t_productID = 4
            ElseIf productPage = 3 Then
                t_productID = 74
            ElseIf productPage = 4 Then
                t_productID = 109
            Else
                t_productID = 39
            End If
        ElseIf productClicked = 5 Then
            If productPage = 1 Then
                t_productID = 5
            ElseIf productPage = 3 Then
                t_productID = 75
            ElseIf productPage = 4 Then
                t_productID = 110
            Else
                t_productID = 40
            End If
        ElseIf productClicked = 6 Then
            If productPage = 1 Then
                t_productID = 6
            ElseIf productPage = 3 Then
                t_productID = 76
            ElseIf productPage = 4 Then
                t_productID = 111
            Else
                t_productID = 41
            End If
        ElseIf productClicked = 7 Then
            If productPage = 1 Then
                t_productID = 7
            ElseIf productPage = 3 Then
                t_productID = 77
            ElseIf productPage = 4 Then
                t_productID = 112
            Else
                t_productID = 42
            End If
        ElseIf productClicked = 8 Then
            If productPage = 1 Then
                t_productID = 8
            ElseIf productPage = 3 Then
                t_productID = 78
            ElseIf productPage = 4 Then
                t_productID = 113
            Else
                t_productID = 43
            End If
        ElseIf productClicked = 9 Then
            If productPage = 1 Then
                t_productID = 9
            ElseIf productPage = 3 Then
                t_productID = 79
            ElseIf productPage = 4 Then
                t_productID = 114
            Else
                t_productID = 44
            End If
        ElseIf productClicked = 10 Then
            If productPage = 1 Then
                t_productID = 10
            ElseIf productPage = 3 Then
                t_productID = 80
            ElseIf productPage = 4 Then
                t_productID = 115
            Else
                t_productID = 45
            End If
        ElseIf productClicked = 11 Then
            If productPage = 1 Then
                t_productID = 11
            ElseIf productPage = 3 Then
                t_productID = 81
            ElseIf productPage = 4 Then
                t_productID = 116
            Else
                t_productID = 46
            End If
        ElseIf productClicked = 12 Then
            If productPage = 1 Then
                t_productID = 12
            ElseIf productPage = 3 Then
                t_productID = 82
            ElseIf productPage = 4 Then
                t_productID = 117
            Else
                t_productID = 47
            End If
        ElseIf productClicked = 13 Then
            If productPage = 1 Then
                t_productID = 13
            ElseIf productPage = 3 Then
                t_productID = 83
            ElseIf productPage = 4 Then
                t_productID = 118
            Else
                t_productID = 48
            End If
        ElseIf productClicked = 14 Then
            If productPage = 1 Then
                t_productID = 14
            ElseIf productPage = 3 Then
                t_productID = 84
            ElseIf productPage = 4 Then
                t_productID = 119
            Else
                t_productID = 49
            End If
        ElseIf productClicked = 15 Then
            If productPage = 1 Then
                t_productID = 15
            ElseIf productPage = 3 Then
                t_productID = 85
            ElseIf productPage = 4 Then
                t_productID = 120
            Else
                t_productID = 50
            End If
        ElseIf productClicked = 16 Then
            If productPage = 1 Then
                t_productID = 16
            ElseIf productPage = 3 Then
                t_productID = 86
            ElseIf productPage = 4 Then
                t_productID = 121
            Else
                t_productID = 51
            End If
        ElseIf productClicked = 17 Then
            If productPage = 1 Then
                t_productID = 17
            ElseIf productPage = 3 Then
                t_productID = 87
            ElseIf productPage = 4 Then
                t_productID = 122
            Else
                t_productID = 52
            End If
        ElseIf productClicked = 18 Then
            If productPage = 1 Then
                t_productID = 18
            ElseIf productPage = 3 Then
                t_productID = 88
            ElseIf productPage = 4 Then
                t_productID = 123
            Else
                t_productID = 53
            End If
        ElseIf productClicked = 19 Then
            If productPage = 1 Then
                t_productID = 19
            ElseIf productPage = 3 Then
                t_productID = 89
            ElseIf productPage = 4 Then
                t_productID = 124
            Else
                t_productID = 54
            End If
        ElseIf productClicked = 20 Then
            If productPage = 1 Then
                t_productID = 20
            ElseIf productPage = 3 Then
                t_productID = 90
            ElseIf productPage = 4 Then
                t_productID = 125
            Else
                t_productID = 55
            End If
        ElseIf productClicked = 21 Then
            If productPage = 1 Then
                t_productID = 21
            ElseIf productPage = 3 Then
                t_productID = 91
            ElseIf productPage = 4 Then
                t_productID = 126
            Else
                t_productID = 56
            End If
        ElseIf productClicked = 22 Then
            If productPage = 1 Then
                t_productID = 22
            ElseIf productPage = 3 Then
                t_productID = 92
            ElseIf productPage = 4 Then
                t_productID = 127
            Else
                t_productID = 57
            End If
        ElseIf productClicked = 23 Then
            If productPage = 1 Then
                t_productID = 23
            ElseIf productPage = 3 Then
                t_productID = 93
            ElseIf productPage = 4 Then
                t_productID = 128
            Else
                t_productID = 58
            End If
        ElseIf productClicked = 24 Then
            If productPage = 1 Then
                t_productID = 24
            ElseIf productPage = 3 Then
                t_productID = 94
            ElseIf productPage = 4 Then
                t_productID = 129
            Else
                t_productID = 59
            End If
        ElseIf productClicked = 25 Then
            If productPage = 1 Then
                t_productID = 25
            ElseIf productPage = 3 Then
                t_productID = 95
            ElseIf productPage = 4 Then
                t_productID = 130
            Else
                t_productID = 60
            End If
        ElseIf productClicked = 26 Then
            If productPage = 1 Then
                t_productID = 26
            ElseIf productPage = 3 Then
                t_productID = 96
            ElseIf productPage = 4 Then
                t_productID = 131
            Else
                t_productID = 61
            End If
        ElseIf productClicked = 27 Then
            If productPage = 1 Then
                t_productID = 27
            ElseIf productPage = 3 Then
                t_productID = 97
            ElseIf productPage = 4 Then
                t_productID = 132
            Else
                t_productID = 62
            End If
        ElseIf productClicked = 28 Then
            If productPage = 1 Then
                t_productID = 28
            ElseIf productPage = 3 Then
                t_productID = 98
            ElseIf productPage = 4 Then
                t_productID = 133
            Else
                t_productID = 63
            End If
        ElseIf productClicked = 29 Then
            If productPage = 1 Then
                t_productID = 29
            ElseIf productPage = 3 Then
                t_productID = 99
            ElseIf productPage = 4 Then
                t_productID = 134
            Else
                t_productID = 64
            End If
        ElseIf productClicked = 30 Then
            If productPage = 1 Then
                t_productID = 30
            ElseIf productPage = 3 Then
                t_productID = 100
            ElseIf productPage = 4 Then
                t_productID = 135
            Else
                t_productID = 65
            End If
        ElseIf productClicked = 31 Then
            If productPage = 1 Then
                t_productID = 31
            ElseIf productPage = 3 Then
                t_productID = 101
            ElseIf productPage = 4 Then
                t_productID = 136
            Else
                t_productID = 66
            End If
        ElseIf productClicked = 32 Then
            If productPage = 1 Then
                t_productID = 32
            ElseIf productPage = 3 Then
                t_productID = 102
            ElseIf productPage = 4 Then
                t_productID = 137
            Else
                t_productID = 67
            End If
        ElseIf productClicked = 33 Then
            If productPage = 1 Then
                t_productID = 33
            ElseIf productPage = 3 Then
                t_productID = 103
            ElseIf productPage = 4 Then
                t_productID = 138
            Else
                t_productID = 68
            End If
        ElseIf productClicked = 34 Then
            If productPage = 1 Then
                t_productID = 34
            ElseIf productPage = 3 Then
                t_productID = 104
            ElseIf productPage = 4 Then
                t_productID = 139
            Else
                t_productID = 69
            End If
        ElseIf productClicked = 35 Then
            If productPage = 1 Then
                t_productID = 35
            ElseIf productPage = 3 Then
                t_productID = 105
            ElseIf productPage = 4 Then
                t_productID = 140
            Else
                t_productID = 70
            End If
        End If

        Return t_productID
    End Function

    ''' <summary>
    ''' Closing here also runs the FormClosing cache calls.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Toggles swap mode. Turning it off clears both picks, so the next swap starts again from a
    ''' first pick.
    ''' </summary>
    Private Sub btnSwap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwap.Click
        If doSwap = 1 Then
            doSwap = 0
            swapOne = 0
            swapTwo = 0

            lblSwap.Text = "Click 'Swap' to start..."
        Else
            doSwap = 1
            lblSwap.Text = "Select your First product!"
        End If
    End Sub

    Private Sub btnSort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSort.Click
        ' returnClick is preset to 2 before the modal question. The sort continues only if the
        ' dialog leaves it at 1.
        frmQuestion.returnClick = 2
        frmQuestion.lblQuestion.Text = "This will re-arrange all products on this page." & vbNewLine & vbNewLine & "Are you really sure?."
        frmQuestion.ShowDialog()

        If frmQuestion.returnClick = 1 Then
            Dim categoryID As Integer = 0
            ' The sort applies to the whole selected category, using the same absolute ID as
            ' elsewhere, even though the prompt mentions this page.
            If catPage = 1 Then
                categoryID = categoryClicked
            ElseIf catPage = 2 Then
                categoryID = 6 + (categoryClicked)
            ElseIf catPage = 3 Then
                categoryID = 12 + (categoryClicked)
            ElseIf catPage = 4 Then
                categoryID = 18 + (categoryClicked)
            End If

            Dim t_DAO As New DAO.Quick.quickDAOImpl
            Dim t_productList As New List(Of DTO.Product.quickProductsDTO)
            t_productList = t_DAO.getListByCategoryID(categoryID)

            ' An empty category returns before the delete, so nothing is removed.
            If t_productList.Count = 0 Then
                Return
            End If

            'remove everything in the category
            t_DAO.DeleteAllItemsOnCategory(categoryID)

            'now re-add everything
            For i As Integer = 0 To t_productList.Count - 1
                ' Only product ID, colour, description and picture are copied into the new DTO.
                ' Any other field in the fetched list is not passed on.
                Dim t_productDTO As New DTO.Product.quickProductsDTO
                t_productDTO.productIDProperty = t_productList(i).productIDProperty
                t_productDTO.colorProperty = t_productList(i).colorProperty
                t_productDTO.descriptionProperty = t_productList(i).descriptionProperty
                t_productDTO.pictureProperty = t_productList(i).pictureProperty
                t_DAO.reAddProductsByCategory(t_productDTO, categoryID, i + 1)
            Next
            ' The form closes instead of redrawing, so the cache calls run on the re-numbered
            ' layout.
            Me.Close()
        End If
    End Sub
End Class
