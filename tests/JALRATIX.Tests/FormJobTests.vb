Imports JALRATIX.DAO.Product

''' <summary>
''' The forms that change data, each worked as a user works it from where the program
''' opens it, with the result read back through the DAO.
''' </summary>
Public Class FormJobTests

    ''' <summary>The search screen as the user works it: type, search, pick the row whose first cell is id.</summary>
    Friend Shared Sub Pick(ByVal f As Form, ByVal text As String, ByVal id As Integer, Optional ByVal idColumn As Object = 0)
        ' The cast assumes f is the search screen; any other form throws InvalidCastException
        ' before anything is typed.
        Dim search = CType(f, JALRATIX.frmSearch)
        search.t_search_customer.Text = text
        Screens.Press(search.btnSearch_customer)
        Dim found As Boolean = False
        ' The loop does not stop at a match, so when several rows carry the same id the last of
        ' them ends up as the current cell. idColumn may be an index or a column name, because
        ' Cells takes either.
        For Each row As DataGridViewRow In search.dg_Search.Rows
            If CInt(row.Cells(idColumn).Value) = id Then
                search.dg_Search.CurrentCell = row.Cells(0)
                row.Selected = True
                found = True
            End If
        Next
        ' The check comes before Select is pressed, so a missing row fails with the search text
        ' instead of selecting whatever row happened to be current.
        Assert.True(found, "no search row for " & text)
        Screens.Press(search.btnSelect_Search)
    End Sub

    ''' <summary>frmActivate (back office, Activate): with no row in keys every key is refused and the till stays the free version.</summary>
    <Fact>
    Public Sub ActivationKeyIsRefused()
        ' No row is added to keys first, so whatever key is typed has nothing to match.
        Screens.Run(Sub()
                        Dim f = Screens.Forms.frmActivate
                        ' The flag is set before Open so the form already has it when it starts.
                        f.dontEnd = 1
                        Screens.Open(f)
                        f.t_key.Text = "4711-0815-2024"
                        Screens.Press(f.btnActivate)
                        ' Pending work is pumped before the messages are read. Every message said
                        ' is joined into the failure text, so a failed check shows what the screen
                        ' said instead.
                        Till.Pump()
                        Assert.True(Screens.SaidAny("not valid"), String.Join(" // ", Screens.Said))
                        Screens.Press(f.btnCancel)
                        ' The refusal must leave keys empty, not insert the rejected key.
                        Assert.Equal(0, CInt(Till.Scalar("select count(*) from keys")))
                        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
                        ' The DAO is asked for the same key directly, so the refusal is checked
                        ' apart from the form as well.
                        Assert.Equal(0, st.activateSoftware("0", "4711-0815-2024"))
                        ' The registry setting is read back to show the till was not switched away
                        ' from the free version.
                        Dim settings = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
                        Assert.NotEqual("wilpldb.dll", CStr(settings.GetValue("exe_path")))
                    End Sub)
    End Sub

    ''' <summary>frmPromotions (back office, Promotions): one free after every 4 items of a category.</summary>
    <Fact>
    Public Sub PromotionIsSaved()
        Screens.Run(Sub()
                        ' The product is added before the form opens, so the new unique category
                        ' already exists in the data when cboCategory is filled.
                        Dim category = Db.Unique("Promo Cat")
                        Products.Add(Db.Unique("Promo Pie"), category, 5)
                        Dim f = Screens.Open(Screens.Forms.frmPromotions)
                        f.cboCategory.SelectedItem = category
                        f.t_every.Text = "4"
                        f.chkActive.Checked = True
                        Screens.Press(f.btnSave)
                        Till.Pump()
                        ' getLastPromotion returns the newest promotion, which is the one this
                        ' save just wrote.
                        Dim promo = New ProductDAOImpl().getLastPromotion()
                        Assert.Equal(category, promo.t_categoryProperty)
                        Assert.Equal(4, promo.t_everyProperty)
                        Assert.Equal(1, promo.t_showProperty)
                        ' The label must describe the saved promotion at once, with no reopen of
                        ' the form.
                        Assert.Contains("every 4 items", f.lblCurrent.Text)
                        f.Close()
                    End Sub)
    End Sub

    ''' <summary>frmIngredientMain: a new ingredient is saved, a product found through the search screen and the ingredient linked to it.</summary>
    <Fact>
    Public Sub IngredientIsSavedAndLinkedToAProduct()
        Screens.Run(Sub()
                        Dim productName = Db.Unique("Ing Burger")
                        Dim productID = Products.Add(productName, "Mains", 14)
                        Dim ingredient = Db.Unique("Beef")
                        Dim f = Screens.Open(Screens.Forms.frmIngredientMain)
                        ' New is pressed before the fields are typed, so the save creates a new
                        ' ingredient.
                        Screens.Press(f.btnNewIngredient)
                        f.t_name.Text = ingredient
                        f.t_unit.Text = "kg"
                        f.t_cost.Text = "12.5"
                        Screens.Press(f.btnSaveIngredient)
                        Dim dao As New JALRATIX.DAO.Ingredients.ingredientDAOImpl
                        ' The ingredient is read back by its unique name. An ID above 0 shows that
                        ' a row was inserted, and the text "12.5" must come back as the number
                        ' 12.5.
                        Dim saved = dao.getIngredientByName(ingredient)
                        Assert.True(saved.IDProperty > 0)
                        Assert.Equal("kg", saved.t_unitProperty)
                        Assert.Equal(12.5, saved.t_costProperty)

                        ' The handler is registered before the button that opens the search screen
                        ' is pressed. It then picks the row whose first cell is productID.
                        Screens.Answer("frmSearch", Sub(s) Pick(s, productName, productID))
                        Screens.Press(f.btnSearchProduct)
                        ' The label shows the product chosen on the search screen, so the link
                        ' below goes to that product.
                        Assert.Equal(productName, f.lblProduct.Text)
                        f.cboIngredient.SelectedItem = ingredient
                        f.t_usage.Text = "0.2"
                        Screens.Press(f.btnLink)
                        Dim links = dao.getLinkedIngProducts(productID)
                        Assert.Single(links)
                        Assert.Equal(ingredient, links(0).t_nameProperty)
                        ' The usage is compared to three decimals because it is a fractional
                        ' number.
                        Assert.Equal(0.2, links(0).t_usageProperty, 3)
                        ' Worked number: cost 12.5 per kg times usage 0.2 gives an ingredient cost
                        ' of 2.5 for the product.
                        Assert.Equal(2.5, dao.getItems(productID)(0).t_ingredientCostProperty, 3)
                        f.Close()
                    End Sub)
    End Sub

    ''' <summary>frmInvoice (back office, Invoice): the receipt header is saved and used at once.</summary>
    <Fact>
    Public Sub ReceiptHeaderIsSaved()
        ' Program.Start runs first because the DAO is used here, outside Screens.Run. The current
        ' header is kept so the Finally block can put it back.
        Program.Start()
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        Dim before = st.getInvoiceDetails()
        Try
            Screens.Run(Sub()
                            Dim name = Db.Unique("Harbour Cafe")
                            Dim f = Screens.Open(Screens.Forms.frmInvoice)
                            f.t_businessName.Text = name
                            f.t_abn.Text = "12 345 678 901"
                            f.t_address.Text = "1 Quay St, Sydney"
                            f.t_phone.Text = "02 9999 0000"
                            Screens.Press(f.btnSave)
                            Dim saved = st.getInvoiceDetails()
                            Assert.Equal(name, saved.t_businessNameProperty)
                            Assert.Equal("12 345 678 901", saved.t_abnProperty)
                            Assert.Equal("1 Quay St, Sydney", saved.t_addressProperty)
                            Assert.Equal("02 9999 0000", saved.t_phoneProperty)
                            ' Saving must also update the shared in-memory header that the till
                            ' uses, not only the database row.
                            Assert.Equal(name, JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty)
                        End Sub)
        Finally
            ' Both the stored row and the shared Constants copy are restored. Restoring only one
            ' would leave later tests printing this test's header.
            st.updateInvoiceDetails(before)
            JALRATIX.Common.Constants.invoiceDTO = before
        End Try
    End Sub

    ''' <summary>frmOnlineBooking (back office, Tools > Online Reservation App): a session's name, covers, bookable times and the message are saved.</summary>
    <Fact>
    Public Sub OnlineBookingSessionIsSaved()
        Screens.Run(Sub()
                        ' Enter returns the back office form, whose menu item opens the booking
                        ' screen below.
                        Dim back = BackOfficeTests.Enter()
                        ' The shop's database ships its sessions; the screen names and edits them.
                        Dim id As Integer
                        ' The handler edits the first shipped session. Its ID is captured into the
                        ' outer variable so the saved row can be found again after the screen
                        ' closes.
                        Screens.Answer("frmOnlineBooking", Sub(d)
                                                               Dim f = CType(d, JALRATIX.frmOnlineBooking)
                                                               Dim row = f.dgSessions.Rows(0)
                                                               id = CInt(row.Cells(0).Value)
                                                               row.Cells(1).Value = "Dinner"
                                                               row.Cells(2).Value = "24"
                                                               row.Cells("t_19").Value = True
                                                               row.Cells("t_19_half").Value = True
                                                               f.t_message.Text = "Book online for dinner"
                                                               Screens.Press(f.btnSave)
                                                           End Sub)
                        ' Opening the screen through the menu triggers the handler registered
                        ' above.
                        Screens.Menu(back.OnlineReservationAppToolStripMenuItem1)
                        ' Single throws unless exactly one saved session has the captured ID.
                        Dim session = New JALRATIX.DAO.Reservations.reservationDAOImpl().getOnlineBooking().Single(Function(s) s.IDProperty = id)
                        Assert.Equal("Dinner", session.t_sessionProperty)
                        Assert.Equal("24", CStr(session.t_coversProperty))
                        Assert.Equal(1, CInt(session.t_19Property))
                        Assert.Equal(1, CInt(session.t_19_halfProperty))
                        Assert.Equal(0, CInt(session.t_18Property))
                        Assert.Equal("Book online for dinner", session.t_messageProperty)
                    End Sub)
    End Sub

    ''' <summary>frmPizzaSize and frmPizzaTopping (product screen, pizza buttons): options are added to the product and one removed.</summary>
    <Fact>
    Public Sub PizzaOptionsAreSaved()
        Screens.Run(Sub()
                        Dim productID = Products.Add(Db.Unique("Margherita"), "Pizza", 16)
                        JALRATIX.frmPizzaSize.t_productID = productID
                        Dim size = Screens.Open(Screens.Forms.frmPizzaSize)
                        size.t_item.Text = "Large"
                        size.t_cost.Text = "4.5"
                        Screens.Press(size.btnAdd)
                        size.t_item.Text = "Family"
                        size.t_cost.Text = "7"
                        Screens.Press(size.btnAdd)
                        ' The selection is cleared first so only row 0, the first size added
                        ' ("Large"), is deleted. That leaves just "Family".
                        size.dgItems.ClearSelection()
                        size.dgItems.Rows(0).Selected = True
                        Screens.Press(size.btnDelete)
                        Screens.Press(size.btnClose)
                        JALRATIX.frmPizzaTopping.t_productID = productID
                        Dim topping = Screens.Open(Screens.Forms.frmPizzaTopping)
                        topping.t_item.Text = "Olives"
                        topping.t_cost.Text = "1.5"
                        Screens.Press(topping.btnAdd)
                        Screens.Press(topping.btnClose)

                        Dim pizza As New JALRATIX.DAO.Pizza.pizzaDAOImpl
                        Dim sizes = pizza.getPizzaSize(productID)
                        ' Comparing the whole array of names proves "Large" is gone and no extra
                        ' size was saved.
                        Assert.Equal({"Family"}, sizes.Select(Function(s) s.t_itemProperty).ToArray())
                        ' The cost typed as "7" is read back as 7.0.
                        Assert.Equal(7.0, sizes(0).t_itemCostProperty)
                        Dim toppings = pizza.getPizzaTopping(productID)
                        Assert.Equal("Olives", toppings.Single().t_itemProperty)
                        Assert.Equal(1.5, toppings.Single().t_itemCostProperty)
                    End Sub)
    End Sub

    ''' <summary>frmIncreasePrices (product screen, increase link): holiday prices become the standard price plus 10%.</summary>
    <Fact>
    Public Sub HolidayPricesAreIncreased()
        Screens.Run(Sub()
                        Dim name = Db.Unique("Holiday Roast")
                        Dim productID = Products.Add(name, "Mains", 20)
                        Dim f = Screens.Open(Screens.Forms.frmIncreasePrices)
                        f.t_percent.Text = "10"
                        Screens.Press(f.btnOK)
                        Assert.Equal(1.1, JALRATIX.frmMaintainProduts.increaseBy, 6)
                        ' The product is fetched by its ID. Its holiday price must be 20 × 1.1 =
                        ' 22.0.
                        Dim p = New ProductDAOImpl().getProduct(CStr(productID), "Product ID", 0, 0).Single()
                        Assert.Equal(22.0, p.t_IncTax_hProperty, 2)
                    End Sub)
    End Sub

    ''' <summary>frmUpdateProduct from frmQuickSetup (Product > Setup Homepage): a button of category 6 gets a product, its text and colour.</summary>
    <Fact>
    Public Sub HomepageButtonIsSetThroughUpdateProduct()
        Screens.Run(Sub()
                        ' The homepage setup is reached through the back office menu, as a user
                        ' reaches it.
                        Dim back = BackOfficeTests.Enter()
                        Dim category = Db.Unique("Juices")
                        Dim name = Db.Unique("Orange Juice")
                        Dim productID = Products.Add(name, category, 5)
                        Screens.Menu(back.SetupHomepageToolStripMenuItem)
                        Dim q = Screens.Forms.frmQuickSetup
                        ' Category button 6 is pressed before the product slot, so slot 35 is set
                        ' within category 6. That matches getHomegeTextFor(35, 6) below.
                        Screens.Press(q.btn_cat_6)
                        ' The handler is registered before the tap that opens frmUpdateProduct.
                        Screens.Answer("frmUpdateProduct", Sub(u)
                                                               Dim upd = CType(u, JALRATIX.frmUpdateProduct)
                                                               upd.cboCategory.SelectedItem = category
                                                               ' Index 0 is this test's product, because its unique
                                                               ' category holds no other.
                                                               upd.cboProduct.SelectedIndex = 0
                                                               upd.cboColor.SelectedItem = "red"
                                                               Screens.Press(upd.btnSave)
                                                           End Sub)
                        ' Tapping the empty slot opens frmUpdateProduct, which the handler above
                        ' fills and saves.
                        Screens.Tap(q.btn_pro_35)
                        Dim slot = New ProductDAOImpl().getHomegeTextFor(35, 6)
                        Assert.Equal(productID, slot.productIDProperty)
                        Assert.Equal(name, slot.descriptionProperty)
                        Assert.Equal("red", slot.colorProperty)
                        Assert.Equal(1, slot.t_showProperty)
                        ' The setup screen's button must show the product name right after the
                        ' save.
                        Assert.Equal(name, q.btn_pro_35.Text)
                        q.Close()
                    End Sub)
    End Sub
End Class
