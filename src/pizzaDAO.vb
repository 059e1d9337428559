' Declares per-product pizza option lists in five parallel groups: size, base, topping, additional
' and condiments. Each group has a getter by product ID, plus add and delete members that take a
' whole customProducts item. Beyond those groups, it reads and deletes existing additional entries
' by product ID and fetches all additional options by a product string.
Imports JALRATIX.DTO.Product

Public Interface pizzaDAO

    Function getPizzaSize(ByVal productID As Integer) As List(Of customProducts)
    Function addPizzaSize(ByVal product As customProducts) As Integer
    Function deletePizzaSize(ByVal product As customProducts) As Integer

    Function getPizzaBase(ByVal productID As Integer) As List(Of customProducts)
    Function addPizzaBase(ByVal product As customProducts) As Integer
    Function deletePizzaBase(ByVal product As customProducts) As Integer

    Function getPizzaTopping(ByVal productID As Integer) As List(Of customProducts)
    Function addPizzaTopping(ByVal product As customProducts) As Integer
    Function deletePizzaTopping(ByVal product As customProducts) As Integer

    Function getPizzaAdditional(ByVal productID As Integer) As List(Of customProducts)
    Function addPizzaAdditional(ByVal product As customProducts) As Integer
    Function deletePizzaAdditional(ByVal product As customProducts) As Integer

    Function getPizzaCondiments(ByVal productID As Integer) As List(Of customProducts)
    Function addPizzaCondiments(ByVal product As customProducts) As Integer
    Function deletePizzaCondiments(ByVal product As customProducts) As Integer

    Function getExistingAdditional(ByVal productID As Integer) As List(Of String)
    Function deleteExistingAdditional(ByVal productID As Integer) As Integer

    ''' <summary>
    ''' Keys on the product as a String, unlike the other members here, which take an Integer ID or
    ''' a customProducts item.
    ''' </summary>
    Function getAllAdditionalFromProduct(ByVal product As String) As List(Of customProducts)

End Interface
