' Holds one settings record: an id, Integer font and cash-drawer values, four String members for
' inside, outside, upstairs and downstairs, an Integer order-or-takeaway value and four page
' strings. Every member is a plain field behind a read-write property. The object neither loads
' nor saves itself, and it applies no defaults beyond Nothing and 0.
Namespace DTO.SimplyTouchForTakeaway

Public Class otherSettingsDTO

#Region "CONSTRUCTOR"
    Public Sub New()
    End Sub
    Sub New(ByVal ID As Integer)

    End Sub
#End Region

    Private ID As Integer
    Public Property IDProperty() As Integer
        Get
            Return ID
        End Get
        Set(ByVal Value As Integer)
            ID = Value
        End Set
    End Property

    Private t_font As Integer
    Public Property t_fontProperty() As Integer
        Get
            Return t_font
        End Get
        Set(ByVal Value As Integer)
            t_font = Value
        End Set
    End Property

    ''' <summary>
    ''' Integer rather than Boolean, so the class keeps any number a caller stores.
    ''' </summary>
    Private t_cash_drawer As Integer
    Public Property t_cash_drawerProperty() As Integer
        Get
            Return t_cash_drawer
        End Get
        Set(ByVal Value As Integer)
            t_cash_drawer = Value
        End Set
    End Property


    ''' <summary>
    ''' t_inside, t_outside, t_upstairs and t_downstairs are four independent strings. Nothing keeps
    ''' them distinct or filled.
    ''' </summary>
    Private t_inside As String
    Public Property t_insideProperty() As String
        Get
            Return t_inside
        End Get
        Set(ByVal Value As String)
            t_inside = Value
        End Set
    End Property

    Private t_outside As String
    Public Property t_outsideProperty() As String
        Get
            Return t_outside
        End Get
        Set(ByVal Value As String)
            t_outside = Value
        End Set
    End Property

    Private t_upstairs As String
    Public Property t_upstairsProperty() As String
        Get
            Return t_upstairs
        End Get
        Set(ByVal Value As String)
            t_upstairs = Value
        End Set
    End Property

    Private t_downstairs As String
    Public Property t_downstairsProperty() As String
        Get
            Return t_downstairs
        End Get
        Set(ByVal Value As String)
            t_downstairs = Value
        End Set
    End Property
    ''' <summary>
    ''' An Integer choice that is 0 on a new object. The class defines no constants for its values,
    ''' so callers must agree on them.
    ''' </summary>
    Private t_orderOrTakeaway As Integer
    Public Property t_orderOrTakeawayProperty() As Integer
        Get
            Return t_orderOrTakeaway
        End Get
        Set(ByVal Value As Integer)
            t_orderOrTakeaway = Value
        End Set
    End Property

    ''' <summary>
    ''' t_page_1 to t_page_4 are four separate Strings rather than a list, so a fifth page needs a
    ''' new field and property.
    ''' </summary>
    Private t_page_1 As String
    Public Property t_page_1Property() As String
        Get
            Return t_page_1
        End Get
        Set(ByVal Value As String)
            t_page_1 = Value
        End Set
    End Property

    Private t_page_2 As String
    Public Property t_page_2Property() As String
        Get
            Return t_page_2
        End Get
        Set(ByVal Value As String)
            t_page_2 = Value
        End Set
    End Property

    Private t_page_3 As String
    Public Property t_page_3Property() As String
        Get
            Return t_page_3
        End Get
        Set(ByVal Value As String)
            t_page_3 = Value
        End Set
    End Property

    Private t_page_4 As String
    Public Property t_page_4Property() As String
        Get
            Return t_page_4
        End Get
        Set(ByVal Value As String)
            t_page_4 = Value
        End Set
    End Property

End Class

End Namespace
