' Reads and writes the point-of-sale catalogue in SQL Server: product rows, the quick-button grid
' and its category tabs, custom and pizza option rows, promotions and their logs, append items,
' and size and option popups. Each method builds a T-SQL string, runs it on the one SqlConnection
' the instance creates, and either maps rows into DTOs or returns a rows-affected count, closing
' the connection in Finally. A product is hidden rather than removed by setting t_show to 0, and
' most reads filter on t_show = 1. When a call fails it is logged through errorDAO with a short
' code, and the method returns its default value rather than throwing.
Imports System.Data.SqlClient
Imports JALRATIX.Common
Imports JALRATIX.DTO.Product
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.BO.Settings
Imports JALRATIX.BO.Product
Namespace DAO.Product
''' <summary>
''' Each public function implements the member of the same name on productDAO, so a signature change
''' has to be made in both places. Every method opens and closes the shared DBConnection itself, so
''' callers never manage the connection.
''' </summary>
Public Class ProductDAOImpl
    Implements productDAO
    ''' <summary>
    ''' The single connection used by every method of this instance. Each method opens it inside its
    ''' Try and closes it in Finally. Opening an already open SqlConnection throws, so two calls on
    ''' the same instance must never overlap; use separate instances for concurrent work.
    ''' </summary>
    Dim DBConnection As SqlConnection
    ''' <summary>
    ''' Error sink for every catch block. Each call passes a short code such as "C1 " followed by
    ''' the exception message to insertError, so a logged line can be traced to the method that
    ''' raised it.
    ''' </summary>
    Public errorDAO As New simplyTouchDAOImpl
    ''' <summary>
    ''' Only builds the connection; nothing is opened until a method runs. The target database is
    ''' whatever Constants.dbConnectionString holds when the instance is constructed, so a later
    ''' change to that value does not affect instances that already exist.
    ''' </summary>
    Public Sub New()
        DBConnection = New SqlConnection(Constants.dbConnectionString)
    End Sub
    ''' <summary>
    ''' Inserts a new visible product from the DTO plus a supplier name. It forces t_show to 1 and
    ''' stamps lastUpdate and t_date with the server clock through the ODBC escape {fn now()}. It
    ''' returns the rows-affected count: 1 on success, or 0 when the insert failed and was logged as
    ''' C1. isPizza and t_half are not in the column list; updateProduct is the method in this class
    ''' that writes them.
    ''' </summary>
    Public Function addProduct(ByVal theProduct As DTO.Product.productDTO, ByVal theSupplier As String) As Integer Implements DAO.Product.productDAO.addProduct
        Dim updateCommand As New SqlCommand
        ' The values list must follow the exact order of the column list; a new column needs its
        ' value added at the same position. Text values have their single quotes doubled, so
        ' "Kid's Meal" becomes 'Kid''s Meal' and stays one literal. Name, long name, supplier,
        ' line1 and category use N'' Unicode literals; barcode, line2, location and picture use
        ' plain literals. Prices, flags and IDs are appended bare, in whatever string form the DTO
        ' properties produce.
        updateCommand.CommandText = "insert into products (t_Tax_takeouts, t_ExTax_takeouts, t_IncTax_takeouts, t_supplier, t_IncTax_hh, t_product_long, t_Tax_h, t_ExTax_h, t_IncTax_h, " & _
        "t_itemCategory, t_scale, lastUpdate, [t_product],[t_barcode],[t_line1],[t_line2],[t_category],[t_location],[t_stock],[t_notify],[t_Tax_c],[t_ExTax_c],[t_IncTax_c],[t_Tax_s]," & _
        "[t_ExTax_s],[t_IncTax_s],[t_picture],[t_ignoreStock],[t_date], t_show, t_sentToPrinter,[t_sentToPrinterBar],[t_sentToPrinterPizza], t_popupID, " & _
        "doNotDiscount, t_sentToPrinter_a, t_sentToPrinter_b, t_sentToPrinter_c, t_sentToPrinter_d, t_sentToPrinter_e) values (" & _
        theProduct.t_Tax_takeoutsProperty & "," & theProduct.t_ExTax_takeoutsProperty & "," & theProduct.t_IncTax_takeoutsProperty & _
        ",N'" & theSupplier.Replace("'", "''") & "', " & theProduct.t_IncTax_hhProperty & _
        ",N'" & theProduct.t_product_longProperty.Replace("'", "''") & "'," & _
        theProduct.t_Tax_hProperty & "," & theProduct.t_ExTax_hProperty & "," & _
        theProduct.t_IncTax_hProperty & "," & theProduct.t_itemCategoryProperty & "," & theProduct.t_scaleProperty & ",{fn now() }, N'" & _
         theProduct.t_productProperty.Replace("'", "''") & _
        "','" & theProduct.t_barcodeProperty.Replace("'", "''") & "',N'" & theProduct.t_line1Property.Replace("'", "''") & _
        "','" & theProduct.t_line2Property.Replace("'", "''") & "',N'" & theProduct.t_categoryProperty.Replace("'", "''") & _
        "','" & theProduct.t_locationProperty.Replace("'", "''") & _
        "'," & theProduct.t_stockProperty & "," & _
        theProduct.t_notifyProperty & "," & theProduct.t_Tax_cProperty & "," & _
        theProduct.t_ExTax_cProperty & "," & _
        theProduct.t_IncTax_cProperty & "," & theProduct.t_Tax_sProperty & _
        "," & theProduct.t_ExTax_sProperty & "," & theProduct.t_IncTax_sProperty & _
        ",'" & theProduct.t_pictureProperty.Replace("'", "''") & _
        "'," & theProduct.t_ignoreStockProperty & _
        ", {fn now() }, 1, " & theProduct.t_sentToPrinterProperty & _
        ", " & theProduct.T_sentToPrinterBarProperty & _
        ", " & theProduct.T_sentToPrinterPizzaProperty & _
        ", " & theProduct.t_popupIDProperty & _
        ", " & theProduct.doNotDiscountProperty & _
        ", " & theProduct.chkAProperty & _
        ", " & theProduct.chkBProperty & _
        ", " & theProduct.chkCProperty & _
        ", " & theProduct.chkDProperty & _
        ", " & theProduct.chkEProperty & ")"
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            ' ExecuteNonQuery returns the number of inserted rows. nstock keeps its Integer
            ' default of 0 when the command throws, which is how callers see a failure.
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            ' Only SqlException is caught and logged here. Any other exception type still
            ' propagates to the caller, after Finally has closed the connection.
            errorDAO.insertError("C1 " & ex.Message)
        Finally
            ' The command's Connection is the same DBConnection object. Closing it here, on
            ' success or failure, leaves the instance ready for its next call.
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Clones one product row into a new row. t_product and t_product_long both become
    ''' newDescription, and isPizza takes the value passed in; every other column is copied from the
    ''' source, including t_show, lastUpdate and t_date. It returns the new identity, or 0 when
    ''' nothing was copied or the batch failed. The clone's pizza child rows are copied separately
    ''' by the duplicatePizza methods, which take the new ID and the source ID.
    ''' </summary>
    Public Function duplicateProduct(ByVal newDescription As String, ByVal productID As Integer, ByVal isPizza As Integer, ByVal theSupplier As String) As Integer Implements DAO.Product.productDAO.duplicateProduct
        ' One batch: INSERT ... SELECT copies the row, then SELECT scope_identity() returns the
        ' identity created by that insert in the same scope. The INSERT produces no result set, so
        ' the reader's first result is the identity row. isnull gives the three takeout prices '0'
        ' and the supplier '' when the source has NULLs there. Example: productID 17 with "Large
        ' Latte" copies row 17 under that name and reads back its new ID.
        Dim sqlQuery As String = "insert into products (t_Tax_takeouts, t_ExTax_takeouts, t_IncTax_takeouts, t_supplier, t_IncTax_hh, t_product_long, t_Tax_h, t_ExTax_h, t_IncTax_h, t_itemCategory, isPizza, t_scale, lastUpdate, [t_product],[t_barcode],[t_line1],[t_line2],[t_category],[t_location],[t_stock],[t_notify],[t_Tax_c],[t_ExTax_c],[t_IncTax_c],[t_Tax_s],[t_ExTax_s]," & _
        "[t_IncTax_s],[t_picture],[t_ignoreStock],[t_date], t_show, t_sentToPrinter,[t_sentToPrinterBar],[t_sentToPrinterPizza], t_popupID, doNotDiscount, t_sentToPrinter_a, t_sentToPrinter_b, t_sentToPrinter_c, t_sentToPrinter_d, t_sentToPrinter_e) select isnull(t_Tax_takeouts, '0') as t_Tax_takeouts, isnull(t_ExTax_takeouts, '0') as t_ExTax_takeouts, isnull(t_IncTax_takeouts, '0') as t_IncTax_takeouts, isnull(t_supplier, '') as t_supplier, t_IncTax_hh, '" & newDescription.Replace("'", "''") & "', t_Tax_h, t_ExTax_h, t_IncTax_h, t_itemCategory, " & isPizza & " as isPizza, t_scale, lastUpdate, '" & newDescription.Replace("'", "''") & "' as t_product,[t_barcode],[t_line1],[t_line2],[t_category],[t_location],[t_stock],[t_notify],[t_Tax_c],[t_ExTax_c],[t_IncTax_c],[t_Tax_s],[t_ExTax_s]," & _
        "[t_IncTax_s],[t_picture],[t_ignoreStock],[t_date], t_show, t_sentToPrinter,[t_sentToPrinterBar],[t_sentToPrinterPizza], t_popupID, doNotDiscount, t_sentToPrinter_a, t_sentToPrinter_b, t_sentToPrinter_c, t_sentToPrinter_d, t_sentToPrinter_e from products where t_productID = " & productID & "; select scope_identity() as t_productID;"

        ' The command is bound to the shared connection at construction, so opening
        ' objCommand.Connection opens DBConnection.
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        ' Stays 0 unless the identity row is read, so 0 means "no copy made".
        Dim theProductID As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                ' If no row has t_productID = productID, nothing is inserted and scope_identity()
                ' is NULL. Converting that DBNull to Integer throws, so the catch logs C2 and 0 is
                ' returned.
                theProductID = objDataReader("t_productID")
            End While
        Catch ex As Exception
            ' Unlike addProduct, this catch takes any Exception, so conversion errors are logged
            ' here too.
            errorDAO.insertError("C2 " & ex.Message)
        Finally
            ' Closing the connection also ends the reader still open on it, so no reader outlives
            ' the call.
            objCommand.Connection.Close()
        End Try
        Return theProductID
    End Function
    ''' <summary>
    ''' Overwrites every editable column of the row whose t_productID equals the DTO's ID, and
    ''' stamps lastUpdate with the current time. It writes t_half and isPizza, which addProduct does
    ''' not. It leaves t_show and t_date untouched, so a hidden product stays hidden after an
    ''' update. The result is 1 when the ID exists, or 0 when it does not or when the update failed
    ''' and was logged as C3.
    ''' </summary>
    Public Function updateProduct(ByVal theProduct As DTO.Product.productDTO, ByVal theSupplier As String) As Integer Implements DAO.Product.productDAO.updateProduct
        Dim updateCommand As New SqlCommand
        ' The WHERE clause on t_productIDProperty is the only thing that limits this to one row,
        ' so that property must hold the target ID; a DTO with ID 0 updates row 0 if there is one.
        ' Text values are quote-doubled as in addProduct. The name, long name, supplier, line1 and
        ' category use N'' literals, while barcode, line2, location and picture use plain ones.
        updateCommand.CommandText = "update products set t_Tax_takeouts = " & theProduct.t_Tax_takeoutsProperty & ", t_ExTax_takeouts = " & theProduct.t_ExTax_takeoutsProperty & ", t_IncTax_takeouts = " & theProduct.t_IncTax_takeoutsProperty & ", t_supplier = N'" & theSupplier.Replace("'", "''") & "', t_IncTax_hh = " & theProduct.t_IncTax_hhProperty & ", t_product_long = N'" & theProduct.t_product_longProperty.Replace("'", "''") & "', t_Tax_h = " & theProduct.t_Tax_hProperty & ", t_ExTax_h = " & theProduct.t_ExTax_hProperty & ", t_IncTax_h = " & theProduct.t_IncTax_hProperty & ", t_itemCategory = " & theProduct.t_itemCategoryProperty & ", t_scale = " & theProduct.t_scaleProperty & ", t_half = " & theProduct.t_halfProperty & ", isPizza = " & theProduct.isPizzaProperty & ", t_sentToPrinter_a = " & theProduct.chkAProperty & ", t_sentToPrinter_b = " & theProduct.chkBProperty & ", t_sentToPrinter_c = " & theProduct.chkCProperty & ", t_sentToPrinter_d = " & theProduct.chkDProperty & ", t_sentToPrinter_e = " & theProduct.chkEProperty & ", lastUpdate = {fn now() }, doNotDiscount = " & theProduct.doNotDiscountProperty & ", t_popupID = " & theProduct.t_popupIDProperty & ", t_product = N'" & theProduct.t_productProperty.Replace("'", "''") & "',t_barcode = '" & theProduct.t_barcodeProperty.Replace("'", "''") & "',t_line1 = N'" & theProduct.t_line1Property.Replace("'", "''") & "',t_line2 = '" & theProduct.t_line2Property.Replace("'", "''") & "',t_category = N'" & theProduct.t_categoryProperty.Replace("'", "''") & "',t_location = '" & theProduct.t_locationProperty.Replace("'", "''") & "',t_stock = " & theProduct.t_stockProperty & ",t_notify = " & theProduct.t_notifyProperty & ",t_Tax_c = " & theProduct.t_Tax_cProperty & ",t_ExTax_c = " & theProduct.t_ExTax_cProperty & ",t_IncTax_c = " & theProduct.t_IncTax_cProperty & ",t_Tax_s = " & theProduct.t_Tax_sProperty & ",t_ExTax_s = " & theProduct.t_ExTax_sProperty & ",t_IncTax_s = " & theProduct.t_IncTax_sProperty & ",t_picture = '" & theProduct.t_pictureProperty.Replace("'", "''") & "',t_ignoreStock = " & theProduct.t_ignoreStockProperty & ", t_sentToPrinter = " & theProduct.t_sentToPrinterProperty & ", t_sentToPrinterBar = " & theProduct.T_sentToPrinterBarProperty & ", t_sentToPrinterPizza = " & theProduct.T_sentToPrinterPizzaProperty & " where t_productID = " & theProduct.t_productIDProperty & ""
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            ' The count is the number of rows matched by the WHERE clause, normally 1 or 0.
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C3 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Soft-deletes a product: the row stays in the products table with t_show = 0. Every t_show =
    ''' 1 query here then skips it, and getAllDeletedProducts lists it. Every quick-button slot that
    ''' points at the product is also emptied. The return value is the rows-affected count reported
    ''' for the whole batch: the product row plus every slot that was cleared.
    ''' </summary>
    Public Function deleteProduct(ByVal ProductID As Integer) As Integer Implements DAO.Product.productDAO.deleteProduct
        Dim updateCommand As New SqlCommand
        ' Hiding comes first in the batch; the slot-clearing statements are appended after it to
        ' the same command text.
        updateCommand.CommandText = "update products set t_show = 0 where t_productID = " & ProductID & ""
        ' Adds one UPDATE for each quick-button column set, 1 to 24, so the whole removal runs as
        ' one command. Example: ProductID 42 adds statements ending in "where productID_1 = 42"
        ' through "where productID_24 = 42". Each one resets that slot's ID to 0, its description,
        ' picture and colour to '', and its visibility to 0. Set 24 is also the scratch set that
        ' swapCategories uses.
        For i As Integer = 1 To 24
            With updateCommand
                .CommandText = updateCommand.CommandText & " update quickProducts set productID_" & i & " = 0, description_" & i & " = '', picture_" & i & " = '', color_" & i & " = '', t_show_" & i & " = 0 where productID_" & i & " = " & ProductID & ""
            End With
        Next
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C4 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Returns visible products for one of several search modes. searchOption is checked first.
    ''' nextDirection is consulted only when searchOption matches none of the named modes, which is
    ''' how record-by-record browsing works. Every branch filters on t_show = 1, and every row
    ''' becomes a fully filled productDTO. NULL columns come back as '' or '0', except t_half, which
    ''' comes back as 99. If searchOption is unmatched and nextDirection is not 1 to 4, the SQL
    ''' stays empty; ExecuteReader then throws, C5 is logged and the empty list is returned.
    ''' </summary>
    Public Function getProduct(ByVal searchQuery As String, ByVal searchOption As String, ByVal nextID As Integer, ByVal nextDirection As Integer) As System.Collections.Generic.List(Of DTO.Product.productDTO) Implements DAO.Product.productDAO.getProduct
        Dim sqlQuery As String = ""
        ' Quotes are doubled once here, before a branch is chosen, so every string-built branch
        ' can place searchQuery straight inside a literal.
        searchQuery = searchQuery.Replace("'", "''")
        If searchOption = "Product ID" Then
            ' This is the only branch that uses a parameter. @searchQuery is bound after the
            ' command is built, and the server converts the string to compare it with the integer
            ' ID. Non-numeric text such as "abc" therefore makes the query fail, and it is logged
            ' as C5.
            sqlQuery = "SELECT isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where [t_productID] = @searchQuery and t_show = 1 order by t_productID desc"
        ElseIf searchOption = "Product Description" Then
            ' Case-insensitive substring match on the name: the COLLATE clause forces a
            ' case-insensitive comparison whatever the column's own collation is. Example: "lat"
            ' matches both "Latte" and "Flat White". Any % or _ in the search text still acts as a
            ' LIKE wildcard. Results are sorted by name, then by line1.
            sqlQuery = "SELECT isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_product like '%" & searchQuery & "%' COLLATE SQL_Latin1_General_CP1_CI_AS and t_show = 1 order by t_product asc, t_line1 asc"
        ElseIf searchOption = "Product Description Exact" Then
            ' Exact name match, compared under the column's collation, with the oldest ID first.
            ' When several visible rows share the same name, each of them is returned.
            sqlQuery = "SELECT isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_product = '" & searchQuery & "' and t_show = 1 order by t_productID asc"
        ElseIf searchOption = "Barcode" Then
            ' Exact barcode match with the newest ID first, so element 0 of the list is the most
            ' recently added product with that barcode.
            sqlQuery = "SELECT isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_barcode = '" & searchQuery & "' and t_show = 1 order by t_productID desc"
        ElseIf searchOption = "By Category" Then
            ' Case-insensitive substring match on the category, so "drink" also returns products
            ' in "Soft Drinks". Results are sorted by ascending ID.
            sqlQuery = "SELECT isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_category like '%" & searchQuery & "%' COLLATE SQL_Latin1_General_CP1_CI_AS and t_show = 1 order by t_productID ASC"
        ElseIf searchOption = "Show All" Then
            ' Capped at 200 rows, with the most recently updated first. On a larger catalogue,
            ' products that have not been updated for a long time are left out of Show All.
            sqlQuery = "SELECT top 200 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_show = 1 order by lastUpdate desc, t_product asc, t_line1 asc"
        ElseIf nextDirection = 1 Then
            ' Direction 1 returns the visible product with the lowest ID, the first record; nextID
            ' is ignored.
            sqlQuery = "SELECT top 1 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_show = 1 order by t_productID asc"
        ElseIf nextDirection = 2 Then
            ' Direction 2 returns the nearest visible product below nextID. Example: with visible
            ' IDs 7, 9 and 12 and nextID 10, it returns 9. Called on the first record, it returns
            ' an empty list.
            sqlQuery = "SELECT top 1 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_productID < " & nextID & " and t_show = 1 order by t_productID desc"
        ElseIf nextDirection = 3 Then
            ' Direction 3 returns the nearest visible product above nextID. With the same IDs and
            ' nextID 10, it returns 12. Past the last record it returns nothing.
            sqlQuery = "SELECT top 1 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_productID > " & nextID & " and t_show = 1 order by t_productID asc"
        ElseIf nextDirection = 4 Then
            ' Direction 4 returns the visible product with the highest ID, the last record; nextID
            ' is ignored.
            sqlQuery = "SELECT top 1 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where t_show = 1 order by t_productID desc"
        End If
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        If searchOption = "Product ID" Then
            ' The parameter is added only for this branch because it is the only SQL text that
            ' refers to @searchQuery. AddWithValue binds it as a string.
            objCommand.Parameters.AddWithValue("@searchQuery", searchQuery)
        End If
        Dim objDataReader As SqlDataReader
        ' Built before the Try, so a failure still returns a list, empty or holding the rows read
        ' before the error.
        Dim myProductDTOList As List(Of productDTO) = New List(Of productDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myProductDTO As New productDTO
                ' The reader looks up column names case-sensitively first and then
                ' case-insensitively, so "t_ProductID" finds t_productID. Each assignment relies
                ' on the isnull defaults in the SELECT. If a value could not be converted to its
                ' property's type, the loop would stop, C5 would be logged, and only the rows
                ' already added would be returned.
                myProductDTO.t_productIDProperty = objDataReader("t_ProductID")
                myProductDTO.t_productProperty = objDataReader("t_product")
                myProductDTO.t_barcodeProperty = objDataReader("t_barcode")
                myProductDTO.t_line1Property = objDataReader("t_line1")
                myProductDTO.t_line2Property = objDataReader("t_line2")
                myProductDTO.t_categoryProperty = objDataReader("t_category")
                myProductDTO.t_locationProperty = objDataReader("t_location")
                myProductDTO.t_stockProperty = objDataReader("t_stock")
                myProductDTO.t_notifyProperty = objDataReader("t_notify")
                myProductDTO.t_Tax_cProperty = objDataReader("t_Tax_c")
                myProductDTO.t_ExTax_cProperty = objDataReader("t_ExTax_c")
                myProductDTO.t_IncTax_cProperty = objDataReader("t_IncTax_c")
                myProductDTO.t_Tax_sProperty = objDataReader("t_Tax_s")
                myProductDTO.t_ExTax_sProperty = objDataReader("t_ExTax_s")
                myProductDTO.t_IncTax_sProperty = objDataReader("t_IncTax_s")
                myProductDTO.t_pictureProperty = objDataReader("t_picture")
                myProductDTO.t_ignoreStockProperty = objDataReader("t_ignoreStock")
                myProductDTO.t_sentToPrinterProperty = objDataReader("t_sentToPrinter")
                myProductDTO.T_sentToPrinterBarProperty = objDataReader("t_sentToPrinterBar")
                myProductDTO.T_sentToPrinterPizzaProperty = objDataReader("t_sentToPrinterPizza")
                myProductDTO.t_popupIDProperty = objDataReader("t_popupID")
                myProductDTO.doNotDiscountProperty = objDataReader("doNotDiscount")
                myProductDTO.chkAProperty = objDataReader("t_sentToPrinter_a")
                myProductDTO.chkBProperty = objDataReader("t_sentToPrinter_b")
                myProductDTO.chkCProperty = objDataReader("t_sentToPrinter_c")
                myProductDTO.chkDProperty = objDataReader("t_sentToPrinter_d")
                myProductDTO.chkEProperty = objDataReader("t_sentToPrinter_e")
                myProductDTO.isPizzaProperty = objDataReader("isPizza")
                ' The SELECT defaults t_half to 99, not 0, so a NULL here reads back as 99.
                myProductDTO.t_halfProperty = objDataReader("t_half")
                myProductDTO.t_scaleProperty = objDataReader("t_scale")
                myProductDTO.t_itemCategoryProperty = objDataReader("t_itemCategory")
                myProductDTO.t_product_longProperty = objDataReader("t_product_long")
                myProductDTO.t_Tax_hProperty = objDataReader("t_Tax_h")
                myProductDTO.t_ExTax_hProperty = objDataReader("t_ExTax_h")
                myProductDTO.t_IncTax_hProperty = objDataReader("t_IncTax_h")
                myProductDTO.t_IncTax_hhProperty = objDataReader("t_IncTax_hh")

                myProductDTO.t_Tax_takeoutsProperty = objDataReader("t_Tax_takeouts")
                myProductDTO.t_ExTax_takeoutsProperty = objDataReader("t_ExTax_takeouts")
                myProductDTO.t_IncTax_takeoutsProperty = objDataReader("t_IncTax_takeouts")

                ' A new DTO is created for every row, so entries in the list never share an
                ' object.
                myProductDTOList.Add(myProductDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C5 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTOList
    End Function
    ''' <summary>
    ''' Returns the distinct category names of visible products in alphabetical order. NULL
    ''' categories drop out because t_category &lt;&gt; '' is not true for NULL, and empty strings
    ''' are excluded explicitly, so '' never appears in the list.
    ''' </summary>
    Public Function getAllCategories() As System.Collections.Generic.List(Of String) Implements DAO.Product.productDAO.getAllCategories
        Dim sqlQuery As String = "SELECT distinct isnull([t_category], '') as [t_category] FROM [products] where t_category <> '' and t_show = 1 order by t_category asc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myStringList As List(Of String) = New List(Of String)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myElementString As String = objDataReader("t_category")
                myStringList.Add(myElementString)
            End While
        Catch ex As Exception
            ' On failure the list read so far is returned after C6 is logged.
            errorDAO.insertError("C6 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myStringList
    End Function
    ''' <summary>
    ''' Returns the product with the highest ID. There is no t_show filter, so a product hidden by
    ''' deleteProduct can still be the result. On an empty table the result is the freshly
    ''' constructed DTO with productDTO's own defaults. A failure, logged as C7, can leave it partly
    ''' filled.
    ''' </summary>
    Public Function getLastProduct() As DTO.Product.productDTO Implements DAO.Product.productDAO.getLastProduct
        Dim sqlQuery As String = "SELECT top 1 isnull([t_Tax_takeouts], '0') as [t_Tax_takeouts], isnull([t_ExTax_takeouts], '0') as [t_ExTax_takeouts], isnull([t_IncTax_takeouts], '0') as [t_IncTax_takeouts], isnull([t_IncTax_hh], '0') as [t_IncTax_hh], isnull([t_product_long], '') as [t_product_long], isnull([t_Tax_h], '0') as [t_Tax_h], isnull([t_ExTax_h], '0') as [t_ExTax_h], isnull([t_IncTax_h], '0') as [t_IncTax_h], isnull([t_itemCategory], '0') as [t_itemCategory], isnull([t_scale], '0') as [t_scale], isnull([t_half], '99') as [t_half], isnull([isPizza], '0') as [isPizza], isnull([t_sentToPrinter_a], '0') as [t_sentToPrinter_a], isnull([t_sentToPrinter_b], '0') as [t_sentToPrinter_b], isnull([t_sentToPrinter_c], '0') as [t_sentToPrinter_c], isnull([t_sentToPrinter_d], '0') as [t_sentToPrinter_d], isnull([t_sentToPrinter_e], '0') as [t_sentToPrinter_e], isnull([doNotDiscount], '0') as [doNotDiscount], isnull([t_popupID], '0') as [t_popupID], isnull([t_sentToPrinterPizza], '0') as [t_sentToPrinterPizza], isnull([t_sentToPrinterBar], '0') as [t_sentToPrinterBar], isnull([t_sentToPrinter], '0') as [t_sentToPrinter], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_line1], '') as [t_line1],isnull([t_line2], '') as [t_line2],isnull([t_category], '') as [t_category],isnull([t_location], '') as [t_location],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_Tax_c], '0') as [t_Tax_c],isnull([t_ExTax_c], '0') as [t_ExTax_c],isnull([t_IncTax_c], '0') as [t_IncTax_c],isnull([t_Tax_s], '0') as [t_Tax_s],isnull([t_ExTax_s], '0') as [t_ExTax_s],isnull([t_IncTax_s], '0') as [t_IncTax_s],isnull([t_picture], '') as [t_picture],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] order by t_productID desc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        ' One DTO is filled in place; with top 1 the loop body runs at most once.
        Dim myProductDTO As New productDTO
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myProductDTO.t_productIDProperty = objDataReader("t_ProductID")
                myProductDTO.t_productProperty = objDataReader("t_product")
                myProductDTO.t_barcodeProperty = objDataReader("t_barcode")
                myProductDTO.t_line1Property = objDataReader("t_line1")
                myProductDTO.t_line2Property = objDataReader("t_line2")
                myProductDTO.t_categoryProperty = objDataReader("t_category")
                myProductDTO.t_locationProperty = objDataReader("t_location")
                myProductDTO.t_stockProperty = objDataReader("t_stock")
                myProductDTO.t_notifyProperty = objDataReader("t_notify")
                myProductDTO.t_Tax_cProperty = objDataReader("t_Tax_c")
                myProductDTO.t_ExTax_cProperty = objDataReader("t_ExTax_c")
                myProductDTO.t_IncTax_cProperty = objDataReader("t_IncTax_c")
                myProductDTO.t_Tax_sProperty = objDataReader("t_Tax_s")
                myProductDTO.t_ExTax_sProperty = objDataReader("t_ExTax_s")
                myProductDTO.t_IncTax_sProperty = objDataReader("t_IncTax_s")
                myProductDTO.t_pictureProperty = objDataReader("t_picture")
                myProductDTO.t_ignoreStockProperty = objDataReader("t_ignoreStock")
                myProductDTO.t_sentToPrinterProperty = objDataReader("t_sentToPrinter")
                myProductDTO.T_sentToPrinterBarProperty = objDataReader("t_sentToPrinterBar")
                myProductDTO.T_sentToPrinterPizzaProperty = objDataReader("t_sentToPrinterPizza")
                myProductDTO.t_popupIDProperty = objDataReader("t_popupID")
                myProductDTO.doNotDiscountProperty = objDataReader("doNotDiscount")
                myProductDTO.chkAProperty = objDataReader("t_sentToPrinter_a")
                myProductDTO.chkBProperty = objDataReader("t_sentToPrinter_b")
                myProductDTO.chkCProperty = objDataReader("t_sentToPrinter_c")
                myProductDTO.chkDProperty = objDataReader("t_sentToPrinter_d")
                myProductDTO.chkEProperty = objDataReader("t_sentToPrinter_e")
                myProductDTO.isPizzaProperty = objDataReader("isPizza")
                myProductDTO.t_halfProperty = objDataReader("t_half")
                myProductDTO.t_scaleProperty = objDataReader("t_scale")
                myProductDTO.t_itemCategoryProperty = objDataReader("t_itemCategory")
                myProductDTO.t_product_longProperty = objDataReader("t_product_long")
                myProductDTO.t_Tax_hProperty = objDataReader("t_Tax_h")
                myProductDTO.t_ExTax_hProperty = objDataReader("t_ExTax_h")
                myProductDTO.t_IncTax_hProperty = objDataReader("t_IncTax_h")
                myProductDTO.t_IncTax_hhProperty = objDataReader("t_IncTax_hh")

                myProductDTO.t_Tax_takeoutsProperty = objDataReader("t_Tax_takeouts")
                myProductDTO.t_ExTax_takeoutsProperty = objDataReader("t_ExTax_takeouts")
                myProductDTO.t_IncTax_takeoutsProperty = objDataReader("t_IncTax_takeouts")
            End While
        Catch ex As Exception
            errorDAO.insertError("C7 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTO
    End Function
    ''' <summary>
    ''' Lists one entry per distinct product name within an exact category. Subquery A keeps the
    ''' highest t_productID for each t_product among visible rows in that category, and B supplies
    ''' that row's name and picture. Example: visible "Latte" rows 5 and 9 in "Coffee" give a single
    ''' entry with ID 9. Only the ID, name and picture are filled; results are in ascending ID
    ''' order.
    ''' </summary>
    Public Function getProductsForCateogory(ByVal categoryName As String) As System.Collections.Generic.List(Of DTO.Product.productDTO) Implements DAO.Product.productDAO.getProductsForCateogory
        ' Only the category value is embedded, with its quotes doubled. The join to B is
        ' unfiltered because A has already applied t_show = 1.
        Dim sqlQuery As String = "Select B.* from (select max(t_productID) as t_productID from [products] where t_show = 1 and t_category = '" & categoryName.Replace("'", "''") & "' group by t_product) A, (Select t_productID, t_product, t_picture from products) B where A.t_productID = B.t_productID order by A.t_productID asc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myProductDTOList As List(Of productDTO) = New List(Of productDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myProductDTO As New productDTO
                myProductDTO.t_productIDProperty = objDataReader("t_ProductID")
                myProductDTO.t_productProperty = objDataReader("t_product")
                myProductDTO.t_pictureProperty = objDataReader("t_picture")
                myProductDTOList.Add(myProductDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C8 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTOList
    End Function
    ''' <summary>
    ''' Returns up to 15 visible products ranked by how many orderItems rows reference them, highest
    ''' first. C counts order lines, not quantities, so a line of 5 coffees counts once. The inner
    ''' join drops products that were never ordered, so a new catalogue can return fewer than 15
    ''' entries, or none. Only the ID, name and picture are filled.
    ''' </summary>
    Public Function getProductsForCateogoryPopular() As System.Collections.Generic.List(Of DTO.Product.productDTO) Implements DAO.Product.productDAO.getProductsForCateogoryPopular
        Dim sqlQuery As String = "Select top 15 B.* from (select max(t_productID) as t_productID from [products] where t_show = 1 group by t_productID) A, (Select t_productID, t_product, t_picture from products) B, (select t_productID, COUNT(*) as totalCount from [orderItems] group by t_productID) C where A.t_productID = B.t_productID and A.t_productID = C.t_productID order by C.totalCount desc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myProductDTOList As List(Of productDTO) = New List(Of productDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myProductDTO As New productDTO
                myProductDTO.t_productIDProperty = objDataReader("t_ProductID")
                myProductDTO.t_productProperty = objDataReader("t_product")
                myProductDTO.t_pictureProperty = objDataReader("t_picture")
                myProductDTOList.Add(myProductDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C9 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTOList
    End Function
    ''' <summary>
    ''' Counts visible products that already use this barcode; 0 means no visible product has it,
    ''' and hidden rows are not counted. A failed query also returns 0, after logging C12, so 0
    ''' alone does not prove the barcode is free.
    ''' </summary>
    Public Function checkBarcode(ByVal t_barcode As String) As Integer Implements DAO.Product.productDAO.checkBarcode
        ' The VB Replace function is used here instead of String.Replace; both double the single
        ' quotes in the barcode.
        Dim sqlQuery As String = "SELECT count(*) as totalCount FROM [products] where t_barcode = '" & Replace(t_barcode, "'", "''") & "' and t_show = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim totalCount As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                totalCount = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C12 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return totalCount
    End Function
    ''' <summary>
    ''' Returns every stock-tracked product (t_ignoreStock = 0), hidden ones included, with t_show
    ''' filled in so they can be told apart. A row whose t_ignoreStock is NULL fails the = 0 test
    ''' and is left out, even though the SELECT would default it to 0. Only the ID, names, barcode
    ''' and the stock fields are set.
    ''' </summary>
    Public Function syncGetProducts() As System.Collections.Generic.List(Of DTO.Product.productDTO) Implements DAO.Product.productDAO.syncGetProducts
        Dim sqlQuery As String = "SELECT isnull([t_line1], '') as [t_line1], isnull([t_line2], '') as [t_line2], isnull([t_show], '1') as [t_show], isnull([t_productID], '0') as [t_productID],isnull([t_product], '') as [t_product],isnull([t_barcode], '') as [t_barcode],isnull([t_stock], '0') as [t_stock],isnull([t_notify], '0') as [t_notify],isnull([t_ignoreStock], '0') as [t_ignoreStock] FROM [products] where [t_ignoreStock] = 0 order by t_productID asc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myProductDTOList As List(Of productDTO) = New List(Of productDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myProductDTO As New productDTO
                myProductDTO.t_productIDProperty = objDataReader("t_ProductID")
                myProductDTO.t_productProperty = objDataReader("t_product")
                myProductDTO.t_barcodeProperty = objDataReader("t_barcode")
                myProductDTO.t_stockProperty = objDataReader("t_stock")
                myProductDTO.t_notifyProperty = objDataReader("t_notify")
                myProductDTO.t_ignoreStockProperty = objDataReader("t_ignoreStock")
                myProductDTO.t_showProperty = objDataReader("t_show")
                myProductDTO.t_line1Property = objDataReader("t_line1")
                myProductDTO.t_line2Property = objDataReader("t_line2")
                myProductDTOList.Add(myProductDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C13 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTOList
    End Function
    ''' <summary>
    ''' Inserts one product per element with fixed values for everything except the name, barcode,
    ''' line1 and line2. The fixed values are: category 'Downloaded', location '', t_stock 99,
    ''' t_notify 15, t_Tax_c 10, t_ExTax_c 0, t_IncTax_c 0, t_Tax_s 10, t_ExTax_s 0, t_IncTax_s 0,
    ''' picture 'sampleProduct', t_ignoreStock 0, and t_date set to now. All inserts run as one
    ''' command, so a list of three normally returns 3.
    ''' </summary>
    Public Function addBulkProduct(ByVal newProducts As System.Collections.Generic.List(Of DTO.Product.schoolProductDTO)) As Integer Implements DAO.Product.productDAO.addBulkProduct
        Dim sqlQuery As String = ""
        ' Each INSERT ends in "; " so the statements can simply be concatenated into one batch.
        ' The name and line1 use N'' literals; the barcode and line2 do not.
        For i = 0 To newProducts.Count - 1
            sqlQuery = sqlQuery & "insert into products ([t_product],[t_barcode],[t_line1],[t_line2],[t_category],[t_location],[t_stock],[t_notify],[t_Tax_c],[t_ExTax_c],[t_IncTax_c],[t_Tax_s],[t_ExTax_s]," & _
            "[t_IncTax_s],[t_picture],[t_ignoreStock],[t_date]) values (N'" & newProducts(i).t_productProperty.Replace("'", "''") & "','" & newProducts(i).t_barcodeProperty.Replace("'", "''") & _
            "',N'" & newProducts(i).t_line1Property.Replace("'", "''") & "','" & newProducts(i).t_line2Property.Replace("'", "''") & "','Downloaded','',99,15,10,0,0,10,0,0,'sampleProduct',0, {fn now() }); "
        Next
        Dim nstock As Integer
        ' An empty list leaves sqlQuery empty. No command is run and nstock's default of 0 is
        ' returned.
        If sqlQuery <> "" Then
            Dim updateCommand As New SqlCommand
            updateCommand.CommandText = sqlQuery
            updateCommand.Connection = DBConnection
            Try
                DBConnection.Open()
                nstock = updateCommand.ExecuteNonQuery()
            Catch ex As SqlException
                errorDAO.insertError("C14 " & ex.Message)
            Finally
                updateCommand.Connection.Close()
            End Try
        End If
        Return nstock
    End Function
    ''' <summary>
    ''' Returns the IDs of every product soft-deleted by deleteProduct (t_show = 0). A row whose
    ''' t_show is NULL is not included, because NULL does not equal 0.
    ''' </summary>
    Public Function getAllDeletedProducts() As System.Collections.Generic.List(Of Integer) Implements DAO.Product.productDAO.getAllDeletedProducts
        Dim sqlQuery As String = "select t_productID from products where t_show = 0"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myIntegerList As List(Of Integer) = New List(Of Integer)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myElementString As Integer = objDataReader("t_productID")
                myIntegerList.Add(myElementString)
            End While
        Catch ex As Exception
            errorDAO.insertError("C15 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myIntegerList
    End Function
    ''' <summary>
    ''' Sets the picture on every row whose name matches exactly, whether visible or hidden. Copies
    ''' made by duplicateProduct under the same name, and products re-added under an existing name,
    ''' therefore all change together. It returns the number of rows updated, which can be more than
    ''' 1.
    ''' </summary>
    Public Function updateAllProductPictures(ByVal t_product As String, ByVal t_picture As String) As Integer Implements DAO.Product.productDAO.updateAllProductPictures
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "update products set t_picture = '" & Replace(t_picture, "'", "''") & "' where t_product = '" & t_product.Replace("'", "''") & "'"
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C17 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Looks up a product by exact name and category, hidden rows included. There is no ORDER BY,
    ''' so when several rows match, the result is whichever row the reader delivered last. 0 means
    ''' no match, or a failure logged as C18.
    ''' </summary>
    Public Function getProductID(ByVal t_product As String, ByVal t_category As String) As Integer Implements DAO.Product.productDAO.getProductID
        Dim sqlQuery As String
        sqlQuery = "SELECT [t_productID] FROM [products] where t_product = '" & Replace(t_product, "'", "''") & "' and t_category = '" & Replace(t_category, "'", "''") & "'"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myNumber As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myNumber = objDataReader("t_productID")
            End While
        Catch ex As Exception
            errorDAO.insertError("C18 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myNumber
    End Function
    ''' <summary>
    ''' Reads the custom item rows of one product in ID order, which is insertion order, with NULL
    ''' names as '' and NULL costs as 0. productID is not checked against products, so an unknown ID
    ''' just gives an empty list.
    ''' </summary>
    Public Function getcustomProductItems(ByVal productID As Integer) As System.Collections.Generic.List(Of DTO.Product.customProducts) Implements DAO.Product.productDAO.getcustomProductItems
        Dim sqlQuery As String = "select isnull([t_item], '') as [t_item], isnull([t_itemCost], '0') as [t_itemCost] from [productCustom] where productID = " & productID & " order by ID asc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myProductDTOList As List(Of customProducts) = New List(Of customProducts)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myProductDTO As New customProducts
                myProductDTO.t_itemCostProperty = objDataReader("t_itemCost")
                myProductDTO.t_itemProperty = objDataReader("t_item")
                myProductDTOList.Add(myProductDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C19 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myProductDTOList
    End Function
    ''' <summary>
    ''' Adds one custom item row. The item name is quote-doubled into an N'' literal and the cost is
    ''' appended bare. It returns 1 on success, or 0 when the insert failed and was logged as C20.
    ''' </summary>
    Public Function addCustomProductItem(ByVal product As DTO.Product.customProducts) As Integer Implements DAO.Product.productDAO.addCustomProductItem
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "insert into [productCustom] (productID, t_item, t_itemCost) values (" & _
        product.productIDProperty & ", N'" & Replace(product.t_itemProperty, "'", "''") & "', " & product.t_itemCostProperty & ")"
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C20 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Deletes by product ID and item name rather than by row ID, so every row of that product with
    ''' the same name goes at once. Example: two "Extra Shot" rows for product 8 both disappear and
    ''' 2 is returned.
    ''' </summary>
    Public Function deleteCustomProductItem(ByVal product As DTO.Product.customProducts) As Integer Implements DAO.Product.productDAO.deleteCustomProductItem
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "delete from [productCustom] where productID = " & product.productIDProperty & " and t_item = '" & Replace(product.t_itemProperty, "'", "''") & "'"
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C21 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Counts visible products. The Integer count is returned through the String return type, so an
    ''' empty catalogue returns "0".
    ''' </summary>
    Public Function getProductCount() As String Implements DAO.Product.productDAO.getProductCount
        Dim sqlQuery As String = "SELECT count(*) as totalCount FROM [products] where t_show = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim totalCount As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                totalCount = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C22 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return totalCount
    End Function
    ''' <summary>
    ''' Returns up to six quick-category tabs for one page. With IDs 1 to 24, pages 1 to 4 give rows
    ''' 1–6, 7–12, 13–18 and 19–24. Pages 1, 2 and 4 are bounded only from below and rely on top 6,
    ''' so gaps in the IDs change which rows they pick; page 3 is bounded on both sides. Any other
    ''' page number leaves the SQL empty, the reader throws, C23 is logged and an empty list is
    ''' returned.
    ''' </summary>
    Public Function getQuickCategories(ByVal page As Integer) As System.Collections.Generic.List(Of DTO.Product.quickCategoriesDTO) Implements DAO.Product.productDAO.getQuickCategories
        Dim sqlQuery As String = ""
        If page = 1 Then
            sqlQuery = "select top 6 isnull([category], '') as [category], t_show from quickCategories order by ID asc"
        ElseIf page = 2 Then
            sqlQuery = "select top 6 isnull([category], '') as [category], t_show from quickCategories where ID > 6 order by ID asc"
        ElseIf page = 3 Then
            sqlQuery = "select top 6 isnull([category], '') as [category], t_show from quickCategories where ID > 12 and ID < 19 order by ID asc"
        ElseIf page = 4 Then
            sqlQuery = "select top 6 isnull([category], '') as [category], t_show from quickCategories where ID > 18 order by ID asc"
        End If
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myList As List(Of quickCategoriesDTO) = New List(Of quickCategoriesDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim anItem As New quickCategoriesDTO
                anItem.categoryProperty = objDataReader("category")
                anItem.t_showProperty = objDataReader("t_show")
                myList.Add(anItem)
            End While
        Catch ex As Exception
            errorDAO.insertError("C23 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myList
    End Function
    ''' <summary>
    ''' Returns one page of the quick-button grid for column set cat. Up to 35 rows are read from
    ''' the columns productID_, description_, picture_, color_ and t_show_ with that suffix. Page 1
    ''' takes the first 35 IDs, page 2 IDs 36–70, page 3 IDs 71–105, and any other page number IDs
    ''' above 105. Example: productPage 2 with cat 3 reads productID_3, description_3 and the rest
    ''' for rows 36–70.
    ''' </summary>
    Public Function getQuickProducts(ByVal productPage As Integer, ByVal cat As Integer) As System.Collections.Generic.List(Of DTO.Product.quickProductsDTO) Implements DAO.Product.productDAO.getQuickProducts
        Dim sqlQuery As String = ""
        If productPage = 1 Then
            ' The left join keeps every slot row even when its product is missing or hidden; B
            ' then supplies '0' for t_productID and t_picture. NULL slot columns default to
            ' product 0, an empty description and picture, colour 'green' and hidden.
            sqlQuery = "Select A.*,isnull(B.t_productID, '0') as t_productID,isnull(B.t_picture, '0') as t_picture from (SELECT top 35 ID, isnull([productID_" & cat & "], '0') as [productID], isnull([description_" & cat & "], '') as [description], isnull([picture_" & cat & "], '') as [picture], isnull([color_" & cat & "], 'green') as [color],isnull([t_show_" & cat & "], '0') as [t_show] FROM [quickProducts] order by ID asc) A left join (Select t_productID, t_picture from products where t_show = 1) B on A.productID = B.t_productID order by A.ID asc"
        ElseIf productPage = 2 Then
            sqlQuery = "Select A.*,isnull(B.t_productID, '0') as t_productID,isnull(B.t_picture, '0') as t_picture from (SELECT top 35 ID, isnull([productID_" & cat & "], '0') as [productID], isnull([description_" & cat & "], '') as [description], isnull([picture_" & cat & "], '') as [picture], isnull([color_" & cat & "], 'green') as [color],isnull([t_show_" & cat & "], '0') as [t_show] FROM [quickProducts] where ID > 35 and ID < 71 order by ID asc) A left join (Select t_productID, t_picture from products where t_show = 1) B on A.productID = B.t_productID order by A.ID asc"
        ElseIf productPage = 3 Then
            sqlQuery = "Select A.*,isnull(B.t_productID, '0') as t_productID,isnull(B.t_picture, '0') as t_picture from (SELECT top 35 ID, isnull([productID_" & cat & "], '0') as [productID], isnull([description_" & cat & "], '') as [description], isnull([picture_" & cat & "], '') as [picture], isnull([color_" & cat & "], 'green') as [color],isnull([t_show_" & cat & "], '0') as [t_show] FROM [quickProducts] where ID > 70 and ID < 106 order by ID asc) A left join (Select t_productID, t_picture from products where t_show = 1) B on A.productID = B.t_productID order by A.ID asc"
        Else
            sqlQuery = "Select A.*,isnull(B.t_productID, '0') as t_productID,isnull(B.t_picture, '0') as t_picture from (SELECT top 35 ID, isnull([productID_" & cat & "], '0') as [productID], isnull([description_" & cat & "], '') as [description], isnull([picture_" & cat & "], '') as [picture], isnull([color_" & cat & "], 'green') as [color],isnull([t_show_" & cat & "], '0') as [t_show] FROM [quickProducts] where ID > 105 order by ID asc) A left join (Select t_productID, t_picture from products where t_show = 1) B on A.productID = B.t_productID order by A.ID asc"
        End If
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myList As List(Of quickProductsDTO) = New List(Of quickProductsDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim anItem As New quickProductsDTO
                anItem.colorProperty = objDataReader("color")
                anItem.descriptionProperty = objDataReader("description")
                anItem.IDProperty = objDataReader("ID")
                ' The picture comes from the linked product's t_picture, not from the slot's own
                ' picture_ column. An empty slot, or one pointing at a hidden product, therefore
                ' gets '0'.
                anItem.pictureProperty = objDataReader("t_picture")
                anItem.productIDProperty = objDataReader("productID")
                anItem.t_showProperty = objDataReader("t_show")
                myList.Add(anItem)
            End While
        Catch ex As Exception
            errorDAO.insertError("C24 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        ' Pads the list with hidden entries that have no product. The start value is evaluated
        ' once, and the query returns at most 35 rows, so the list always ends with 36 entries.
        ' Example: 30 rows read means i runs from 30 to 35 and six blanks are added; a failed
        ' query adds 36 blanks.
        For i As Integer = myList.Count To 35
            Dim newItem As New quickProductsDTO
            newItem.productIDProperty = 0
            newItem.t_showProperty = 0
            myList.Add(newItem)
        Next
        Return myList
    End Function
    ''' <summary>
    ''' Turns a tapped grid slot into a product ID. It reads productID_cat on row ID only when
    ''' t_show_cat is 1, so a hidden slot, a missing row or a failure all give 0.
    ''' </summary>
    Public Function getProductByQuick(ByVal cat As Integer, ByVal ID As Integer) As Integer Implements DAO.Product.productDAO.getProductByQuick
        Dim sqlQuery As String
        sqlQuery = "Select isnull([productID_" & cat & "], '0') as [productID] from quickProducts where ID = " & ID & " and t_show_" & cat & " = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myNumber As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myNumber = objDataReader("productID")
            End While
        Catch ex As Exception
            errorDAO.insertError("C25 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myNumber
    End Function
    ''' <summary>
    ''' Renames one category tab and sets whether it is shown. It returns 1 when row ID exists,
    ''' otherwise 0.
    ''' </summary>
    Public Function updateQuickCategory(ByVal category As DTO.Product.quickCategoriesDTO, ByVal ID As Integer) As Integer Implements DAO.Product.productDAO.updateQuickCategory
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "Update quickCategories set category = N'" & category.categoryProperty.Replace("'", "''") & "', t_show = " & category.t_showProperty & " where ID = " & ID & ""
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C26 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Overwrites all five columns of slot set catID on grid row ID with the DTO's values. catID
    ''' picks the column suffix, so catID 2 writes productID_2, description_2, picture_2, color_2
    ''' and t_show_2. Only the description is written as an N'' literal.
    ''' </summary>
    Public Function updateQuickProduct(ByVal product As DTO.Product.quickProductsDTO, ByVal ID As Integer, ByVal catID As Integer) As Integer Implements DAO.Product.productDAO.updateQuickProduct
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "Update quickProducts set productID_" & catID & " = " & product.productIDProperty & ", description_" & catID & " = N'" & product.descriptionProperty.Replace("'", "''") & "', picture_" & catID & " = '" & Replace(product.pictureProperty, "'", "''") & "', color_" & catID & " = '" & Replace(product.colorProperty, "'", "''") & "', t_show_" & catID & " = " & product.t_showProperty & " where ID = " & ID & ""
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C27 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function
    ''' <summary>
    ''' Renames one product by ID. Only t_product changes; t_product_long, lastUpdate and any
    ''' quick-button descriptions keep their old text.
    ''' </summary>
    Public Function updateProductDescription(ByVal productDescription As String, ByVal productID As Integer) As Integer Implements DAO.Product.productDAO.updateProductDescription
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "Update products set t_product = N'" & productDescription.Replace("'", "''") & "' where t_productID = " & productID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C28 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function
    ''' <summary>
    ''' Returns the product's stored doNotDiscount value, with NULL read as 0. It returns 0 when the
    ''' ID does not exist or the read fails (C31). Visibility is not checked.
    ''' </summary>
    Public Function isProductDiscounted(ByVal productID As Integer) As Integer Implements DAO.Product.productDAO.isProductDiscounted
        Dim sqlQuery As String = "Select isnull(doNotDiscount, '0') as [doNotDiscount] from products where t_productID = " & productID & ""
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim totalCount As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                totalCount = objDataReader("doNotDiscount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C31 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return totalCount
    End Function
    ''' <summary>
    ''' Returns the promotion with the highest ID, regardless of its t_show.
    ''' </summary>
    Public Function getLastPromotion() As DTO.Product.promotionDTO Implements DAO.Product.productDAO.getLastPromotion
        Dim sqlQuery As String = "Select top 1 t_date, ID, t_show, t_every, isnull(t_category, '') as t_category from promotions order by ID desc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myItem As New promotionDTO
        ' Preset so a caller can treat t_every = 0 as "no promotion" when the table is empty; the
        ' other fields then keep the DTO's own defaults.
        myItem.t_everyProperty = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myItem.t_everyProperty = objDataReader("t_every")
                myItem.t_categoryProperty = objDataReader("t_category")
                myItem.t_showProperty = objDataReader("t_show")
                myItem.IDProperty = objDataReader("ID")
                myItem.t_dateProperty = objDataReader("t_date")
            End While
        Catch ex As Exception
            errorDAO.insertError("C32 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myItem
    End Function
    ''' <summary>
    ''' Adds a promotion row stamped with the current time. The t_user value is read from
    ''' frmMain.theStaffID at call time, so it must already hold the signed-in staff ID. It returns
    ''' 1 on success.
    ''' </summary>
    Public Function createPromotion(ByVal t_every As Integer, ByVal t_category As String, ByVal t_show As Integer) As Integer Implements DAO.Product.productDAO.createPromotion
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "Insert into promotions (t_user, t_every, t_category, t_date, t_show) values (" & frmMain.theStaffID & ", " & t_every & ", '" & Replace(t_category, "'", "''") & "', {fn now()}, " & t_show & ")"
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C33 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function
    ''' <summary>
    ''' Returns the date of the newest log entry for this customer and promotion at or after
    ''' startingDate. It returns 1900/1/1 when there is none, or when the query fails (C34).
    ''' startingDate is sent as text and converted by the server, so it must be in a format the
    ''' server accepts.
    ''' </summary>
    Public Function getLastPromotionForCustomer(ByVal customerID As Integer, ByVal promotionID As Integer, ByVal startingDate As String) As Date Implements DAO.Product.productDAO.getLastPromotionForCustomer
        Dim sqlQuery As String = "Select top 1 t_date from promotionLogs where t_date >= '" & Replace(startingDate, "'", "''") & "' and t_promotionID = " & promotionID & " and t_customerID = " & customerID & " order by ID desc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        ' Visual Basic converts the string literal to a Date. Callers compare against this value
        ' to detect "never applied".
        Dim myItem As Date = "1900/1/1"
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myItem = objDataReader("t_date")
            End While
        Catch ex As Exception
            errorDAO.insertError("C34 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myItem
    End Function
    ''' <summary>
    ''' Sums t_qana over the customer's order lines whose order date is strictly after startingDate
    ''' and whose product is in the category, hidden products included. Example: two qualifying
    ''' lines with t_qana 2 and 3 give 5, and no lines give 0 through isnull(sum(...), 0). The order
    ''' filter uses &gt;, while getLastPromotionForCustomer uses &gt;=, so an order stamped exactly
    ''' at startingDate is not counted here.
    ''' </summary>
    Public Function getCustomerItemsForPromo(ByVal customerID As Integer, ByVal startingDate As String, ByVal t_category As String) As Integer Implements DAO.Product.productDAO.getCustomerItemsForPromo
        Dim sqlQuery As String = "Select isnull(sum(t_qana),0) as totalCount from orderItems where t_orderID in (Select t_orderID from orders where t_date > '" & Replace(startingDate, "'", "''") & "' and t_customerID = " & customerID & ") and t_productID in (Select t_productID from products where t_category = '" & Replace(t_category, "'", "''") & "')"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myItem As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myItem = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C35 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myItem
    End Function
    ''' <summary>
    ''' Records that a promotion was applied for a customer, stamped with the current time and with
    ''' frmMain.theStaffID as the user. getLastPromotionForCustomer reads these rows back.
    ''' </summary>
    Public Function addPromotionLog(ByVal promotionLog As DTO.Product.promotionLogDTO) As Integer Implements DAO.Product.productDAO.addPromotionLog
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "Insert into promotionLogs (t_promotionID, t_user, t_customerID, t_item, t_date) values (" & promotionLog.t_promotionIDProperty & ", " & frmMain.theStaffID & ", " & promotionLog.t_customerIDProperty & ", '" & promotionLog.t_itemProperty.Replace("'", "''") & "', {fn now()})"
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C36 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function
    ''' <summary>
    ''' Returns 1 when the product has t_scale = 1, or 0 otherwise or for an unknown ID, as long as
    ''' IDs are unique. Visibility is not checked.
    ''' </summary>
    Public Function isProductScale(ByVal productID As Integer) As Integer Implements DAO.Product.productDAO.isProductScale
        Dim sqlQuery As String = "Select count(*) as totalCount from products where t_productID = " & productID & " and t_scale = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        ' No initial value is given, so the Integer default of 0 is also what a failed query
        ' returns.
        Dim totalCount As Integer
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                totalCount = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C37 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return totalCount
    End Function

    ''' <summary>
    ''' Reads every append item, shown or hidden, in ID order. NULL names come back as '' and NULL
    ''' colours as '0'. t_cost and t_show are read as stored.
    ''' </summary>
    Public Function getAllAppends() As System.Collections.Generic.List(Of DTO.Product.appendDTO) Implements DAO.Product.productDAO.getAllAppends
        Dim sqlQuery As String = "select ID, isnull(t_item, '') as t_item, t_cost, t_show, isnull(t_color, '0') as t_color from appendItems order by ID asc"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myDTOList As List(Of appendDTO) = New List(Of appendDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myDTO As New appendDTO
                myDTO.IDProperty = objDataReader("ID")
                myDTO.t_itemProperty = objDataReader("t_item")
                myDTO.t_costProperty = objDataReader("t_cost")
                myDTO.t_showProperty = objDataReader("t_show")
                myDTO.t_colorProperty = objDataReader("t_color")
                myDTOList.Add(myDTO)
            End While
        Catch ex As Exception
            errorDAO.insertError("C38 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myDTOList
    End Function

    ''' <summary>
    ''' Overwrites one append item by ID. Cost, visibility and colour are appended bare, so
    ''' t_colorProperty must render as a numeric literal for the statement to parse.
    ''' </summary>
    Public Function updateAppend(ByVal theID As Integer, ByVal theAppend As DTO.Product.appendDTO) As Integer Implements DAO.Product.productDAO.updateAppend
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "update appendItems set t_item = N'" & Replace(theAppend.t_itemProperty, "'", "''") & "', t_cost = " & theAppend.t_costProperty & ", t_show = " & theAppend.t_showProperty & ", t_color = " & theAppend.t_colorProperty & " where ID = " & theID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C39 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Returns eight 0/1 routing flags in a fixed order: index 0 is t_sentToPrinter, 1 is
    ''' t_sentToPrinterBar, 2 is t_sentToPrinterPizza, and 3 to 7 are t_sentToPrinter_a to _e.
    ''' Callers depend on these positions, so a new printer column must be added at the end.
    ''' </summary>
    Public Function getPrinterForProduct(ByVal productID As Integer, ByVal productName As String) As System.Collections.Generic.List(Of Integer) Implements DAO.Product.productDAO.getPrinterForProduct
        Dim sqlQuery As String = "Select isnull(t_sentToPrinter, 0) as t_sentToPrinter, isnull(t_sentToPrinterBar, 0) as t_sentToPrinterBar, isnull(t_sentToPrinterPizza, 0) as t_sentToPrinterPizza, isnull(t_sentToPrinter_a, 0) as t_sentToPrinter_a, isnull(t_sentToPrinter_b, 0) as t_sentToPrinter_b, isnull(t_sentToPrinter_c, 0) as t_sentToPrinter_c, isnull(t_sentToPrinter_d, 0) as t_sentToPrinter_d, isnull(t_sentToPrinter_e, 0) as t_sentToPrinter_e from products where t_productID = " & productID & ""
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myList As List(Of Integer) = New List(Of Integer)
        ' Pre-filled with zeros so an unknown product or a failed query still returns eight
        ' entries.
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        myList.Add(0)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                ' Only a stored value of exactly 1 sets a flag. Any other value, including NULL
                ' read as 0, leaves the flag at 0.
                If objDataReader("t_sentToPrinter") = 1 Then
                    myList(0) = 1
                End If
                If objDataReader("t_sentToPrinterBar") = 1 Then
                    myList(1) = 1
                End If
                If objDataReader("t_sentToPrinterPizza") = 1 Then
                    myList(2) = 1
                End If
                If objDataReader("t_sentToPrinter_a") = 1 Then
                    myList(3) = 1
                End If
                If objDataReader("t_sentToPrinter_b") = 1 Then
                    myList(4) = 1
                End If
                If objDataReader("t_sentToPrinter_c") = 1 Then
                    myList(5) = 1
                End If
                If objDataReader("t_sentToPrinter_d") = 1 Then
                    myList(6) = 1
                End If
                If objDataReader("t_sentToPrinter_e") = 1 Then
                    myList(7) = 1
                End If
            End While
            ' A nested Try swallows any error from this override without logging. A missing
            ' business name or a null productName therefore cannot stop the flags from being
            ' returned.
            Try
                ' Business-specific routing applies only when the configured business name
                ' contains one particular name. If the product name also contains SKIM or SOY, in
                ' any case, the item moves off the main printer (index 0) onto the bar printer
                ' (index 1). Example: "Soy Latte" with main 1 and bar 0 becomes main 0 and bar 1.
                ' This runs even when no product row was found.
                If Constants.invoiceDTO.t_businessNameProperty.ToUpper.Contains("MAPLE DINER") Then
                    If productName.ToUpper.Contains("SKIM") Or productName.ToUpper.Contains("SOY") Then
                        myList(0) = 0
                        myList(1) = 1
                    End If
                End If
            Catch ex1 As Exception
            End Try
        Catch ex As Exception
            errorDAO.insertError("C40 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myList
    End Function

    ''' <summary>
    ''' Copies every pizzaAdditional row of oldID to productID, keeping the item and cost. It adds
    ''' rows rather than replacing them, so calling it twice for the same pair doubles them. It
    ''' returns the number of rows copied, which is 0 when the source has none.
    ''' </summary>
    Public Function duplicatePizzaAdditional(ByVal productID As Integer, ByVal oldID As Integer) As Integer Implements DAO.Product.productDAO.duplicatePizzaAdditional
        Dim updateCommand As New SqlCommand
        ' The target ID is selected as a constant column, so each copied row gets productID while
        ' t_item and t_itemCost come from the source row.
        updateCommand.CommandText = "insert into pizzaAdditional ([productID],[t_item],[t_itemCost]) SELECT " & productID & " as productID,[t_item],[t_itemCost] FROM [pizzaAdditional] where productID = " & oldID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C41 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Same add-only copy as duplicatePizzaAdditional, for pizzaBase rows; failures are logged as
    ''' C42.
    ''' </summary>
    Public Function duplicatePizzaBase(ByVal productID As Integer, ByVal oldID As Integer) As Integer Implements DAO.Product.productDAO.duplicatePizzaBase
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "insert into pizzaBase ([productID],[t_item],[t_itemCost]) SELECT " & productID & " as productID,[t_item],[t_itemCost] FROM [pizzaBase] where productID = " & oldID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C42 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Same add-only copy, for pizzaCondiments rows; failures are logged as C43.
    ''' </summary>
    Public Function duplicatePizzaCondiments(ByVal productID As Integer, ByVal oldID As Integer) As Integer Implements DAO.Product.productDAO.duplicatePizzaCondiments
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "insert into pizzaCondiments ([productID],[t_item],[t_itemCost]) SELECT " & productID & " as productID,[t_item],[t_itemCost] FROM [pizzaCondiments] where productID = " & oldID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C43 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Same add-only copy, for pizzaSize rows; failures are logged as C44.
    ''' </summary>
    Public Function duplicatePizzaSize(ByVal productID As Integer, ByVal oldID As Integer) As Integer Implements DAO.Product.productDAO.duplicatePizzaSize
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "insert into pizzaSize ([productID],[t_item],[t_itemCost]) SELECT " & productID & " as productID,[t_item],[t_itemCost] FROM [pizzaSize] where productID = " & oldID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C44 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Same add-only copy, for pizzaToppings rows; failures are logged as C45.
    ''' </summary>
    Public Function duplicatePizzaToppings(ByVal productID As Integer, ByVal oldID As Integer) As Integer Implements DAO.Product.productDAO.duplicatePizzaToppings
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "insert into pizzaToppings ([productID],[t_item],[t_itemCost]) SELECT " & productID & " as productID,[t_item],[t_itemCost] FROM [pizzaToppings] where productID = " & oldID & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C45 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Recomputes t_IncTax_h for every product, hidden ones included, as t_IncTax_s times byValue.
    ''' The base is always t_IncTax_s, so repeated calls do not compound: byValue 1.1 on a standard
    ''' price of 10 gives 11 every time, and byValue 1 resets holiday prices to standard. It returns
    ''' the number of rows updated.
    ''' </summary>
    Public Function increaseHolidayPrices(ByVal byValue As Double) As Integer Implements DAO.Product.productDAO.increaseHolidayPrices
        Dim updateCommand As New SqlCommand
        ' There is no WHERE clause, so the statement covers the whole table.
        updateCommand.CommandText = "update products set t_IncTax_h = t_IncTax_s * " & byValue & ""
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C46 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Returns t_product_invoice for the product. It returns '' when that column is NULL, when the
    ''' ID is unknown, or when the read fails (C47).
    ''' </summary>
    Public Function getProductCustomerText(ByVal productID As Integer) As String Implements DAO.Product.productDAO.getProductCustomerText
        Dim sqlQuery As String = "Select isnull(t_product_invoice, '') as t_product_invoice from products where t_productID = " & productID
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim descrSold = ""
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                descrSold = objDataReader("t_product_invoice")
            End While
        Catch ex As Exception
            errorDAO.insertError("C47 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return descrSold
    End Function

    ''' <summary>
    ''' Sets t_product_invoice for one product as an N'' literal with its quotes doubled. It returns
    ''' 1 when the ID exists.
    ''' </summary>
    Public Function updateProductCustomerText(ByVal newDescription As String, ByVal theID As Integer) As Integer Implements DAO.Product.productDAO.updateProductCustomerText
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "update products set t_product_invoice = N'" & newDescription.Replace("'", "''") & "' where t_productID = " & theID
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C48 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function


    ''' <summary>
    ''' Returns matches on either barcode or name, for visible products only. Each result carries
    ''' just the ID, barcode and name.
    ''' </summary>
    Public Function searchByBarcode(ByVal theBarcode As String, ByVal searchHow As Integer) As System.Collections.Generic.List(Of DTO.Product.productBarcodeSearch) Implements DAO.Product.productDAO.searchByBarcode
        Dim sqlQuery As String = ""
        If searchHow = 0 Then
            ' searchHow 0 is a prefix match on the barcode, so "501" finds "5012345" but not
            ' "1501". Any % or _ in the text still acts as a wildcard.
            sqlQuery = "Select t_productID, t_barcode, t_product from products where t_show = 1 and t_barcode like '" & Replace(theBarcode, "'", "''") & "%'"
        Else
            ' Any searchHow other than 0 does a case-insensitive substring match on the product
            ' name, as getProduct's description mode does.
            sqlQuery = "Select t_productID, t_barcode, t_product from products where t_show = 1 and t_product like '%" & Replace(theBarcode, "'", "''") & "%' COLLATE SQL_Latin1_General_CP1_CI_AS"
        End If
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myList As List(Of productBarcodeSearch) = New List(Of productBarcodeSearch)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim newData As New productBarcodeSearch
                newData.IDProperty = objDataReader("t_productID")
                newData.t_barcodeProperty = objDataReader("t_barcode")
                newData.t_productProperty = objDataReader("t_product")
                myList.Add(newData)
            End While
        Catch ex As Exception
            errorDAO.insertError("C49 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myList
    End Function

    ''' <summary>
    ''' Returns t_initial_weight for the product, or 0 when it is NULL, the ID is unknown, or the
    ''' read fails (C50).
    ''' </summary>
    Public Function getInitialWeight(ByVal productID As Integer) As Double Implements DAO.Product.productDAO.getInitialWeight
        Dim sqlQuery As String = "Select isnull(t_initial_weight, 0) as t_initial_weight from products where t_productID = " & productID
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim descrSold = 0.0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                descrSold = objDataReader("t_initial_weight")
            End While
        Catch ex As Exception
            errorDAO.insertError("C50" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return descrSold
    End Function

    ''' <summary>
    ''' Sets t_initial_weight for one product. newWeight is appended in its default string form, and
    ''' the method returns 1 when the ID exists.
    ''' </summary>
    Public Function updateWeight(ByVal productID As Integer, ByVal newWeight As Double) As Integer Implements DAO.Product.productDAO.updateWeight
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = "update products set t_initial_weight = " & newWeight & " where t_productID = " & productID
        updateCommand.Connection = DBConnection
        Dim nresult As Integer
        Try
            DBConnection.Open()
            nresult = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C51 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nresult
    End Function

    ''' <summary>
    ''' Counts this product's order lines in orders dated today, with "today" taken from this
    ''' machine's clock. The year, month and day of t_date are compared separately with Now, so the
    ''' time of day does not matter. The count is held in a Double and converted to the Integer
    ''' return; 0 means it was not sold today.
    ''' </summary>
    Public Function wasItemSoldToday(ByVal productID As Integer) As Integer Implements DAO.Product.productDAO.wasItemSoldToday
        Dim sqlQuery As String = "Select count(*) as totalCount from orderItems where t_productID = " & productID & " and t_orderID in (select t_orderID from orders where year(t_date) = " & Year(Now()) & " and month(t_date) = " & Month(Now()) & " and day(t_date) = " & Now.Day & ")"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim theValue As Double = 0.0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                theValue = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("C52" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return theValue
    End Function

    ''' <summary>
    ''' Finds the visible slots in column set index that point at productID. It returns them
    ''' flattened into pairs of row ID and description. Example: rows 4 and 17 both linking product
    ''' 9 give "4", description 4, "17", description 17. Even positions hold row IDs as text and odd
    ''' positions hold descriptions.
    ''' </summary>
    Public Function returnQuickProductID(ByVal productID As Integer, ByVal index As Integer) As System.Collections.Generic.List(Of String) Implements DAO.Product.productDAO.returnQuickProductID
        Dim sqlQuery As String = "Select ID, description_" & index & " from quickProducts where productID_" & index & " = " & productID & " and t_show_" & index & " = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim descrSold As List(Of String) = New List(Of String)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                ' The two Adds must stay in this order, because the pairing depends on the ID
                ' coming before its description.
                descrSold.Add(objDataReader("ID"))
                descrSold.Add(objDataReader("description_" & index))
            End While
        Catch ex As Exception
            errorDAO.insertError("C52" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return descrSold
    End Function

    Public Function updateHomepageText(ByVal ID As Integer, ByVal t_index As Integer, ByVal t_product As String) As Integer Implements DAO.Product.productDAO.updateHomepageText
        Dim updateCommand As New SqlCommand
        ' Changes only the description of slot set t_index on row ID. The text is written as a
        ' plain literal, not N''.
        updateCommand.CommandText = "Update quickProducts set description_" & t_index & " = '" & t_product.Replace("'", "''") & "' where ID = " & ID
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C53 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Reads all five columns of slot set category on row ID into a new DTO. When the row is
    ''' missing, the DTO keeps product 0, empty text and hidden.
    ''' </summary>
    Public Function getHomegeTextFor(ByVal ID As Integer, ByVal category As Integer) As DTO.Product.quickProductsDTO Implements DAO.Product.productDAO.getHomegeTextFor
        Dim sqlQuery As String = "Select productID_" & category & ", description_" & category & ", picture_" & category & ", color_" & category & ", t_show_" & category & " from [quickProducts] where ID = " & ID & ""
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim newQuick As New quickProductsDTO
        newQuick.productIDProperty = 0
        newQuick.descriptionProperty = ""
        newQuick.pictureProperty = ""
        newQuick.colorProperty = ""
        newQuick.t_showProperty = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                newQuick.productIDProperty = objDataReader("productID_" & category)
                newQuick.descriptionProperty = objDataReader("description_" & category)
                newQuick.pictureProperty = objDataReader("picture_" & category)
                newQuick.colorProperty = objDataReader("color_" & category)
                newQuick.t_showProperty = objDataReader("t_show_" & category)
            End While
        Catch ex As Exception
            ' A failure partway through the row could leave some properties assigned, so all five
            ' are reset to the defaults before logging.
            newQuick.productIDProperty = 0
            newQuick.descriptionProperty = ""
            newQuick.pictureProperty = ""
            newQuick.colorProperty = ""
            newQuick.t_showProperty = 0
            errorDAO.insertError("C53 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return newQuick
    End Function

    ''' <summary>
    ''' Writes all five columns of one slot from a DTO. Together with getHomegeTextFor it exchanges
    ''' two slots: read both first, then write each DTO into the other row. Writing one before
    ''' reading the other would lose that slot's values.
    ''' </summary>
    Public Function swapHomepage(ByVal oneDTO As DTO.Product.quickProductsDTO, ByVal ID As Integer, ByVal category As Integer) As Integer Implements DAO.Product.productDAO.swapHomepage
        Dim sqlQuery As String = "update quickProducts set productID_" & category & " = " & oneDTO.productIDProperty & ", description_" & category & " = N'" & oneDTO.descriptionProperty.Replace("'", "''") & "', picture_" & category & " = '" & Replace(oneDTO.pictureProperty, "'", "''") & "', color_" & category & " = '" & Replace(oneDTO.colorProperty, "'", "''") & "', t_show_" & category & " = " & oneDTO.t_showProperty & " where ID = " & ID
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = sqlQuery
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C54 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Exchanges two whole category column sets in quickProducts, together with the matching two
    ''' rows of quickCategories. The column names depend on the numbers, so each quickProducts
    ''' UPDATE is assembled as a string on the server and run with EXEC. Column set 24 and
    ''' quickCategories row 24 serve as the temporary holder in a three-step swap.
    ''' </summary>
    Public Function swapCategories(ByVal table1 As Integer, ByVal table2 As Integer) As Integer Implements DAO.Product.productDAO.swapCategories
        Dim sqlQuery As String = "DECLARE @Query varchar(1000);"
        sqlQuery = sqlQuery & vbNewLine & " DECLARE @table_1 varchar(500);"
        sqlQuery = sqlQuery & vbNewLine & " DECLARE @table_2 varchar(500);"
        ' The integers are placed in varchar variables so they can be joined into column names.
        ' Example: table1 = 2 makes the first statement "update quickProducts set productID_24 =
        ' productID_2, ...".
        sqlQuery = sqlQuery & vbNewLine & " SET @table_1='" & table1 & "';"
        sqlQuery = sqlQuery & vbNewLine & " SET @table_2='" & table2 & "';"
        ' Order matters: first set table1 is copied into set 24, then table2 into table1, then set
        ' 24 into table2. Doing the table2 copy first would overwrite table1 before it was saved.
        ' With 2 and 5, every grid row ends up with slot 2 and slot 5 exchanged.
        sqlQuery = sqlQuery & vbNewLine & " SET @Query='update quickProducts set productID_24 = productID_'+@table_1+', description_24 = description_'+@table_1+', picture_24 = picture_'+@table_1+', color_24 = color_'+@table_1+', t_show_24 = t_show_'+@table_1+';'"
        sqlQuery = sqlQuery & vbNewLine & " EXEC (@Query)"
        sqlQuery = sqlQuery & vbNewLine & " SET @Query='update quickProducts set productID_'+@table_1+' = productID_'+@table_2+', description_'+@table_1+' = description_'+@table_2+', picture_'+@table_1+' = picture_'+@table_2+', color_'+@table_1+' = color_'+@table_2+', t_show_'+@table_1+' = t_show_'+@table_2+';'"
        sqlQuery = sqlQuery & vbNewLine & " EXEC (@Query)"
        sqlQuery = sqlQuery & vbNewLine & " SET @Query='update quickProducts set productID_'+@table_2+' = productID_24, description_'+@table_2+' = description_24, picture_'+@table_2+' = picture_24, color_'+@table_2+' = color_24, t_show_'+@table_2+' = t_show_24;'"
        sqlQuery = sqlQuery & vbNewLine & " EXEC (@Query)"
        ' Set 24 is blanked after use, so the swap holds only when neither number is 24.
        sqlQuery = sqlQuery & vbNewLine & " update quickProducts set productID_24 = 0, description_24 = '', picture_24 = '', color_24 = '', t_show_24 = 0;"
        ' The tab rows go through the same three steps using row 24. Row 24 is not reset
        ' afterwards, so it keeps table1's former name and visibility.
        sqlQuery = sqlQuery & vbNewLine & " update quickCategories set category = (Select top 1 category from quickCategories where ID = " & table1 & "), t_show = (Select top 1 t_show from quickCategories where ID = " & table1 & ") where ID = 24;"
        sqlQuery = sqlQuery & vbNewLine & " update quickCategories set category = (Select top 1 category from quickCategories where ID = " & table2 & "), t_show = (Select top 1 t_show from quickCategories where ID = " & table2 & ") where ID = " & table1 & ";"
        sqlQuery = sqlQuery & vbNewLine & " update quickCategories set category = (Select top 1 category from quickCategories where ID = 24), t_show = (Select top 1 t_show from quickCategories where ID = 24) where ID = " & table2 & ";"
        Dim updateCommand As New SqlCommand
        updateCommand.CommandText = sqlQuery
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C55 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Returns the supplier text of a visible product. It returns '' for a hidden or unknown
    ''' product, a NULL supplier, or a failure (C56).
    ''' </summary>
    Public Function getSupplierForProduct(ByVal productID As Integer) As String Implements DAO.Product.productDAO.getSupplierForProduct
        Dim sqlQuery As String = "SELECT isnull(t_supplier, '') as t_supplier FROM products where t_productID = " & productID & " and t_show = 1"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myElementString As String = String.Empty
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myElementString = objDataReader("t_supplier")
            End While
        Catch ex As Exception
            errorDAO.insertError("C56" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myElementString
    End Function

    ''' <summary>
    ''' Returns the distinct non-empty supplier names across visible products, in alphabetical
    ''' order. A supplier that appears only on hidden products is left out.
    ''' </summary>
    Public Function getAllSuppliers() As System.Collections.Generic.List(Of String) Implements DAO.Product.productDAO.getAllSuppliers
        Dim sqlQuery As String = "SELECT distinct(isnull(t_supplier, '')) as t_supplier FROM products where t_show = 1 and t_supplier <> '' and t_supplier is not null order by t_supplier ASC"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myStringList As List(Of String) = New List(Of String)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                myStringList.Add(objDataReader("t_supplier"))
            End While
        Catch ex As Exception
            errorDAO.insertError("C57" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myStringList
    End Function

    ''' <summary>
    ''' Counts every productOptions row across all products. A result above 0 means at least one
    ''' product has options saved by doAddWaiterPOSPopup.
    ''' </summary>
    Public Function isWaiterPOSEnabled() As Integer Implements DAO.Product.productDAO.isWaiterPOSEnabled
        Dim sqlQuery As String = "select count(*) as totalCount from productOptions"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim totalCount As Integer = 0
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                totalCount = objDataReader("totalCount")
            End While
        Catch ex As Exception
            errorDAO.insertError("Casdsa" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return totalCount
    End Function

    ''' <summary>
    ''' Replaces a product's size list and option list; passing empty lists simply clears them.
    ''' sizes and sizePrices are parallel lists, and so are optionTypes, optionTypeDescription,
    ''' itemExtra and itemExtraPrice. The loop lengths come from sizes and optionTypes. A shorter
    ''' companion list throws ArgumentOutOfRangeException while the SQL is being built, before the
    ''' Try, and that exception reaches the caller.
    ''' </summary>
    Public Function doAddWaiterPOSPopup(ByVal productID As Integer, ByVal sizes As System.Collections.Generic.List(Of String), ByVal sizePrices As System.Collections.Generic.List(Of Double), ByVal optionTypes As System.Collections.Generic.List(Of Integer), ByVal optionTypeDescription As System.Collections.Generic.List(Of String), ByVal itemExtra As System.Collections.Generic.List(Of String), ByVal itemExtraPrice As System.Collections.Generic.List(Of Double)) As Integer Implements DAO.Product.productDAO.doAddWaiterPOSPopup
        ' The deletes come first in the batch so the inserts that follow replace the old rows
        ' instead of adding to them.
        Dim genSQL As String = "delete from productSizes where productID = " & productID & "; delete from productOptions where productID = " & productID & "; "
        Dim sqlQuery As String = ""
        For i As Integer = 0 To sizes.Count - 1
            ' Each size becomes one insert of its name and bare price. Example: "Large" at 4.5
            ' inserts (productID,'Large',4.5).
            genSQL = genSQL & "Insert into productSizes (productID,t_size,t_price) values (" & productID & ",'" & sizes(i).Replace("'", "''") & "'," & sizePrices(i) & "); "
        Next
        For i As Integer = 0 To optionTypes.Count - 1
            ' itemExtra goes into t_item and itemExtraPrice into t_itemExtra; getWaiterPOSPopup
            ' reads them back from those columns. Example: type 1, description "Milk", extra "Oat"
            ' and price 0.5 insert (productID,1,'Milk','Oat',0.5).
            sqlQuery = sqlQuery & "Insert into productOptions (productID,t_type,t_typeDescription,t_item,t_itemExtra) values (" & productID & "," & optionTypes(i) & ",'" & optionTypeDescription(i).Replace("'", "''") & "','" & itemExtra(i).Replace("'", "''") & "'," & itemExtraPrice(i) & "); "
        Next
        Dim updateCommand As New SqlCommand
        ' Both halves run as one command, so the returned count totals the rows deleted and
        ' inserted.
        updateCommand.CommandText = genSQL & sqlQuery
        updateCommand.Connection = DBConnection
        Dim nstock As Integer
        Try
            DBConnection.Open()
            nstock = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException
            errorDAO.insertError("C60 " & ex.Message)
        Finally
            updateCommand.Connection.Close()
        End Try
        Return nstock
    End Function

    ''' <summary>
    ''' Reads a product's options back in the shape doAddWaiterPOSPopup stored them. There is no
    ''' ORDER BY, so the row order is whatever the server returns.
    ''' </summary>
    Public Function getWaiterPOSPopup(ByVal productID As Integer) As System.Collections.Generic.List(Of DTO.WaiterPOS.waiterPOSPopupDTO) Implements DAO.Product.productDAO.getWaiterPOSPopup
        Dim sqlQuery As String = "select t_type, t_typeDescription, t_item, t_itemExtra from productOptions where productID = " & productID
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myString As List(Of DTO.WaiterPOS.waiterPOSPopupDTO) = New List(Of DTO.WaiterPOS.waiterPOSPopupDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myElementString As New DTO.WaiterPOS.waiterPOSPopupDTO
                myElementString.t_typeProperty = objDataReader("t_type")
                myElementString.t_typeDescriptionProperty = objDataReader("t_typeDescription")
                myElementString.t_itemProperty = objDataReader("t_item")
                myElementString.t_itemExtraProperty = objDataReader("t_itemExtra")
                myString.Add(myElementString)
            End While
        Catch ex As Exception
            errorDAO.insertError("C58" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myString
    End Function

    ''' <summary>
    ''' Reuses the popup DTO for sizes. Type 0 and an empty description mark a size entry; t_item
    ''' holds the size name and t_itemExtra its price.
    ''' </summary>
    Public Function getWaiterPOSPopupSizes(ByVal productID As Integer) As System.Collections.Generic.List(Of DTO.WaiterPOS.waiterPOSPopupDTO) Implements DAO.Product.productDAO.getWaiterPOSPopupSizes
        Dim sqlQuery As String = "select t_size, t_price from productSizes where productID = " & productID
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myString As List(Of DTO.WaiterPOS.waiterPOSPopupDTO) = New List(Of DTO.WaiterPOS.waiterPOSPopupDTO)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                Dim myElementString As New DTO.WaiterPOS.waiterPOSPopupDTO
                myElementString.t_typeProperty = 0
                myElementString.t_typeDescriptionProperty = ""
                myElementString.t_itemProperty = objDataReader("t_size")
                myElementString.t_itemExtraProperty = objDataReader("t_price")
                myString.Add(myElementString)
            End While
        Catch ex As Exception
            errorDAO.insertError("C59" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myString
    End Function

    ''' <summary>
    ''' Lists the visible products that have any productOptions rows.
    ''' </summary>
    Public Function getWaiterPOSOtherProducts() As System.Collections.Generic.List(Of String) Implements DAO.Product.productDAO.getWaiterPOSOtherProducts
        Dim sqlQuery As String = "select t_productID, t_product from products where t_show = 1 and t_productID in (select distinct productID from productOptions)"
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        Dim myString As List(Of String) = New List(Of String)
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                ' Each entry is "ID: name", for example "12: Latte", so the ID is the text before
                ' the first ": ".
                Dim myElementString As String = objDataReader("t_productID") & ": " & objDataReader("t_product")
                myString.Add(myElementString)
            End While
        Catch ex As Exception
            errorDAO.insertError("C61" & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return myString
    End Function

    ''' <summary>
    ''' Returns the product's t_IncTax_s price when it exists and is visible. It returns -1 for a
    ''' hidden or unknown ID. A NULL price also gives -1, because converting DBNull to Double throws
    ''' and the catch logs C62.
    ''' </summary>
    Public Function getProductIDIfExist(ByVal productID As Integer) As Double Implements DAO.Product.productDAO.getProductIDIfExist
        Dim sqlQuery As String = "select t_IncTax_s from products where t_show = 1 and t_productID = " & productID
        Dim objCommand As SqlCommand = New SqlCommand(sqlQuery, DBConnection)
        Dim objDataReader As SqlDataReader
        ' -1 is the "not found" sentinel, distinct from a legitimate price of 0.
        Dim theExtra As Double = -1
        Try
            objCommand.Connection.Open()
            objDataReader = objCommand.ExecuteReader()
            While objDataReader.Read
                theExtra = objDataReader("t_IncTax_s")
            End While
        Catch ex As Exception
            errorDAO.insertError("C62 " & ex.Message)
        Finally
            objCommand.Connection.Close()
        End Try
        Return theExtra
    End Function
End Class
End Namespace
