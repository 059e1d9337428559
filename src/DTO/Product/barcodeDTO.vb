' Holds one barcode entry behind accessors ending in Property that only read or overwrite their
' fields. These are the barcode text, a product name, two text lines, raw barcode bytes and an
' Integer index.
Imports System.Web
Namespace DTO.Product
Public Class barcodeDTO



    Private t_barcode As String
    Private t_product As String
    Private t_line1 As String
    Private t_line2 As String
    ''' <summary>
    ''' Arrays are reference types, and the accessor stores and returns this array itself. Changing
    ''' bytes through a returned array therefore changes what this object holds; assign a copy when
    ''' that must not happen.
    ''' </summary>
    Private t_barcodeData As Byte()
    ''' <summary>
    ''' A plain Integer with no range check that starts at 0.
    ''' </summary>
    Private t_index As Integer
    Public Property t_barcodeProperty() As String
        Get
            Return t_barcode
        End Get
        Set(value As String)
            t_barcode = value
        End Set
    End Property


    Public Property t_barcodeDataProperty() As Byte()
        Get
            Return t_barcodeData
        End Get
        Set(value As Byte())
            t_barcodeData = value
        End Set
    End Property


    Public Property t_indexProperty() As Integer
        Get
            Return t_index
        End Get
        Set(value As Integer)
            t_index = value
        End Set
    End Property


    Public Property t_line1Property() As String
        Get
            Return t_line1
        End Get
        Set(value As String)
            t_line1 = value
        End Set
    End Property


    Public Property t_line2Property() As String
        Get
            Return t_line2
        End Get
        Set(value As String)
            t_line2 = value
        End Set
    End Property


    Public Property t_productProperty() As String
        Get
            Return t_product
        End Get
        Set(value As String)
            t_product = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal t_index As Integer, ByVal t_barcodeData As Byte(), ByVal t_line2 As String, ByVal t_line1 As String, ByVal t_product As String, ByVal t_barcode As String)


    End Sub
End Class
End Namespace
