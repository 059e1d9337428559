' Declares the product contract inside the DAO.Product namespace, unlike the other interfaces in
' this set. Callers outside that namespace therefore reach productDAO through it or an Imports. It
' covers product records and paging, categories, barcodes, custom items and pizza option
' duplication, quick categories and products, promotions, appends, printers per product,
' suppliers, weights and waiter POS popups. Every implementing class must supply each member with
' these signatures.
Imports JALRATIX.DTO.Product
Imports JALRATIX.DTO.WaiterPOS

Namespace DAO.Product
Public Interface productDAO
    ''' <summary>
    ''' addProduct and updateProduct take the supplier as a separate string beside the productDTO,
    ''' as duplicateProduct does.
    ''' </summary>
    Function addProduct(ByVal theProduct As productDTO, ByVal theSupplier As String) As Integer
    Function updateProduct(ByVal theProduct As productDTO, ByVal theSupplier As String) As Integer
    Function deleteProduct(ByVal ProductID As Integer) As Integer
    ''' <summary>
    ''' Uses the same query, option, nextID and nextDirection paging shape as
    ''' customerDAO.getCustomer.
    ''' </summary>
    Function getProduct(ByVal searchQuery As String, ByVal searchOption As String, ByVal nextID As Integer, ByVal nextDirection As Integer) As List(Of productDTO)
    Function getAllCategories() As List(Of String)
    Function getLastProduct() As productDTO
    ''' <summary>
    ''' getProductsForCateogory keys on a category name string, while getProductsForCateogoryPopular
    ''' takes no argument.
    ''' </summary>
    Function getProductsForCateogory(ByVal categoryName As String) As List(Of productDTO)
    Function getProductsForCateogoryPopular() As List(Of productDTO)
    Function checkBarcode(ByVal t_barcode As String) As Integer

    Function syncGetProducts() As List(Of productDTO)
    ''' <summary>
    ''' Takes schoolProductDTO entries rather than productDTO, so bulk input has its own DTO type.
    ''' </summary>
    Function addBulkProduct(ByVal newProducts As List(Of schoolProductDTO)) As Integer
    Function getAllDeletedProducts() As List(Of Integer)

    Function updateAllProductPictures(ByVal t_product As String, ByVal t_picture As String) As Integer
    Function getProductID(ByVal t_product As String, ByVal t_category As String) As Integer

    ''' <summary>
    ''' The custom product item members work on customProducts, the same DTO that pizzaDAO uses for
    ''' its option lists.
    ''' </summary>
    Function getcustomProductItems(ByVal productID As Integer) As List(Of customProducts)
    Function addCustomProductItem(ByVal product As customProducts) As Integer
    Function deleteCustomProductItem(ByVal product As customProducts) As Integer
    ''' <summary>
    ''' Returns the count as a String rather than a number.
    ''' </summary>
    Function getProductCount() As String

    'Get Quick Categories and Products
    Function getQuickCategories(ByVal catPage As Integer) As List(Of quickCategoriesDTO)
    ''' <summary>
    ''' getQuickProducts takes the page before the category, while getProductByQuick takes the
    ''' category first. The argument order therefore differs between these two Integer pairs, and
    ''' the compiler cannot catch a swap.
    ''' </summary>
    Function getQuickProducts(ByVal productPage As Integer, ByVal cat As Integer) As List(Of quickProductsDTO)
    Function getProductByQuick(ByVal cat As Integer, ByVal ID As Integer) As Integer
    Function updateQuickCategory(ByVal category As quickCategoriesDTO, ByVal ID As Integer) As Integer
    ''' <summary>
    ''' Takes both an ID and a catID alongside the DTO, while updateQuickCategory takes only the ID.
    ''' </summary>
    Function updateQuickProduct(ByVal product As quickProductsDTO, ByVal ID As Integer, ByVal catID As Integer) As Integer

    Function updateProductDescription(ByVal productDescription As String, ByVal productID As Integer) As Integer
    Function isProductDiscounted(ByVal productID As Integer) As Integer

    Function getLastPromotion() As promotionDTO
    Function createPromotion(ByVal t_every As Integer, ByVal t_category As String, ByVal t_show As Integer) As Integer
    ''' <summary>
    ''' getLastPromotionForCustomer returns a Date and getCustomerItemsForPromo an Integer, both for
    ''' a customer from a starting date string.
    ''' </summary>
    Function getLastPromotionForCustomer(ByVal customerID As Integer, ByVal promotionID As Integer, ByVal startingDate As String) As Date
    Function getCustomerItemsForPromo(ByVal customerID As Integer, ByVal startingDate As String, ByVal t_category As String) As Integer

    Function addPromotionLog(ByVal promotionLog As promotionLogDTO) As Integer

    Function isProductScale(ByVal productID As Integer) As Integer

    Function getAllAppends() As List(Of appendDTO)
    Function updateAppend(ByVal theID As Integer, ByVal theAppend As appendDTO) As Integer

    Function getPrinterForProduct(ByVal productID As Integer, ByVal productName As String) As List(Of Integer)

    ''' <summary>
    ''' duplicateProduct takes an isPizza Integer. The five duplicatePizza members each take
    ''' productID then oldID, and because both are Integers the compiler cannot catch them being
    ''' swapped.
    ''' </summary>
    Function duplicateProduct(ByVal newDescription As String, ByVal productID As Integer, ByVal isPizza As Integer, ByVal theSupplier As String) As Integer
    Function duplicatePizzaAdditional(ByVal productID As Integer, ByVal oldID As Integer) As Integer
    Function duplicatePizzaBase(ByVal productID As Integer, ByVal oldID As Integer) As Integer
    Function duplicatePizzaCondiments(ByVal productID As Integer, ByVal oldID As Integer) As Integer
    Function duplicatePizzaSize(ByVal productID As Integer, ByVal oldID As Integer) As Integer
    Function duplicatePizzaToppings(ByVal productID As Integer, ByVal oldID As Integer) As Integer
    ''' <summary>
    ''' Takes a single Double and no product ID.
    ''' </summary>
    Function increaseHolidayPrices(ByVal byValue As Double) As Integer

    Function getProductCustomerText(ByVal productID As Integer) As String
    Function updateProductCustomerText(ByVal newDescription As String, ByVal theID As Integer) As Integer
    Function searchByBarcode(ByVal theBarcode As String, ByVal searchHow As Integer) As List(Of productBarcodeSearch)
    Function getInitialWeight(ByVal productID As Integer) As Double
    Function updateWeight(ByVal productID As Integer, ByVal newWeight As Double) As Integer

    Function wasItemSoldToday(ByVal productID As Integer) As Integer
    ''' <summary>
    ''' Returns a list of strings, not an Integer ID.
    ''' </summary>
    Function returnQuickProductID(ByVal productID As Integer, ByVal index As Integer) As List(Of String)

    Function updateHomepageText(ByVal ID As Integer, ByVal t_index As Integer, ByVal t_product As String) As Integer

    Function getHomegeTextFor(ByVal ID As Integer, ByVal category As Integer) As quickProductsDTO
    ''' <summary>
    ''' swapHomepage takes one quickProductsDTO with the same ID and category pair that
    ''' getHomegeTextFor reads by, while swapCategories takes two Integers.
    ''' </summary>
    Function swapHomepage(ByVal oneDTO As quickProductsDTO, ByVal ID As Integer, ByVal category As Integer) As Integer
    Function swapCategories(ByVal table1 As Integer, ByVal table2 As Integer) As Integer
    Function getSupplierForProduct(ByVal productID As Integer) As String
    Function getAllSuppliers() As List(Of String)

    'WAITER POS
    Function isWaiterPOSEnabled() As Integer
    ''' <summary>
    ''' Takes the product ID and six lists in three pairs: sizes with sizePrices, optionTypes with
    ''' optionTypeDescription, and itemExtra with itemExtraPrice. Nothing in the signature requires
    ''' the lists of a pair to be the same length.
    ''' </summary>
    Function doAddWaiterPOSPopup(ByVal productID As Integer, ByVal sizes As List(Of String), ByVal sizePrices As List(Of Double), ByVal optionTypes As List(Of Integer), ByVal optionTypeDescription As List(Of String), ByVal itemExtra As List(Of String), ByVal itemExtraPrice As List(Of Double)) As Integer
    Function getWaiterPOSPopup(ByVal productID As Integer) As List(Of waiterPOSPopupDTO)
    Function getWaiterPOSPopupSizes(ByVal productID As Integer) As List(Of waiterPOSPopupDTO)
    Function getWaiterPOSOtherProducts() As List(Of String)
    ''' <summary>
    ''' Returns a Double rather than an Integer, although it takes an Integer product ID.
    ''' </summary>
    Function getProductIDIfExist(ByVal productID As Integer) As Double
End Interface
End Namespace
