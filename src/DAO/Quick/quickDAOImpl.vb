' Data access for a quick-pick grid in SQL Server: categories and products are read from the
' products table, and placements are written into quickProducts, where each slot number n has its
' own column set (productID_n, description_n, picture_n, color_n, t_show_n). Every method uses the
' one shared connection, opening it before its command and closing it in Finally. Errors are
' logged through insertError with a coded prefix and not rethrown. Callers therefore get an empty
' or partial list, a zero count, or a fixed 1 instead of an exception.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Product
Imports System.Data.SqlClient

Namespace DAO.Quick
    Public Class quickDAOImpl
        Implements quickDAO
        Public errorDAO As New simplyTouchDAOImpl
        ''' <summary>
        ''' Shared by all methods. Opening a connection that is already open throws, so calls on one
        ''' instance must run one at a time.
        ''' </summary>
        Dim DBConnection As New SqlConnection(JALRATIX.Common.Constants.dbConnectionString)

        Public Function getAllCategories() As System.Collections.Generic.List(Of String) Implements quickDAO.getAllCategories
            ' The t_category <> '' test also drops NULL categories, because a comparison with NULL
            ' is not true. That keeps CStr below from meeting DBNull.
            Dim sql As String = "Select distinct t_category from products where t_show = 1 and t_category <> '' group by t_category order by t_category asc"
            Dim cmd As New SqlCommand(sql, DBConnection)
            Dim reader As SqlDataReader
            Dim temp As New List(Of String)
            Try
                cmd.Connection.Open()
                reader = cmd.ExecuteReader
                While reader.Read
                    temp.Add(CStr(reader("t_category")))
                End While
            Catch ex As Exception
                Dim errorDAO As New simplyTouchDAOImpl
                ' Rows read before a failure stay in temp, so the caller can get a partial list
                ' with no sign of the error.
                errorDAO.insertError("XXX1 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return temp
        End Function

        Public Function updateCategory(ByVal category As String, ByVal ID As Integer) As Integer Implements quickDAO.updateCategory
            Dim cmd As New SqlCommand
            ' Setting t_show to 1 makes the renamed category visible as well. If no row has this
            ' ID, the method returns 0.
            cmd.CommandText = "update quickCategories set t_show = 1, category = @category where ID = " & ID & ""
            ' A Nothing category is stored as an empty string rather than NULL.
            cmd.Parameters.AddWithValue("@category", If(category, String.Empty))
            cmd.Connection = DBConnection
            Dim affected_rows As Integer
            Try
                DBConnection.Open()
                affected_rows = cmd.ExecuteNonQuery()

            Catch ex As SqlException
                ' Only SqlException is caught here, so other exceptions propagate after Finally
                ' closes the connection. After a caught error, affected_rows stays 0.
                errorDAO.insertError("XXX2 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return affected_rows
        End Function

        Public Function getAllProductForCategory(ByVal category As String) As System.Collections.Generic.List(Of JALRATIX.DTO.Product.productDTO) Implements quickDAO.getAllProductForCategory
            Dim sql As String = "Select t_productID, t_product from products where t_category = @category and t_show = 1 order by t_productID ASC"
            Dim cmd As New SqlCommand(sql, DBConnection)
            cmd.Parameters.AddWithValue("@category", If(category, String.Empty))
            Dim reader As SqlDataReader
            Dim temp As New List(Of JALRATIX.DTO.Product.productDTO)
            Try
                cmd.Connection.Open()
                reader = cmd.ExecuteReader
                While reader.Read
                    Dim tempData = New productDTO
                    tempData.t_productProperty = CStr(reader("t_product"))
                    ' t_productID must be non-null and integer-convertible. Otherwise CInt throws,
                    ' and the loop ends with the products read so far.
                    tempData.t_productIDProperty = CInt(reader("t_productID"))
                    temp.Add(tempData)
                End While
            Catch ex As Exception
                Dim errorDAO As New simplyTouchDAOImpl
                errorDAO.insertError("XXX3 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return temp
        End Function

        Public Function updateProduct(ByVal ID As Integer, ByVal Column As Integer, ByVal productID As Integer, ByVal Product As String) As Integer Implements quickDAO.updateProduct
            Dim cmd As New SqlCommand
            ' Column picks the slot's column set. For example, Column 3 writes productID_3,
            ' description_3, color_3 and t_show_3, and resets the colour to gray. picture_3 is
            ' left unchanged.
            cmd.CommandText = "update quickProducts set productID_" & Column & " = " & productID & ", description_" & _
                Column & " = @product, color_" & Column & " = 'gray', t_show_" & Column & " = 1 where ID = " & ID & ""
            cmd.Parameters.AddWithValue("@product", If(Product, String.Empty))
            cmd.Connection = DBConnection
            Dim affected_rows As Integer
            Try
                DBConnection.Open()
                affected_rows = cmd.ExecuteNonQuery()

            Catch ex As SqlException
                errorDAO.insertError("XXX4 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return affected_rows
        End Function

        Public Function doesLocationExist(ByVal product As String) As Integer Implements quickDAO.doesLocationExist
            Dim doesExist As Integer = 0
            Dim count As Integer = 0
            ' count runs from 0 to 23 and the SQL uses count + 1, so slots 1 to 24 are checked in
            ' order.
            While count < 24
                Dim sql As String = "select productID_" & count + 1 & " from quickProducts where productID_" & _
                    count + 1 & " = (select top 1 t_productID from products where t_product = '" & product.Replace("'", "''") & "' order by t_productID asc) and t_show_" & count + 1 & " = 1"
                Dim cmd As New SqlCommand(sql, DBConnection)
                Dim reader As SqlDataReader
                Try
                    cmd.Connection.Open()
                    reader = cmd.ExecuteReader
                    While reader.Read
                        ' One row is enough to show the product is placed, so reading stops at the
                        ' first row.
                        doesExist = 1
                        Exit While
                    End While
                Catch ex As Exception
                    ' A failed slot is logged, and the search moves on to the next slot.
                    errorDAO.insertError("XXX6 " & ex.Message)
                Finally
                    cmd.Connection.Close()
                End Try

                ' The search stops at the first visible slot holding the product, so the result is
                ' 1 if found and 0 otherwise.
                If doesExist <> 1 Then
                    count += 1
                Else : Exit While
                End If
            End While
            Return doesExist
        End Function


        Public Function deleteLocation(ByVal product As String, ByVal category As String) As Integer Implements quickDAO.deleteLocation
            Dim count As Integer = 0
            While count < 24
                Dim cmd As New SqlCommand
                ' Each pass clears the text, picture, colour and visibility of slot count + 1
                ' wherever it holds the product, matched by name and category. productID_n itself
                ' is kept.
                cmd.CommandText = "update quickProducts set description_" & count + 1 & " = '', picture_" & count + 1 & " = '', color_" & count + 1 & " = '', t_show_" & count + 1 & " = 0 where productID_" & count + 1 & " = (select top 1 t_productID from products where t_product = '" & product.Replace("'", "''") & "' and t_category = '" & category.Replace("'", "''") & "' order by t_productID asc)"
                cmd.Connection = DBConnection
                Dim affected_rows As Integer
                Try
                    DBConnection.Open()
                    affected_rows = cmd.ExecuteNonQuery()
                Catch ex As SqlException
                    errorDAO.insertError("XXX7 " & ex.Message)
                Finally
                    cmd.Connection.Close()
                End Try
                count += 1
            End While
            ' Returns 1 however many rows changed, including when some slots failed.
            Return 1
        End Function

        Public Function getListByCategoryID(ByVal catID As Integer) As System.Collections.Generic.List(Of JALRATIX.DTO.Product.quickProductsDTO) Implements quickDAO.getListByCategoryID
            ' catID names the slot column set; for example, catID 2 reads productID_2,
            ' description_2 and so on. The isnull defaults turn NULL text into '' and NULL colour
            ' into gray. productID is not defaulted, so a NULL there makes CInt throw and ends the
            ' read.
            Dim sql As String = "SELECT productID_" & catID & " as productID,isnull(description_" & catID & ", '') as description,isnull(picture_" & catID & ", '') as picture, isnull(color_" & catID & ", 'gray') as color, isnull(t_show_" & catID & ", 0) as t_show FROM quickProducts where t_show_" & catID & " = 1 order by description_" & catID & " ASC"
            Dim cmd As New SqlCommand(sql, DBConnection)
            Dim reader As SqlDataReader
            Dim temp As New List(Of JALRATIX.DTO.Product.quickProductsDTO)
            Try
                cmd.Connection.Open()
                reader = cmd.ExecuteReader
                While reader.Read

                    Dim tempProduct = New quickProductsDTO
                    tempProduct.productIDProperty = CInt(reader.Item("productID"))
                    tempProduct.descriptionProperty = CStr(reader.Item("description"))
                    tempProduct.pictureProperty = CStr(reader.Item("picture"))
                    tempProduct.colorProperty = CStr(reader.Item("color"))
                    ' Only rows with t_show_n = 1 are selected, so this value is 1 for every
                    ' returned item.
                    tempProduct.t_showProperty = CInt(reader.Item("t_show"))
                    temp.Add(tempProduct)

                End While
            Catch ex As Exception
                Dim errorDAO As New simplyTouchDAOImpl
                errorDAO.insertError("XXX8 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return temp
        End Function

        Public Function DeleteAllItemsOnCategory(ByVal catID As Integer) As Integer Implements quickDAO.DeleteAllItemsOnCategory
            Dim cmd As New SqlCommand
            ' There is no WHERE clause, so slot catID is emptied in every row of quickProducts.
            ' The productID column is given '0', which SQL Server converts to the column's type.
            cmd.CommandText = "update quickProducts set productID_" & catID & " = '0', description_" & catID & " = '', picture_" & catID & " = '', color_" & catID & " = 'gray', t_show_" & catID & " = 0"
            cmd.Connection = DBConnection
            Dim affected_rows As Integer
            Try
                DBConnection.Open()
                affected_rows = cmd.ExecuteNonQuery()
            Catch ex As SqlException
                errorDAO.insertError("XXX9 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try

            ' Returns 1 even when the update failed or changed no rows.
            Return 1
        End Function

        ''' <summary>
        ''' Writes one item of the shape returned by getListByCategoryID back into slot cateID of
        ''' row ID, and marks it visible. picture_n is not written.
        ''' </summary>
        Public Function reAddProductsByCategory(ByVal product As quickProductsDTO, ByVal cateID As Integer, ByVal ID As Integer) As Integer Implements quickDAO.reAddProductsByCategory
            Dim affected_rows As Integer
            Dim cmd As New SqlCommand
            cmd.CommandText = "update quickProducts set productID_" & cateID & " = " & product.productIDProperty & ", description_" & cateID & " = @description, color_" & cateID & " = @color, t_show_" & cateID & " = 1 where ID = " & ID & ""
            ' Nothing in the description or colour becomes an empty string. An empty colour is
            ' stored as '', not replaced by gray.
            cmd.Parameters.AddWithValue("@description", If(product.descriptionProperty, String.Empty))
            cmd.Parameters.AddWithValue("@color", If(product.colorProperty, String.Empty))
            cmd.Connection = DBConnection
            Try
                DBConnection.Open()
                affected_rows = cmd.ExecuteNonQuery()

            Catch ex As SqlException
                ' Uses the same XXX4 prefix as updateProduct, so log entries from the two methods
                ' cannot be told apart by code.
                errorDAO.insertError("XXX4 " & ex.Message)
            Finally
                cmd.Connection.Close()
            End Try
            Return affected_rows
        End Function

    End Class
End Namespace
