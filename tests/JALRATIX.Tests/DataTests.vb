Imports System.Data.SqlClient

''' <summary>
''' What the data tests share: the program's start (settings read as frmMain does) and the DAO
''' error log (errorsNew), which every DAO writes instead of throwing, so a test can show the SQL
''' errors its calls caused.
''' </summary>
Public Module Db
    Public Sub Ready()
        Program.Start()
        Dim st As New JALRATIX.DAO.simplyTouchForTakeaway.simplyTouchDAOImpl
        JALRATIX.Common.Constants.optionsDTO = st.getOptions()
        JALRATIX.Common.Constants.invoiceDTO = st.getInvoiceDetails()
    End Sub

    ''' <summary>How many DAO errors are logged so far; pass it to ErrorsSince.</summary>
    Public Function LastError() As Integer
        Return Query("select t_error from errorsNew").Count
    End Function

    ''' <summary>The DAO errors logged after the first n, one a line ("" when none).</summary>
    Public Function ErrorsSince(n As Integer) As String
        Return String.Join(vbLf, Query("select t_error from errorsNew").Skip(n).Select(Function(r) CStr(r(0))))
    End Function

    ''' <summary>Runs SQL on the given database of the stand-in (rows as object arrays).</summary>
    Public Function Query(sql As String, Optional connection As String = Nothing) As List(Of Object())
        Dim rows As New List(Of Object())
        Using conn As New SqlConnection(If(connection, JALRATIX.Common.Constants.dbConnectionString))
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim values(r.FieldCount - 1) As Object
                        r.GetValues(values)
                        rows.Add(values)
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>A name no other test or run uses.</summary>
    Public Function Unique(prefix As String) As String
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module

Public Module Products
    ''' <summary>Adds a visible product the way frmMaintainProduts saves one and returns its ID.</summary>
    Public Function Add(name As String, category As String, price As Double) As Integer
        Dim dao As New JALRATIX.DAO.Product.ProductDAOImpl
        Dim p As New JALRATIX.DTO.Product.productDTO With {.t_productProperty = name, .t_product_longProperty = name, .t_barcodeProperty = "",
            .t_line1Property = "", .t_line2Property = "", .t_categoryProperty = category, .t_locationProperty = "", .t_pictureProperty = "",
            .t_stockProperty = 50, .t_Tax_sProperty = 10, .t_IncTax_sProperty = price, .t_ExTax_sProperty = Math.Round(price / 1.1, 2),
            .t_Tax_cProperty = 10, .t_IncTax_cProperty = Math.Round(price / 3, 2), .t_ExTax_cProperty = Math.Round(price / 3.3, 2), .t_halfProperty = "0"}
        dao.addProduct(p, "")
        Return dao.getProduct(name, "Product Description Exact", 0, 0).Single().t_productIDProperty
    End Function
End Module
