Namespace DTO.Ingredients
''' <summary>
''' One stock ingredient. The ingredient search grid shows these five columns and reads the ID back
''' from cell 0.
''' </summary>
Public Class ingredientsDTO

    ''' <summary>
    ''' The key the grid reads back. It is 0 until set, so an unsaved ingredient and a row with ID 0
    ''' look the same.
    ''' </summary>
    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private t_name As String
    Public Property t_nameProperty() As String
        Get
            Return t_name
        End Get
        Set(ByVal Value As String)
            t_name = Value
        End Set
    End Property

    ''' <summary>
    ''' The unit is free-form text. Nothing ties t_stock or t_cost to a particular unit.
    ''' </summary>
    Private t_unit As String
    Public Property t_unitProperty() As String
        Get
            Return t_unit
        End Get
        Set(ByVal Value As String)
            t_unit = Value
        End Set
    End Property

    ''' <summary>
    ''' The stock level is a Double, and the setter stores negative values unchanged.
    ''' </summary>
    Private t_stock As Double
    Public Property t_stockProperty() As Double
        Get
            Return t_stock
        End Get
        Set(ByVal Value As Double)
            t_stock = Value
        End Set
    End Property

    ''' <summary>
    ''' The cost is a Double, with the usual binary rounding on decimal amounts.
    ''' </summary>
    Private t_cost As Double
    Public Property t_costProperty() As Double
        Get
            Return t_cost
        End Get
        Set(ByVal Value As Double)
            t_cost = Value
        End Set
    End Property

End Class
End Namespace
