' Declares kitchen display access: adding a log entry for a kitchen, reading entries by index and
' table name, and replacing an order's text.
Imports JALRATIX.DTO.KitchenDisplay
Imports JALRATIX.DTO.Order

Public Interface kitchenDisplayDAO
    Function addLog(ByVal kitchenItems As kitchenDisplayDTO, ByVal kitchenID As Integer) As Integer
    Function getKitchenDisplay(ByVal theIndex As Integer, ByVal tableName As String) As List(Of kitchenDisplayGetDTO)
    Function updateKitchenDisplay(ByVal orderID As Integer, ByVal newText As String) As Integer
End Interface
