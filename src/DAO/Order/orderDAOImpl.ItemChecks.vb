' Reads and checks order items in SQL Server through the shared DBConnection, which each method
' opens, runs one command on and closes in its Finally block. The connection must therefore be
' closed when a method is called. Any failure is logged through errorDAO.insertError with a code
' prefix (A82 to A85) and is not rethrown. The caller then gets whatever was gathered before the
' failure, such as a partly filled list, an empty string or 0.
Imports System.Data.SqlClient
Imports System.Management.Instrumentation
Imports Microsoft.Office.Interop
Imports JALRATIX.DAO.Cash
Imports JALRATIX.DAO.Customer
Imports JALRATIX.DAO.Printer
Imports JALRATIX.DTO

Namespace DAO.Order
Partial Public Class orderDAOImpl
    Implements orderDAO

    ''' <summary>
    ''' Returns one row per item of the table's open orders from today or yesterday. Each row
    ''' carries the product's printer flags, the order's people count, tip and net total, and a
    ''' partial-payment marker.
    ''' </summary>
    Public Function getOrderItemsByTableFast(ByVal tableName As String) As List(Of DTO.Order.orderItemsFastDTO) Implements orderDAO.getOrderItemsByTableFast
        Dim query As String = ""
        query &= "Select isnull(Y.numberOfPeople, 0) as numberOfPeople, isnull(BB.t_tip, 0) as theTips, isnull(AA.t_orderItemID, 0) as partialPay, Y.t_orderTotal, C.*, X.* from "
        ' Dates are matched by literal year, month and day for now and now minus one day, so at
        ' 00:30 yesterday's orders still show. The notes, cut to 250 characters, must end with
        ' "TABLE: " plus the name. An order stays only while its net total (total minus discount),
        ' less its non-Account payments, exceeds 0.06. For example, with a total of 20.00 and
        ' 19.95 paid, 0.05 remains and the order is dropped. With 19.90 paid it stays.
        query &= vbCrLf & " (Select A.t_orderID, A.t_orderTotal, A.numberOfPeople from (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal, numberOfPeople from orders where t_show = 1 and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & ")) and CAST(t_orderNotes as varchar(250)) like '%TABLE: ' + @tableName) A where (A.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.06) Y"
        query &= vbCrLf & " left join "
        ' t_tax is a percentage: with t_tax 10 and t_amta 9.00, totalGST is 0.90 and t_amtaIncGst
        ' is 9.90.
        query &= vbCrLf & " (Select ID as t_orderItemID, t_orderID, ((t_tax * t_amta)/100) as totalGST, [t_productID], [t_dsca], [t_qana], t_amta+((t_tax * t_amta)/100) as t_amtaIncGst, t_amta, t_tax from [orderItems]) C"
        query &= vbCrLf & " on Y.t_orderID = C.t_orderID"
        query &= vbCrLf & " left join"
        query &= vbCrLf & " (SELECT [t_productID], isnull([t_sentToPrinter], '') as t_sentToPrinter,isnull(t_sentToPrinterBar, '') as t_sentToPrinterBar,isnull(t_sentToPrinterPizza, '') as t_sentToPrinterPizza,isnull(t_sentToPrinter_a, '') as t_sentToPrinter_a,isnull(t_sentToPrinter_b, '') as t_sentToPrinter_b,isnull(t_sentToPrinter_c, '') as t_sentToPrinter_c,isnull(t_sentToPrinter_d, '') as t_sentToPrinter_d,isnull(t_sentToPrinter_e, '') as t_sentToPrinter_e FROM [dbo].[products]) X"
        query &= vbCrLf & " on C.t_productID = X.t_productID"
        query &= vbCrLf & " left join"
        ' partialPay becomes the item's own ID when the item has a partialPay row, otherwise 0.
        query &= vbCrLf & " (Select t_orderItemID from partialPay) AA"
        query &= vbCrLf & " on C.t_orderItemID = AA.t_orderItemID"
        query &= vbCrLf & " left join"
        ' An order with more than one tips row has each of its items repeated once per tip.
        query &= vbCrLf & " (Select t_orderID, t_tip from tips) BB"
        query &= vbCrLf & " on Y.t_orderID = BB.t_orderID"
        ' Drops orders that have no items, which the left join would otherwise keep as empty rows.
        query &= vbCrLf & " where C.t_orderID is not null"
        query &= vbCrLf & " order by C.t_orderID ASC"
        Dim Cmd As New SqlCommand(query, DBConnection)
        Cmd.Parameters.AddWithValue("@tableName", If(tableName, String.Empty))
        Dim mylist As New List(Of DTO.Order.orderItemsFastDTO)
        Try
            Cmd.Connection.Open()
            Dim temp As SqlDataReader = Cmd.ExecuteReader()
            While temp.Read()
                Dim container As New DTO.Order.orderItemsFastDTO()

                Try
                    container.t_amtaProperty = temp("t_amta")
                Catch ex As Exception
                    container.t_amtaProperty = temp("t_amta")
                End Try

                container.t_dscaProperty = temp("t_dsca")
                container.t_orderIDProperty = temp("t_orderID")
                container.t_productIDProperty = temp("t_productID")
                container.t_qanaProperty = temp("t_qana")
                container.t_taxProperty = temp("totalGST")
                container.t_coprProperty = temp("t_amtaIncGst")
                ' Rounds down to a 0.05 step before formatting as currency in the current culture.
                ' For example, 9.97 gives 997 \ 5 = 199, and 199 / 20 = 9.95. Likewise 9.93 gives
                ' 198, so 9.90.
                container.t_amtaIncGst_Property = String.Format("{0:C}", (temp("t_amtaIncGst") * 100 \ 5) / 20)
                container.t_sendToPrinterProperty = temp("t_sentToPrinter")
                container.T_sentToPrinterBarProperty = temp("t_sentToPrinterBar")
                container.T_sentToPrinterPizzaProperty = temp("t_sentToPrinterPizza")
                container.t_printerAProperty = temp("t_sentToPrinter_a")
                container.t_printerBProperty = temp("t_sentToPrinter_b")
                container.t_printerCProperty = temp("t_sentToPrinter_c")
                container.t_printerDProperty = temp("t_sentToPrinter_d")
                container.t_printerEProperty = temp("t_sentToPrinter_e")
                ' P1_Property receives the order item's ID.
                container.P1_Property = temp("t_orderItemID")
                container.numberOfPeople_Property = temp("numberOfPeople")
                container.theTips_Property = temp("theTips")
                container.partialPay_Property = temp("partialPay")
                container.t_orderTotal_Property = temp("t_orderTotal")
                mylist.Add(container)
            End While
        Catch ex As Exception
            errorDAO.insertError("A82 " & ex.Message)
        Finally
            Cmd.Connection.Close()
        End Try
        Return mylist
    End Function
    ''' <summary>
    ''' Deletes every item row of the order whose description equals itemName, including duplicates.
    ''' The returned value is 0 in every case, so it says nothing about how many rows were removed.
    ''' </summary>
    Function deleteMiscItemsFromOrder(ByVal orderID As Integer, ByVal itemName As String) As Integer Implements orderDAO.deleteMiscItemsFromOrder
        Dim sql As String = "delete from orderItems where t_orderID = " & orderID & " and t_dsca = @itemName"
        Dim Command As New SqlCommand(sql, DBConnection)
        Command.Parameters.AddWithValue("@itemName", If(itemName, String.Empty))
        Dim generated_Id As Integer = 0
        Try
            Command.Connection.Open()
            Dim rdr As SqlDataReader = Command.ExecuteReader()
        Catch ex As Exception
            errorDAO.insertError("A83 " & ex.Message)
        Finally
            Command.Connection.Close()
        End Try
        Return generated_Id
    End Function
    ''' <summary>
    ''' Returns the order's t_driver value. It returns 0 when the column is null, when no order has
    ''' that ID, or when the query fails, because the Integer keeps its default.
    ''' </summary>
    Function checkIfOrderTAorDelivery(ByVal orderID As Integer) As Integer Implements orderDAO.checkIfOrderTAorDelivery
        Dim sql As String = "Select top 1 isnull(t_driver,0) as t_driver from orders where t_orderID = " & orderID & " order by t_orderID desc"
        Dim Command As New SqlCommand(sql, DBConnection)
        Dim generated_Id As Integer
        Try
            Command.Connection.Open()
            Dim rdr As SqlDataReader = Command.ExecuteReader()
            While rdr.Read()
                generated_Id = rdr("t_driver")
            End While
        Catch ex As Exception
            errorDAO.insertError("A84 " & ex.Message)
        Finally
            Command.Connection.Close()
        End Try
        Return generated_Id
    End Function


    ''' <summary>
    ''' Finds today's shown orders that have no item rows. If any exist, their IDs are shown in a
    ''' message box and the same text is returned.
    ''' </summary>
    Function anyOrderWithoutItems() As String Implements orderDAO.anyOrderWithoutItems
        Dim sql As String
        sql = "select t_orderID from orders where t_show = 1 and year(t_date) = " & Now.Year & " and month(t_date) = " & Now.Month & " and day(t_date) = " & Now.Day & " and t_orderID not in (SELECT t_orderID FROM orderItems)"
        Dim Command As New SqlCommand(sql, DBConnection)
        Dim theString As String = String.Empty
        Dim orderList As New List(Of Integer)
        Try
            Command.Connection.Open()
            Dim rdr As SqlDataReader = Command.ExecuteReader()
            While rdr.Read()
                orderList.Add(rdr("t_orderID"))
            End While
        Catch ex As Exception
            errorDAO.insertError("A85 " & ex.Message)
        Finally
            Command.Connection.Close()
        End Try
        ' An empty return means no such orders were found or the query failed.
        If orderList.Count > 0 Then
            theString = "Error in your database. Please delete the following Orders: " & vbCrLf
            For x = 0 To orderList.Count - 1
                theString &= orderList(x) & vbCrLf
            Next
            MsgBox(theString)
        End If
        Return theString
    End Function

End Class
End Namespace
