' printOrderDTO holds, all as text, the values for one printed order. These are the header fields
' (t_businessName, t_abn, t_address, t_phone), docket number, serverBy, processed and printed
' strings, three sold-to lines, three delivered-to lines and notes. It also holds the t_product,
' t_tax, t_sellingPrice, t_qty and t_total values, and the summary fields numberOfItems, subTotal,
' adjustment, t_gst, t_totalInc and paymentDetail. Every field is String and every property is a
' direct pass-through, so nothing recomputes one figure from the others. The caller formats every
' number and keeps the summary figures consistent.
Namespace DTO.Printing
    Public Class printOrderDTO

        Sub New()


        End Sub

        ''' <summary>
        ''' Neither constructor assigns a field, so every value arrives through a property setter.
        ''' </summary>
        Sub New(ByVal orderNotes As String, ByVal paymentDetail As String, ByVal t_totalInc As String, ByVal t_gst As String, ByVal adjustment As String, ByVal subTotal As String, ByVal numberOfItems As String, ByVal t_total As String, ByVal t_qty As String, ByVal t_sellingPrice As String, ByVal t_tax As String, ByVal t_product As String, ByVal deliveredTo3 As String, ByVal deliveredTo2 As String, ByVal deliveredTo1 As String, ByVal soldTo3 As String, ByVal soldTo2 As String, ByVal soldTo1 As String, ByVal printedString As String, ByVal processedString As String, ByVal serverBy As String, ByVal docketNumber As String, ByVal t_phone As String, ByVal t_address As String, ByVal t_abn As String, ByVal t_businessName As String)


        End Sub


        ''' <summary>
        ''' The four header fields are stored per instance, so each order object needs them set,
        ''' even when they are the same for every order.
        ''' </summary>
        Private t_businessName As String

        Private t_abn As String

        Private t_address As String

        Private t_phone As String

        ''' <summary>
        ''' docketNumber is text, so leading zeros survive: "00042" stays "00042".
        ''' </summary>
        Private docketNumber As String

        Private serverBy As String

        ''' <summary>
        ''' processedString and printedString are two separate text values, and neither is filled
        ''' from a clock here.
        ''' </summary>
        Private processedString As String

        Private printedString As String

        ''' <summary>
        ''' soldTo1 to soldTo3 are three independent lines, and an unset line reads Nothing, not an
        ''' empty string.
        ''' </summary>
        Private soldTo1 As String

        Private soldTo2 As String

        Private soldTo3 As String

        ''' <summary>
        ''' deliveredTo1 to deliveredTo3 are separate from the sold-to lines, so copying one set
        ''' into the other is up to the caller.
        ''' </summary>
        Private deliveredTo1 As String

        Private deliveredTo2 As String

        Private deliveredTo3 As String

        Private orderNotes As String

        ''' <summary>
        ''' These five fields hold one value each, so several products must either be joined into
        ''' the text by the caller or spread over separate instances.
        ''' </summary>
        Private t_product As String

        Private t_tax As String

        Private t_sellingPrice As String

        Private t_qty As String

        ''' <summary>
        ''' t_total is not computed from t_qty and t_sellingPrice: with t_qty "2" and t_sellingPrice
        ''' "5.00", t_total stays Nothing until set.
        ''' </summary>
        Private t_total As String

        Private numberOfItems As String

        ''' <summary>
        ''' subTotal, adjustment, t_gst and t_totalInc are unrelated strings here: with subTotal
        ''' "20.00", adjustment "-2.00" and t_gst "1.80", t_totalInc is whatever the caller writes,
        ''' not a sum.
        ''' </summary>
        Private subTotal As String

        Private adjustment As String

        Private t_gst As String

        Private t_totalInc As String

        ''' <summary>
        ''' paymentDetail is free text and is not checked against t_totalInc.
        ''' </summary>
        Private paymentDetail As String


        ''' <summary>
        ''' orderNotesProperty starts lowercase while the other non-t_ properties start uppercase,
        ''' but VB lookup ignores case, so OrderNotesProperty in VB code also resolves here.
        ''' </summary>
        Public Property orderNotesProperty() As String
            Get
                Return orderNotes
            End Get
            Set(ByVal value As String)
                orderNotes = value
            End Set
        End Property

        ''' <summary>
        ''' AdjustmentProperty returns the adjustment text as stored, including any sign the caller
        ''' wrote.
        ''' </summary>
        Public Property AdjustmentProperty() As String
            Get
                Return adjustment
            End Get
            Set(ByVal value As String)
                adjustment = value
            End Set
        End Property

        Public Property DeliveredTo1Property() As String
            Get
                Return deliveredTo1
            End Get
            Set(ByVal value As String)
                deliveredTo1 = value
            End Set
        End Property


        Public Property DeliveredTo2Property() As String
            Get
                Return deliveredTo2
            End Get
            Set(ByVal value As String)
                deliveredTo2 = value
            End Set
        End Property


        Public Property DeliveredTo3Property() As String
            Get
                Return deliveredTo3
            End Get
            Set(ByVal value As String)
                deliveredTo3 = value
            End Set
        End Property


        ''' <summary>
        ''' DocketNumberProperty returns the stored text without padding or parsing.
        ''' </summary>
        Public Property DocketNumberProperty() As String
            Get
                Return docketNumber
            End Get
            Set(ByVal value As String)
                docketNumber = value
            End Set
        End Property


        ''' <summary>
        ''' NumberOfItemsProperty is text and is never compared with any item value in this object.
        ''' </summary>
        Public Property NumberOfItemsProperty() As String
            Get
                Return numberOfItems
            End Get
            Set(ByVal value As String)
                numberOfItems = value
            End Set
        End Property


        Public Property PaymentDetailProperty() As String
            Get
                Return paymentDetail
            End Get
            Set(ByVal value As String)
                paymentDetail = value
            End Set
        End Property


        ''' <summary>
        ''' PrintedStringProperty and ProcessedStringProperty are independent setters, and nothing
        ''' fills either automatically.
        ''' </summary>
        Public Property PrintedStringProperty() As String
            Get
                Return printedString
            End Get
            Set(ByVal value As String)
                printedString = value
            End Set
        End Property


        Public Property ProcessedStringProperty() As String
            Get
                Return processedString
            End Get
            Set(ByVal value As String)
                processedString = value
            End Set
        End Property


        Public Property ServerByProperty() As String
            Get
                Return serverBy
            End Get
            Set(ByVal value As String)
                serverBy = value
            End Set
        End Property


        Public Property SoldTo1Property() As String
            Get
                Return soldTo1
            End Get
            Set(ByVal value As String)
                soldTo1 = value
            End Set
        End Property

        Public Property SoldTo2Property() As String
            Get
                Return soldTo2
            End Get
            Set(ByVal value As String)
                soldTo2 = value
            End Set
        End Property


        Public Property SoldTo3Property() As String
            Get
                Return soldTo3
            End Get
            Set(ByVal value As String)
                soldTo3 = value
            End Set
        End Property


        ''' <summary>
        ''' SubTotalProperty is plain text, and changing it does not update t_totalIncProperty.
        ''' </summary>
        Public Property SubTotalProperty() As String
            Get
                Return subTotal
            End Get
            Set(ByVal value As String)
                subTotal = value
            End Set
        End Property


        ''' <summary>
        ''' t_abnProperty passes the text through with no format check.
        ''' </summary>
        Public Property t_abnProperty() As String
            Get
                Return t_abn
            End Get
            Set(ByVal value As String)
                t_abn = value
            End Set
        End Property


        Public Property t_addressProperty() As String
            Get
                Return t_address
            End Get
            Set(ByVal value As String)
                t_address = value
            End Set
        End Property


        Public Property t_businessNameProperty() As String
            Get
                Return t_businessName
            End Get
            Set(ByVal value As String)
                t_businessName = value
            End Set
        End Property


        ''' <summary>
        ''' t_gstProperty returns t_gst unchanged, and no rate is applied here.
        ''' </summary>
        Public Property t_gstProperty() As String
            Get
                Return t_gst
            End Get
            Set(ByVal value As String)
                t_gst = value
            End Set
        End Property


        Public Property t_phoneProperty() As String
            Get
                Return t_phone
            End Get
            Set(ByVal value As String)
                t_phone = value
            End Set
        End Property


        Public Property t_productProperty() As String
            Get
                Return t_product
            End Get
            Set(ByVal value As String)
                t_product = value
            End Set
        End Property


        ''' <summary>
        ''' t_qtyProperty is text, so "1.5" and "2" are both stored as given.
        ''' </summary>
        Public Property t_qtyProperty() As String
            Get
                Return t_qty
            End Get
            Set(ByVal value As String)
                t_qty = value
            End Set
        End Property


        Public Property t_sellingPriceProperty() As String
            Get
                Return t_sellingPrice
            End Get
            Set(ByVal value As String)
                t_sellingPrice = value
            End Set
        End Property


        Public Property t_taxProperty() As String
            Get
                Return t_tax
            End Get
            Set(ByVal value As String)
                t_tax = value
            End Set
        End Property


        ''' <summary>
        ''' t_totalProperty wraps t_total, which is separate from t_totalInc, and changing one
        ''' leaves the other as it was.
        ''' </summary>
        Public Property t_totalProperty() As String
            Get
                Return t_total
            End Get
            Set(ByVal value As String)
                t_total = value
            End Set
        End Property


        ''' <summary>
        ''' t_totalIncProperty returns t_totalInc as set, never a computed figure.
        ''' </summary>
        Public Property t_totalIncProperty() As String
            Get
                Return t_totalInc
            End Get
            Set(ByVal value As String)
                t_totalInc = value
            End Set
        End Property
    End Class
End Namespace
