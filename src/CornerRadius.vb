''' <summary>
''' Stores one radius per corner plus a flag recording whether all four were last set as one value.
''' The constructor and the All setter write every corner and raise the flag, each single-corner
''' setter clears it on a real change, and the All getter reads the flag to return either the shared
''' radius or -1.
''' </summary>
Public Class CornerRadius
    ''' <summary>
    ''' Invariant: while True, all four corner fields hold the same value, and every writer below
    ''' keeps this.
    ''' </summary>
    Private _all As Boolean
    Private _bottomLeft As Int32
    Private _bottomRight As Int32
    Private _topLeft As Int32
    Private _topRight As Int32
 
    Public Sub New(ByVal all As Int32)
        _all = True
        _bottomLeft = all
        _bottomRight = all
        _topLeft = all
        _topRight = all
    End Sub
 
    Public Property All() As Int32
        Get
            ' A cleared flag is never restored by single-corner setters. For example, New(4), then
            ' TopLeft = 6, then TopLeft = 4 still returns -1 here until All is assigned.
            If Not _all Then
                Return -1
            Else
                Return _bottomLeft
            End If
        End Get
        Set(ByVal value As Int32)
            If (Not _all) OrElse (_bottomLeft <> value) Then
                _all = True
                _bottomLeft = value
                _bottomRight = value
                _topLeft = value
                _topRight = value
            End If
        End Set
    End Property
 
    Public Property BottomLeft() As Int32
        Get
            Return _bottomLeft
        End Get
        Set(ByVal value As Int32)
            ' The flag is cleared only when the value changes, so BottomLeft = 4 after New(4)
            ' keeps All at 4.
            _all = _all AndAlso (value = _bottomLeft)
            _bottomLeft = value
        End Set
    End Property
 
    Public Property BottomRight() As Int32
        Get
            Return _bottomRight
        End Get
        Set(ByVal value As Int32)
            _all = _all AndAlso (value = _bottomRight)
            _bottomRight = value
        End Set
    End Property
 
    Public Property TopLeft() As Int32
        Get
            Return _topLeft
        End Get
        Set(ByVal value As Int32)
            _all = _all AndAlso (value = _topLeft)
            _topLeft = value
        End Set
    End Property
 
    Public Property TopRight() As Int32
        Get
            Return _topRight
        End Get
        Set(ByVal value As Int32)
            _all = _all AndAlso (value = _topRight)
            _topRight = value
        End Set
    End Property
End Class
