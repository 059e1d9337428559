' Writes, reads and appends to rows of the kitchenDisplay table so orders can be shown on kitchen
' monitors. Each method builds one SqlCommand on the single SqlConnection made in the constructor,
' opens it, runs the command and closes it in a Finally block, so calls on one instance must not
' overlap. addLog stores an order together with the monitor number, getKitchenDisplay reads it
' back four rows at a time, and updateKitchenDisplay appends text to rows already stored for an
' order. Errors are logged through errorDAO with a prefix naming the operation.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.KitchenDisplay
Imports JALRATIX.DTO.Order
Imports System.Data.SqlClient

Namespace DAO.KitchenDisplay
    ''' <summary>
    ''' Kitchen Display DAO Implementation
    ''' </summary>
    ''' <remarks></remarks>
    Public Class kitchenDisplayDAOImpl : Implements kitchenDisplayDAO

        ''' <summary>
        ''' Shared by every method, and open only while one call runs.
        ''' </summary>
        Private DBConnection As SqlConnection
        ''' <summary>
        ''' Receives the error text from each Catch block.
        ''' </summary>
        Public errorDAO As New simplyTouchDAOImpl

        Public Sub New()
            ' The connection is only created here; each method opens and closes it itself.
            DBConnection = New SqlConnection(Common.Constants.dbConnectionString)
        End Sub

        ''' <summary>
        ''' On New order logging. This function will record the new order so the Kitchen can see it.
        ''' </summary>
        ''' <param name="kitchenItems">kitchenDisplayDTO Table Order Details</param>
        ''' <returns>Integer 1=Success 0 = error</returns>
        ''' <remarks></remarks>
        Public Function addLog(kitchenItems As kitchenDisplayDTO, kitchenID As Integer) As Integer Implements kitchenDisplayDAO.addLog

            Dim theSqlCommand As New SqlCommand
            ' Text values go into N'' literals with single quotes doubled, so a value such as
            ' Bob's stays inside its literal. dateNow is set by the server's {fn now()}, and
            ' t_monitor takes kitchenID. Later, getKitchenDisplay reads t_monitor into
            ' kitchenNumberProperty.
            theSqlCommand.CommandText = "insert into kitchenDisplay " & _
                "(dateSent, tableName, orderItems, orderID, staffName, dateNow, t_monitor) " & _
            "values (N'" & kitchenItems.dateSentProperty.Replace("'", "''") & "', " & _
                    "N'" & kitchenItems.tableNameProperty.Replace("'", "''") & "', " & _
                    "N'" & kitchenItems.orderItemsProperty.Replace("'", "''") & "', " & _
                     kitchenItems.orderIDProperty & ", " & _
                    "N'" & kitchenItems.staffNameProperty.Replace("'", "''") & "', {fn now()}, " & kitchenID & ")"

            theSqlCommand.Connection = DBConnection

            Try
                DBConnection.Open()
                ' A single-row insert returns 1. Finally still closes the connection after this
                ' Return.
                Return theSqlCommand.ExecuteNonQuery()
            Catch ex As SqlException
                ' After logging, the function ends without a Return, so the caller gets 0.
                ' Exceptions that are not SqlException are not caught here.
                errorDAO.insertError("KitchenDisplay: " & ex.Message)
            Finally
                theSqlCommand.Connection.Close()
            End Try

        End Function

        ''' <summary>
        ''' Get the Kitchen items.
        ''' </summary>
        ''' <returns>kitchenDisplayGetDTO returned</returns>
        ''' <remarks></remarks>
        Public Function getKitchenDisplay(theIndex As Integer, tableName As String) As List(Of kitchenDisplayGetDTO) Implements kitchenDisplayDAO.getKitchenDisplay

            ' Zero means no ID cutoff. The large value lets the ID < filter below pass every row,
            ' and only the query without a table name uses it.
            If theIndex = 0 Then
                theIndex = 999999999
            End If

            Dim theQuery As String = ""
            ' tableName must not be Nothing, because Trim runs before the Try.
            If tableName.Trim <> "" Then
                ' With a table name, theIndex is ignored. The query takes the newest 4 rows whose
                ' order is shown (t_show = 1), is dated today or yesterday, has notes ending in
                ' "TABLE: " plus the name, and still owes more than 0.06 after non-Account
                ' payments. For example, a total of 50 with a discount of 5 and 44.95 paid leaves
                ' 0.05, so that order is left out.
                theQuery = "Select top 4 ID, isnull(t_monitor, '') as t_monitor, isnull(dateSent, '') as dateSent, isnull(tableName, '') as tableName, isnull(orderItems, '') as orderItems, isnull(staffName, '') as staffName, dateNow, orderID from kitchenDisplay where t_dateDeleted is null and orderID in (Select A.t_orderID from (Select t_orderID, (t_orderTotal-t_discount) as t_orderTotal, numberOfPeople from orders where t_show = 1 and ((year(t_date) = " & Now.AddDays(0).Year & " and month(t_date) = " & Now.AddDays(0).Month & " and day(t_date) = " & Now.AddDays(0).Day & ") or (year(t_date) = " & Now.AddDays(-1).Year & " and month(t_date) = " & Now.AddDays(-1).Month & " and day(t_date) = " & Now.AddDays(-1).Day & ")) and CAST(t_orderNotes as varchar(250)) like '%TABLE: ' + @tableName) A where (A.t_orderTotal - (Select isnull(sum(t_paid), 0) as totalPaid from payments where t_paymentMethod <> 'Account' and t_orderID = A.t_orderID)) > 0.06) order by ID desc"
            Else
                ' Without a table name, the query returns up to 4 of today's rows with IDs below
                ' theIndex, newest first. Passing the lowest ID from one result fetches the next
                ' older 4.
                theQuery = "Select top 4 ID, isnull(t_monitor, '') as t_monitor, isnull(dateSent, '') as dateSent, isnull(tableName, '') as tableName, isnull(orderItems, '') as orderItems, isnull(staffName, '') as staffName, dateNow, orderID from kitchenDisplay where t_dateDeleted is null and ID < " & theIndex & " and year(dateNow) = " & Year(Now) & " and month(dateNow) = " & Month(Now()) & " and day(dateNow) = " & Now.Day & " order by ID desc"
            End If

            Dim selectCommand As New SqlCommand(theQuery, DBConnection)
            ' The parameter is added in both cases, but only the table query refers to it.
            selectCommand.Parameters.AddWithValue("@tableName", tableName)
            getKitchenDisplay = New List(Of kitchenDisplayGetDTO)

            ' dateNow and orderID are not wrapped in isnull. Any error is logged, and the rows
            ' read so far are returned.
            Try
                selectCommand.Connection.Open()
                Dim reader As SqlDataReader = selectCommand.ExecuteReader()

                While (reader.Read())
                    Dim kitchenItem As New kitchenDisplayGetDTO
                    kitchenItem.IDProperty = reader.Item("ID")
                    kitchenItem.dateSentProperty = reader.Item("dateSent")
                    kitchenItem.tableNameProperty = reader.Item("tableName")
                    kitchenItem.orderItemsProperty = reader.Item("orderItems")
                    kitchenItem.staffNameProperty = reader.Item("staffName")
                    kitchenItem.dateNowProperty = reader.Item("dateNow")
                    kitchenItem.orderIDProperty = reader.Item("orderID")
                    kitchenItem.orderIDProperty = reader.Item("orderID")
                    kitchenItem.kitchenNumberProperty = reader.Item("t_monitor")

                    getKitchenDisplay.Add(kitchenItem)
                End While
            Catch ex As Exception
                errorDAO.insertError("KitchenDisplay Get: " & ex.Message)
            Finally
                selectCommand.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Update Kitchen Display. Append text to the items of an existing Order.
        ''' </summary>
        ''' <param name="orderID">Existing Order ID</param>
        ''' <param name="newText">Text to be placed on the Kitchen Display</param>
        ''' <returns>Integer 1=Success 0=error</returns>
        ''' <remarks></remarks>
        Public Function updateKitchenDisplay(orderID As Integer, newText As String) As Integer Implements kitchenDisplayDAO.updateKitchenDisplay

            Dim theSqlCommand As New SqlCommand
            ' Appends to every row with this orderID. Existing items are cast to nvarchar(max)
            ' first, so they are kept whole. A null newText appends nothing.
            theSqlCommand.CommandText = "update kitchenDisplay " & _
                "set orderItems = CAST(orderItems as nvarchar(max)) + @newText where orderID = " & orderID
            theSqlCommand.Parameters.Add("@newText", SqlDbType.NVarChar).Value = If(newText, "")

            theSqlCommand.Connection = DBConnection

            Try
                DBConnection.Open()
                ' Returns the number of rows updated. This is 0 when no row has the orderID, and
                ' it can be more than 1.
                Return theSqlCommand.ExecuteNonQuery()
            Catch ex As SqlException
                ' Returns 0 after logging, as addLog does.
                errorDAO.insertError("KitchenDisplay Update: " & ex.Message)
            Finally
                theSqlCommand.Connection.Close()
            End Try

        End Function

    End Class
End Namespace
