Namespace DTO.SimplyTouchForTakeaway
''' <summary>
''' One table button of the floor map: its number, position, level and style.
''' </summary>
Public Class floorMapDTO

    ''' <summary>
    ''' doLoad in floorPlanTables does not read this number: it pairs records with buttons by list
    ''' order, so record i - 1 drives button tbl i.
    ''' </summary>
    Private tableNumber As Integer
    Public Property tableNumberProperty() As Integer
        Get
            Return tableNumber
        End Get
        Set(ByVal Value As Integer)
            tableNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' A saved X of exactly 612 is not used as a position: doLoad moves that button to 5000,5000
    ''' instead.
    ''' </summary>
    Private theX As Integer
    Public Property theXProperty() As Integer
        Get
            Return theX
        End Get
        Set(ByVal Value As Integer)
            theX = Value
        End Set
    End Property

    Private theY As Integer
    Public Property theYProperty() As Integer
        Get
            Return theY
        End Get
        Set(ByVal Value As Integer)
            theY = Value
        End Set
    End Property

    ''' <summary>
    ''' doLoad shows the button only when this equals the selected level, 1 to 4.
    ''' </summary>
    Private t_level As Integer
    Public Property t_levelProperty() As Integer
        Get
            Return t_level
        End Get
        Set(ByVal Value As Integer)
            t_level = Value
        End Set
    End Property

    ''' <summary>
    ''' doLoad sizes by this: 0 is 60x49, 1 is round 60x60, 2 is 120x49, 3 is 60x98 and 4 is 120x98.
    ''' Any other code keeps the old size.
    ''' </summary>
    Private t_style As Integer
    Public Property t_styleProperty() As Integer
        Get
            Return t_style
        End Get
        Set(ByVal Value As Integer)
            t_style = Value
        End Set
    End Property

End Class
End Namespace
