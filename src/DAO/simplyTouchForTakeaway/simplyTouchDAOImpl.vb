Imports System.Data.SqlClient
Imports JALRATIX.DTO.SimplyTouchForTakeaway
Imports JALRATIX.UTIL

Namespace DAO.simplyTouchForTakeaway
''' <summary>
''' Implements simplyTouchDAO with direct ADO.NET calls to SQL Server and with reads and writes
''' under the application's key in HKEY_LOCAL_MACHINE. Each database method has the same shape:
''' build a SqlCommand on one of the two shared connection fields, open the connection, read or
''' execute, then close it in Finally, so no connection stays open between calls. Many till and
''' report queries filter by the cash drawer name held in Common.Constants.optionsDTO, and
''' setAllSettings fills that name from the registry through getPrinterNames.
''' </summary>
Public Class simplyTouchDAOImpl
    Implements simplyTouchDAO
    ''' <summary>
    ''' Used by most reads and some writes. One instance serves the whole object, and opening a
    ''' SqlConnection that is already open throws InvalidOperationException. A method must therefore
    ''' not open it while another call on this object still holds it open.
    ''' </summary>
    Dim DBConnection As New SqlClient.SqlConnection(Common.Constants.dbConnectionString)
    ''' <summary>
    ''' A second connection with the same connection string. insertError, the till expense and
    ''' history inserts, and most settings and floor map writes use it, so those writes do not
    ''' depend on whether DBConnection is open or closed.
    ''' </summary>
    Dim DBConnectionError As New SqlClient.SqlConnection(Common.Constants.dbConnectionString)


    ''' <summary>
    ''' Returns the newest till row by ID for this drawer, or for rows stored with an empty till.
    ''' TOP 1 means the loop runs at most once. With no matching row the caller gets a new tillDTO
    ''' holding that type's defaults, and a NULL t_paymentID comes back as '0' through isnull.
    ''' </summary>
    Public Function getLastTill() As DTO.SimplyTouchTill.tillDTO Implements simplyTouchDAO.getLastTill
        Dim command As New SqlCommand("SELECT top 1 t_date, t_orderID, isnull([t_paymentID], '0') as [t_paymentID] FROM [till] where (t_till = '' or t_till = @cashDrawer) order by ID desc", DBConnection)
        ' If() turns a Nothing drawer name into an empty string, so the parameter never goes as
        ' null. An empty value then matches only rows whose t_till is empty, which the first half
        ' of the OR already covers.
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        Dim reader As SqlDataReader
        Dim theTill As New DTO.SimplyTouchTill.tillDTO

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                theTill.t_dateProperty = reader("t_date")
                theTill.t_orderIDProperty = reader("t_orderID")
                theTill.t_paymentIDProperty = reader("t_paymentID")
            End While
        Catch ex As Exception
            ' This rethrows, so a failed read reaches the caller. Throw without an argument keeps
            ' the original stack trace, and Finally still closes the connection.
            Throw
        Finally
            command.Connection.Close()
        End Try

        Return theTill
    End Function

    ''' <summary>
    ''' Appends a till row for the given order and payment. The row is stamped with the server's
    ''' current time through the ODBC {fn now()} escape and tagged with this machine's drawer name.
    ''' Returns the number of rows affected, which is 1 on success.
    ''' </summary>
    Public Function insertTill(orderID As Integer, t_paymentID As Integer) As Integer Implements simplyTouchDAO.insertTill
        ' False converts to 0 for the Integer result, and that 0 is what the caller sees if the
        ' insert raises a SqlException.
        insertTill = False
        Dim command As New SqlCommand
        ' The two Integer arguments are written into the text as numbers; only the drawer name
        ' goes as a parameter.
        command.CommandText = "insert into [till] (t_orderID, [t_date], [t_paymentID], t_till) values (" & orderID & ", {fn now()}, " & t_paymentID & ", @cashDrawer)"
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            insertTill = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the business details for printed invoices from the first row of simplyTouch. isnull
    ''' turns NULLs into empty strings, so the five String properties read here never receive
    ''' DBNull.
    ''' </summary>
    Public Function getInvoiceDetails() As DTO.SimplyTouchForTakeaway.invoiceDTO Implements simplyTouchDAO.getInvoiceDetails
        Dim command As New SqlCommand("SELECT top 1 isnull([t_businessName], '') as [t_businessName],isnull([t_abn], '') as [t_abn],isnull([t_address], '') as [t_address],isnull([t_phone], '') as [t_phone],isnull([posType], '0') as [posType],isnull([t_school], '') as [t_school] FROM [simplyTouch]", DBConnection)
        Dim reader As SqlDataReader

        Dim theInvoice As New DTO.SimplyTouchForTakeaway.invoiceDTO

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()

                theInvoice.t_businessNameProperty = reader("t_businessName")
                theInvoice.t_addressProperty = reader("t_address")
                theInvoice.t_abnProperty = reader("t_abn")
                theInvoice.t_phoneProperty = reader("t_phone")
                theInvoice.t_schoolProperty = reader("t_school")

            End While
        Catch ex As Exception
            ' Any failure, including a connection that cannot open, shows up only as this marker
            ' text in the business name. The other fields keep their defaults.
            theInvoice.t_businessNameProperty = "db error"
        Finally
            command.Connection.Close()
        End Try

        Return theInvoice
    End Function

    ''' <summary>
    ''' Overwrites the business details in every row of simplyTouch, because the statement has no
    ''' WHERE clause. Single quotes in each value are doubled so they stay inside the SQL literals.
    ''' Returns the rows affected, or 0 on a SqlException.
    ''' </summary>
    Public Function updateInvoiceDetails(invoice As DTO.SimplyTouchForTakeaway.invoiceDTO) As Integer Implements simplyTouchDAO.updateInvoiceDetails
        updateInvoiceDetails = False

        Dim command As New SqlCommand
        ' The business name is written as a Unicode N'' literal. The phone goes through the VB
        ' Replace function and the other fields through String.Replace, which throws
        ' NullReferenceException on Nothing. That exception is not a SqlException, so it leaves
        ' this method.
        command.CommandText = "update simplyTouch set [t_school] = '" & invoice.t_schoolProperty.Replace("'", "''") & "', [t_businessName] = N'" & invoice.t_businessNameProperty.Replace("'", "''") & "', [t_abn] = '" & invoice.t_abnProperty.Replace("'", "''") & "', [t_address] = '" & invoice.t_addressProperty.Replace("'", "''") & "', [t_phone] = '" & Replace(invoice.t_phoneProperty, "'", "''") & "'"

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            updateInvoiceDetails = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds an optionsDTO from the newest options row (highest ID) and merges in the nine printer
    ''' and drawer names that getPrinterNames keeps in the registry. Unlike setAllSettings, it does
    ''' not store the result in Common.Constants.
    ''' </summary>
    Public Function getOptions() As DTO.SimplyTouchForTakeaway.optionsDTO Implements simplyTouchDAO.getOptions
        Dim command As New SqlCommand("SELECT top 1 isnull([t_isTakeOut], '0') as t_isTakeOut, isnull([isPCEftpos], '0') as isPCEftpos, isnull([customerDisplay], '0') as customerDisplay, isnull([reLogout], '0') as reLogout,isnull([PopulateCart], '0') as PopulateCart,isnull([alwaysPrint], '0') as alwaysPrint,isnull([staffDiscountNote], '0') as staffDiscountNote,isnull([isTyro], '0') as [isTyro],isnull([t_pass], '') as [t_pass],isnull([stockReminder], '0') as [stockReminder],isnull([outOfStockReminder], '0') as [outOfStockReminder],isnull([printer], '0') as [printer] FROM [options] order by ID desc", DBConnection)
        Dim reader As SqlDataReader
        Dim theOptions As New JALRATIX.DTO.SimplyTouchForTakeaway.optionsDTO
        Dim theList As New List(Of String)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                theOptions.outOfStockReminderProperty = reader("outOfStockReminder")
                theOptions.stockReminderProperty = reader("stockReminder")
                theOptions.t_passProperty = reader("t_pass")
                theOptions.isTyroProperty = reader("isTyro")
                theOptions.staffDiscountNoteProperty = reader("staffDiscountNote")
                theOptions.alwaysPrintProperty = reader("alwaysPrint")
                theOptions.reLogoutProperty = reader("reLogout")
                theOptions.customerDisplayProperty = reader("customerDisplay")
                theOptions.isPCEftposProperty = reader("isPCEftpos")
                theOptions.t_isTakeoutProperty = reader("t_isTakeOut")

                ' getPrinterNames returns its entries in a fixed order: 0 to 2 are printer1 to
                ' printer3, 3 is the cash drawer, and 4 to 8 are printerA to printerE.
                ' updatePrinters writes them back in the same order. getPrinterNames uses only the
                ' registry, so calling it while the reader is open does not clash with the
                ' connection.
                theList = getPrinterNames()
                theOptions.T_printerNameProperty = theList(0).ToString
                theOptions.T_sentToPrinterBarProperty = theList(1).ToString
                theOptions.T_sentToPrinterPizzaProperty = theList(2).ToString
                theOptions.T_cashDrawerProperty = theList(3).ToString
                theOptions.t_printerAProperty = theList(4).ToString
                theOptions.t_printerBProperty = theList(5).ToString
                theOptions.t_printerCProperty = theList(6).ToString
                theOptions.t_printerDProperty = theList(7).ToString
                theOptions.t_printerEProperty = theList(8).ToString
            End While
        Catch ex As Exception
            ' This runs on any failure, including a column the reader cannot find. A modal error
            ' form appears before defaults are filled in.
            frmError.lblError.Text = "There was an error getting your settings." & vbNewLine & vbNewLine & "Please make sure your 'server' software is up to date (all ELRODEX POS copies must be using " & vbNewLine & "same version)."
            frmError.ShowDialog()
            ' Only six option fields are reset here. reLogout, customerDisplay, isPCEftpos and the
            ' takeout flag keep whatever the new DTO or a partly completed read left in them.
            theOptions.outOfStockReminderProperty = 0
            theOptions.stockReminderProperty = 0
            theOptions.t_passProperty = ""
            theOptions.isTyroProperty = 0
            theOptions.staffDiscountNoteProperty = 0
            theOptions.alwaysPrintProperty = 0

            ' Printer names come from the registry, so they are still filled when the database
            ' read failed. If getPrinterNames itself throws here, that exception leaves the method
            ' after Finally closes the connection.
            theList = getPrinterNames()
            theOptions.T_printerNameProperty = theList(0).ToString
            theOptions.T_sentToPrinterBarProperty = theList(1).ToString
            theOptions.T_sentToPrinterPizzaProperty = theList(2).ToString
            theOptions.T_cashDrawerProperty = theList(3).ToString
            theOptions.t_printerAProperty = theList(4).ToString
            theOptions.t_printerBProperty = theList(5).ToString
            theOptions.t_printerCProperty = theList(6).ToString
            theOptions.t_printerDProperty = theList(7).ToString
            theOptions.t_printerEProperty = theList(8).ToString
        Finally
            command.Connection.Close()
        End Try

        Return theOptions
    End Function
    ''' <summary>
    ''' Writes the option flags and the password into every options row, then pushes the nine
    ''' printer and drawer names into the registry. Returns the rows affected by the SQL update; the
    ''' registry step does not change that value.
    ''' </summary>
    Public Function updateOptions(options As DTO.SimplyTouchForTakeaway.optionsDTO) As Integer Implements simplyTouchDAO.updateOptions
        updateOptions = False

        Dim command As New SqlCommand
        ' The flags are written into the text as they convert to strings. Only the password is
        ' quoted, with embedded quotes doubled.
        command.CommandText = "update options set t_isTakeOut = " & options.t_isTakeoutProperty & ", isPCEftpos = " & options.isPCEftposProperty & ", customerDisplay = " & options.customerDisplayProperty & ", reLogout = " & options.reLogoutProperty & ", alwaysPrint = " & options.alwaysPrintProperty & ", staffDiscountNote = " & options.staffDiscountNoteProperty & ", isTyro = " & options.isTyroProperty & ", [t_pass] = " _
        & "'" & options.t_passProperty.Replace("'", "''") & "', [stockReminder] = " & options.stockReminderProperty & ", [outOfStockReminder] = " & options.outOfStockReminderProperty & ""

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            updateOptions = command.ExecuteNonQuery()
            ' This runs only after the SQL update succeeded, because a SqlException jumps past it.
            ' A registry failure is reported in a message box and does not undo the database
            ' change.
            Try
                ' Built in the exact order updatePrinters indexes: the three printers, the drawer,
                ' then printers A to E.
                Dim theList As New List(Of String)
                theList.Add(options.T_printerNameProperty)
                theList.Add(options.T_sentToPrinterBarProperty)
                theList.Add(options.T_sentToPrinterPizzaProperty)
                theList.Add(options.T_cashDrawerProperty)
                theList.Add(options.t_printerAProperty)
                theList.Add(options.t_printerBProperty)
                theList.Add(options.t_printerCProperty)
                theList.Add(options.t_printerDProperty)
                theList.Add(options.t_printerEProperty)
                updatePrinters(theList)
            Catch ex As Exception
                MsgBox("An error occurred while trying to update your printers names! Please contact support.")
            End Try
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Executes the query the caller passes. Returns 1 if it yields at least one row, and 0 if it
    ''' yields none or throws. No column values are read, so the query text alone decides the test.
    ''' </summary>
    Public Function getSQLDate(t_query As String) As Integer Implements simplyTouchDAO.getSQLDate
        Dim command As New SqlCommand(t_query, DBConnection)
        Dim reader As SqlDataReader
        getSQLDate = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                getSQLDate = 1
            End While

        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Returns 1 when some options row has exactly this password, else 0. A failed query also gives
    ''' 0, and the caller cannot tell that apart from a wrong password.
    ''' </summary>
    Public Function checkPassword(t_pass As String) As Integer Implements simplyTouchDAO.checkPassword
        Dim command As New SqlCommand("select ID from options where t_pass = '" & Replace(t_pass, "'", "''") & "'", DBConnection)
        Dim reader As SqlDataReader

        checkPassword = 0
        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                checkPassword = 1
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try


    End Function

    ''' <summary>
    ''' Sets the password on every options row and returns the rows affected, or 0 on a
    ''' SqlException. t_pass must not be Nothing, because String.Replace is called on it.
    ''' </summary>
    Public Function updatePassword(t_pass As String) As Integer Implements simplyTouchDAO.updatePassword
        updatePassword = False

        Dim command As New SqlCommand
        command.CommandText = "update options set [t_pass] = '" & t_pass.Replace("'", "''") & "'"

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            updatePassword = command.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Logs one message into errorsNew with the server time. It uses the second connection, so it
    ''' works regardless of whether DBConnection is open. errorsNew is a different table from the
    ''' errors table that syncGetErrors reads.
    ''' </summary>
    Public Function insertError(t_error As String) As Integer Implements simplyTouchDAO.insertError
        insertError = False

        Dim command As New SqlCommand
        command.CommandText = "insert into [errorsNew] (t_error, t_date) values ('" & t_error.Replace("'", "''") & "', {fn now()})"

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            insertError = command.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Collects every message in errors whose isAdded is 0. It pairs with updateErrors, which
    ''' afterwards flags rows as added. On an error, the messages collected so far are returned.
    ''' </summary>
    Public Function syncGetErrors() As List(Of String) Implements simplyTouchDAO.syncGetErrors
        Dim command As New SqlCommand("select t_error from errors where isAdded = 0", DBConnection)
        Dim reader As SqlDataReader

        Dim theErrors As New List(Of String)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                theErrors.Add(reader("t_error"))
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return theErrors
    End Function
    ''' <summary>
    ''' Sets isAdded = 1 on every row, not only the rows syncGetErrors returned. A row written
    ''' between the two calls is therefore flagged without having been read.
    ''' </summary>
    Public Function updateErrors() As Integer Implements simplyTouchDAO.updateErrors
        updateErrors = False

        Dim command As New SqlCommand
        command.CommandText = "update errors set [isAdded] = 1"

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            updateErrors = command.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' ORDER BY NEWID() gives each row a fresh random sort key, so TOP 1 picks one key at random.
    ''' The value is converted to Integer on assignment, and 0 comes back when keys is empty or the
    ''' query fails.
    ''' </summary>
    Public Function getRandomKey() As Integer Implements simplyTouchDAO.getRandomKey
        Dim command As New SqlCommand("SELECT top 1 theKey FROM keys ORDER BY NEWID()", DBConnection)
        Dim reader As SqlDataReader
        getRandomKey = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                getRandomKey = reader("theKey")
            End While

        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks for a keys row whose theKey and simplyKey both match. On a match it writes a value
    ''' under the application's key in HKEY_LOCAL_MACHINE and returns 1. With no match, or a query
    ''' failure, it returns 0.
    ''' </summary>
    Public Function activateSoftware(theKey As String, simplyKey As String) As Integer Implements simplyTouchDAO.activateSoftware
        Dim command As New SqlCommand("SELECT ID FROM keys where theKey = '" & Replace(theKey, "'", "''") & "' and simplyKey = '" & Replace(simplyKey, "'", "''") & "'", DBConnection)
        Dim reader As SqlDataReader
        activateSoftware = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                ' If the registry write below throws, the empty Catch leaves this row ID as the
                ' return value instead of 1.
                activateSoftware = reader("ID")

                Dim key As Microsoft.Win32.RegistryKey

                ' Opening with True asks for write access. Under HKEY_LOCAL_MACHINE that may need
                ' administrative rights. OpenSubKey returns Nothing when the key does not exist,
                ' which makes the next line throw.
                key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)
                key.SetValue("exe_path", "wilpldb.dll")
                key.Close()

                activateSoftware = 1
            End While

        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads nine device names from the application's registry key and returns them in a fixed
    ''' order: printer1, printer2, printer3, cashDrawer, then printerA to printerE. It works in two
    ''' independent passes, one for the first four values and one for printerA to printerE. A pass
    ''' that finds its marker value missing, or fails while reading, writes empty entries back so
    ''' that the next call finds them.
    ''' </summary>
    Public Function getPrinterNames() As List(Of String)
        Dim t_canPrint As String
        t_canPrint = ""

        Dim t_printer1 As String
        Dim t_printer2 As String
        Dim t_printer3 As String
        Dim t_cashDrawer As String
        Dim t_printerA As String
        Dim t_printerB As String
        Dim t_printerC As String
        Dim t_printerD As String
        Dim t_printerE As String

        t_printer1 = ""
        t_printer2 = ""
        t_printer3 = ""
        t_cashDrawer = ""
        t_printerA = ""
        t_printerB = ""
        t_printerC = ""
        t_printerD = ""
        t_printerE = ""

        Dim theList As New List(Of String)

        ' The key itself must already exist. OpenSubKey returns Nothing for a missing key, and
        ' GetValue on Nothing throws outside any Try. A missing printer1 value is what triggers
        ' the reset below.
        Using checkKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            If checkKey.GetValue("printer1") Is Nothing Then
                t_canPrint = "NO"
            End If
        End Using

        If t_canPrint = "" Then
            Try
                Dim key As Microsoft.Win32.RegistryKey

                key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)

                ' GetValue returns Object, which is converted to String on assignment. An absent
                ' value comes back as Nothing.
                t_printer1 = key.GetValue("printer1")
                t_printer2 = key.GetValue("printer2")
                t_printer3 = key.GetValue("printer3")
                t_cashDrawer = key.GetValue("cashDrawer")

                key.Close()
                t_canPrint = "YES"
            Catch ex As Exception

                t_canPrint = "NO"
            End Try
        End If

        ' Reset path: the three printers are blanked and a new drawer name is generated, so a
        ' machine that loses printer1 also gets a new drawer identity. The till, expense, history
        ' and report queries match rows by that name, so rows tagged with the old name stop
        ' matching.
        If t_canPrint = "NO" Then
            Dim key As Microsoft.Win32.RegistryKey

            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)

            key.SetValue("printer1", "")
            key.SetValue("printer2", "")
            key.SetValue("printer3", "")
            ' RandomNumber(1000, 10) swaps its arguments and calls Random.Next(10, 1000), whose
            ' upper bound is exclusive. The names therefore run from CashDrawer10 to
            ' CashDrawer999.
            t_cashDrawer = "CashDrawer" & RandomNumber(1000, 10)
            key.SetValue("cashDrawer", t_cashDrawer)

            t_printer1 = ""
            t_printer2 = ""
            t_printer3 = ""

            key.Close()
        End If

        ' Cleared so that the second pass starts from the same blank state as the first.
        t_canPrint = ""

        ' Second pass, for printerA to printerE. It uses printerA as its marker and never touches
        ' the drawer value.
        Using checkKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)
            If checkKey.GetValue("printerA") Is Nothing Then
                t_canPrint = "NO"
            End If
        End Using

        If t_canPrint = "" Then
            Try
                Dim key As Microsoft.Win32.RegistryKey

                key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", False)

                t_printerA = key.GetValue("printerA")
                t_printerB = key.GetValue("printerB")
                t_printerC = key.GetValue("printerC")
                t_printerD = key.GetValue("printerD")
                t_printerE = key.GetValue("printerE")

                key.Close()
                t_canPrint = "YES"
            Catch ex As Exception

                t_canPrint = "NO"
            End Try
        End If

        ' Five empty values are written so that printerA exists on the next call and this pass
        ' then reads normally.
        If t_canPrint = "NO" Then
            Dim key As Microsoft.Win32.RegistryKey

            key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)

            key.SetValue("printerA", "")
            key.SetValue("printerB", "")
            key.SetValue("printerC", "")
            key.SetValue("printerD", "")
            key.SetValue("printerE", "")

            key.Close()
        End If




        ' This order is the contract shared with getOptions, setAllSettings and updatePrinters.
        theList.Add(t_printer1)
        theList.Add(t_printer2)
        theList.Add(t_printer3)
        theList.Add(t_cashDrawer)
        theList.Add(t_printerA)
        theList.Add(t_printerB)
        theList.Add(t_printerC)
        theList.Add(t_printerD)
        theList.Add(t_printerE)

        Return theList

    End Function

    ''' <summary>
    ''' Writes the nine entries back in the order getPrinterNames returns them. The list needs at
    ''' least nine entries; otherwise indexing throws ArgumentOutOfRangeException after the earlier
    ''' values have already been written.
    ''' </summary>
    Public Sub updatePrinters(allPrinters As List(Of String))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\POS Inc.", True)

        key.SetValue("printer1", allPrinters(0).ToString)
        key.SetValue("printer2", allPrinters(1).ToString)
        key.SetValue("printer3", allPrinters(2).ToString)
        key.SetValue("cashDrawer", allPrinters(3).ToString)
        key.SetValue("printerA", allPrinters(4).ToString)
        key.SetValue("printerB", allPrinters(5).ToString)
        key.SetValue("printerC", allPrinters(6).ToString)
        key.SetValue("printerD", allPrinters(7).ToString)
        key.SetValue("printerE", allPrinters(8).ToString)
        key.Close()
    End Sub
    ''' <summary>
    ''' Returns an integer from the lower argument up to, but not including, the higher one, in
    ''' whichever order the two are passed.
    ''' </summary>
    Public Function RandomNumber(ByVal MaxNumber As Integer, Optional ByVal MinNumber As Integer = 0) As Integer
        ' Seeded with the millisecond part of the clock, 0 to 999. Two calls within the same
        ' millisecond therefore produce the same number.
        Dim theRandom As New Random(DateTime.Now.Millisecond)

        ' Example: (1000, 10) becomes MinNumber 10 and MaxNumber 1000, so the result falls in 10
        ' to 999.
        If MinNumber > MaxNumber Then
            Dim t As Integer = MinNumber
            MinNumber = MaxNumber
            MaxNumber = t
        End If

        Return theRandom.Next(MinNumber, MaxNumber)
    End Function

    ''' <summary>
    ''' Records a cash-out from the till with staff, notes, amount and wages flag, plus the server
    ''' time and this drawer's name. Returns the rows affected, or 0 on a SqlException. t_staff and
    ''' t_notes must not be Nothing.
    ''' </summary>
    Public Function insertTillExpense(t_staff As String, t_notes As String, t_total As Double, t_wages As Integer) As Integer Implements simplyTouchDAO.insertTillExpense
        insertTillExpense = False
        Dim command As New SqlCommand
        ' t_wages is stored as given, and getTillExpenses later splits rows on whether it equals
        ' 1.
        command.CommandText = "insert into [tillExpenses] (t_date, t_staff, t_notes, t_total, t_till, t_wages) values ({fn now() }, '" & t_staff.Replace("'", "''") & "', '" & t_notes.Replace("'", "''") & "', " & t_total & ", @cashDrawer, " & t_wages & ")"
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            insertTillExpense = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists expenses for this drawer since startingDate as printable lines. Each label is 'staff
    ''' (notes)', or 'staff (no notes)' when the notes are empty, and the amount is in the current
    ''' culture's currency format.
    ''' </summary>
    Public Function getTillExpenses(startingDate As String, showWages As Integer) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getTillExpenses
        Dim t_query As String
        t_query = ""

        ' showWages = 1 returns only wage rows; any other value returns rows whose t_wages is not
        ' 1. A row with NULL t_wages matches neither filter, because isnull applies only to the
        ' select list and a comparison with NULL is not true.
        If showWages = 1 Then
            t_query = "Select isnull(t_wages, 0) as t_wages, isnull(t_notes, '') as t_notes, t_staff, t_total from tillExpenses where (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate and t_wages = 1"
        Else
            t_query = "Select isnull(t_wages, 0) as t_wages, isnull(t_notes, '') as t_notes, t_staff, t_total from tillExpenses where (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate and t_wages  <> 1"
        End If

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        ' The date goes as a string parameter and is compared with t_date on the server, so it
        ' must be in a form the server can compare. Nothing becomes an empty string.
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim tillList As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim debit As New DTO.Printing.printTillBalanceDTO
                ' isnull in the query turns NULL notes into '', so this empty test covers both
                ' cases.
                If reader("t_notes") = "" Then
                    debit.PaymentTypeProperty = reader("t_staff") & " (no notes)"
                Else
                    debit.PaymentTypeProperty = reader("t_staff") & " (" & reader("t_notes") & ")"
                End If
                ' Example: a t_total of 12.5 prints as $12.50 under a culture that uses the dollar
                ' sign.
                debit.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_total")))
                tillList.Add(debit)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return tillList
    End Function


    ''' <summary>
    ''' Reads the docket offer settings from the newest docketOffers row. The enabled flag, message
    ''' and value start at 0, '' and 0, so an empty table or failed read still gives usable values.
    ''' t_expiry keeps the DTO's own default.
    ''' </summary>
    Public Function getDocketInformation() As DTO.SimplyTouchForTakeaway.docketOffersDTO Implements simplyTouchDAO.getDocketInformation
        Dim command As New SqlCommand("SELECT top 1 ID,isEnabled,isnull(t_expiry,0) as t_expiry,isnull(t_value,0) as t_value,isnull(t_message, '') as t_message FROM [docketOffers] order by ID desc", DBConnection)
        Dim reader As SqlDataReader
        Dim theDocket As New DTO.SimplyTouchForTakeaway.docketOffersDTO
        theDocket.isEnabledProperty = 0
        theDocket.t_messageProperty = ""
        theDocket.t_valueProperty = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()

                theDocket.isEnabledProperty = reader("isEnabled")
                theDocket.t_messageProperty = reader("t_message")
                theDocket.t_valueProperty = reader("t_value")
                theDocket.t_expiryProperty = reader("t_expiry")

            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return theDocket
    End Function

    ''' <summary>
    ''' Replaces the whole docketOffers table with one row built from theDocket, so the table holds
    ''' a single current offer. The delete and insert run as one batch, and ExecuteNonQuery returns
    ''' their combined row count: with one old row, 1 deleted plus 1 inserted gives 2.
    ''' </summary>
    Public Function saveDocketInformation(theDocket As DTO.SimplyTouchForTakeaway.docketOffersDTO) As Integer Implements simplyTouchDAO.saveDocketInformation
        saveDocketInformation = False

        Dim command As New SqlCommand
        ' Only t_message is quoted and has its quotes doubled; the other three values are written
        ' into the text as they convert to strings.
        command.CommandText = "delete from docketOffers; insert into [docketOffers] (isEnabled, t_value, t_message, t_expiry) values (" & theDocket.isEnabledProperty & ", " & theDocket.t_valueProperty & ", '" & theDocket.t_messageProperty.Replace("'", "''") & "', " & theDocket.t_expiryProperty & ")"

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            saveDocketInformation = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Totals customerLoyalty charges for this drawer since startingDate, one line per t_charge_how
    ''' value, leaving out rows whose t_invoice is not 0. Example: charges of 5 and 7, both with
    ''' method Cash, give one line 'Cash' with 12 in currency format.
    ''' </summary>
    Public Function getLoyaltyTransaction(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getLoyaltyTransaction
        Dim t_query As String
        t_query = "Select isnull(sum(t_charge), 0) as t_charge, t_charge_how from customerLoyalty where (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate and t_invoice = 0 group by t_charge_how"
        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim tillList As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim debit As New DTO.Printing.printTillBalanceDTO
                debit.PaymentTypeProperty = reader("t_charge_how")
                debit.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_charge")))
                tillList.Add(debit)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return tillList
    End Function

    ''' <summary>
    ''' Does the same grouping for gift voucher sales. It sums t_value per payment method for
    ''' vouchers with t_show = 1 since startingDate, skipping vouchers with no method recorded.
    ''' </summary>
    Public Function getVoucherTransaction(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getVoucherTransaction
        Dim t_query As String
        t_query = "Select isnull(sum(t_value), 0) as t_value, t_charge_how from giftVouchers where t_charge_how is not null and (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate and t_show = 1 group by t_charge_how"
        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim tillList As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim debit As New DTO.Printing.printTillBalanceDTO
                debit.PaymentTypeProperty = reader("t_charge_how")
                debit.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_value")))
                tillList.Add(debit)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return tillList
    End Function

    ''' <summary>
    ''' Returns the printers' display labels in ID order, or an empty list when the query fails
    ''' before any row is read.
    ''' </summary>
    Public Function getPrinterNameLabels() As List(Of String) Implements simplyTouchDAO.getPrinterNameLabels
        Dim command As New SqlCommand("SELECT [t_name] FROM [printerNames] order by ID asc", DBConnection)
        Dim reader As SqlDataReader

        Dim thelabels As New List(Of String)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                thelabels.Add(reader("t_name"))
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return thelabels
    End Function

    ''' <summary>
    ''' Renames the printerNames rows with printerID 1 to 8 from list positions 0 to 7, in one batch
    ''' of eight updates. The list needs at least eight entries, and any entry past the eighth is
    ''' ignored. Returns the total rows changed across the eight statements.
    ''' </summary>
    Public Function updatePrinterLabelNames(allPrinters As List(Of String)) As Integer Implements simplyTouchDAO.updatePrinterLabelNames
        updatePrinterLabelNames = False
        Dim myCommand As New SqlCommand

        myCommand.CommandText = "update printerNames set t_name = '" & Replace(allPrinters(0).ToString, "'", "''") & "' where printerID = 1;"

        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(1).ToString, "'", "''") & "' where printerID = 2;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(2).ToString, "'", "''") & "' where printerID = 3;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(3).ToString, "'", "''") & "' where printerID = 4;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(4).ToString, "'", "''") & "' where printerID = 5;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(5).ToString, "'", "''") & "' where printerID = 6;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(6).ToString, "'", "''") & "' where printerID = 7;"
        myCommand.CommandText += "update printerNames set t_name = '" & Replace(allPrinters(7).ToString, "'", "''") & "' where printerID = 8"
        myCommand.Connection = DBConnection

        Try
            DBConnection.Open()
            updatePrinterLabelNames = myCommand.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            myCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the scale's serial port settings from the first scale row, replacing NULL columns with
    ''' the literal defaults written in the query. The list holds zero or one item, so callers must
    ''' check Count before using index 0.
    ''' </summary>
    Public Function getScaleSettings() As List(Of DTO.SimplyTouchForTakeaway.scaleSettingsDTO) Implements simplyTouchDAO.getScaleSettings
        Dim command As New SqlCommand("SELECT top 1 [isActive],isnull(t_portName, '') as t_portName,isnull(t_baudRate, 2400) as t_baudRate,isnull(t_dataBits, 7) as t_dataBits,isnull(t_stopBits, 1) as t_stopBits,isnull(t_parity, 2) as t_parity,isnull(t_readTimeout, 100) as t_readTimeout,isnull(t_writeTimeout, 100) as t_writeTimeout FROM [scale]", DBConnection)
        Dim reader As SqlDataReader

        Dim scale As New List(Of DTO.SimplyTouchForTakeaway.scaleSettingsDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theScale As New DTO.SimplyTouchForTakeaway.scaleSettingsDTO
                theScale.isActiveProperty = reader("isActive")
                theScale.t_baudRateProperty = reader("t_baudRate")
                theScale.t_dataBitsProperty = reader("t_dataBits")
                theScale.t_parityProperty = reader("t_parity")
                theScale.t_portNameProperty = reader("t_portName")
                theScale.t_readTimeoutProperty = reader("t_readTimeout")
                theScale.t_stopBitsProperty = reader("t_stopBits")
                theScale.t_writeTimeoutProperty = reader("t_writeTimeout")
                scale.Add(theScale)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return scale
    End Function

    ''' <summary>
    ''' Writes all the scale settings into every scale row; only the port name is quoted. Returns
    ''' the rows affected, or 0 on a SqlException.
    ''' </summary>
    Public Function updateScaleSettings(scale As DTO.SimplyTouchForTakeaway.scaleSettingsDTO) As Integer Implements simplyTouchDAO.updateScaleSettings
        updateScaleSettings = False

        Dim command As New SqlCommand
        command.CommandText = "update scale set isActive = " & scale.isActiveProperty & ", t_portName = '" & Replace(scale.t_portNameProperty, "'", "''") & "', t_baudRate = " & scale.t_baudRateProperty & ", t_dataBits = " & scale.t_dataBitsProperty & ", t_stopBits = " & scale.t_stopBitsProperty & ", t_readTimeout = " & scale.t_readTimeoutProperty & ", t_writeTimeout = " & scale.t_writeTimeoutProperty & ", t_parity = " & scale.t_parityProperty & ""

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateScaleSettings = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Records that a staff member opened the till, with the reason, the server time and this
    ''' drawer's name. Returns the rows affected, or 0 on a SqlException.
    ''' </summary>
    Public Function addTillHistory(theTill As DTO.SimplyTouchForTakeaway.tillHistoryDTO) As Integer Implements simplyTouchDAO.addTillHistory
        addTillHistory = False
        Dim command As New SqlCommand
        command.CommandText = "insert into tillHistory (staffID, staffName, t_date, t_reason, t_till) values (" & theTill.staffIDProperty & ", '" & Replace(theTill.staffNameProperty, "'", "''") & "', {fn now() }, '" & Replace(theTill.t_reasonProperty, "'", "''") & "', @cashDrawer)"
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            addTillHistory = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists till history entries for this drawer since startingDate, one text line each with staff
    ''' name, long date, short time and reason. ExpectedProperty is left unset on these entries.
    ''' </summary>
    Public Function getTillHistory(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getTillHistory
        Dim t_query As String
        t_query = ""

        t_query = "Select isnull(staffName, '') as staffName, t_date, isnull(t_reason, '') as t_reason from tillHistory where (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate"

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader


        Dim tillList As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim debit As New DTO.Printing.printTillBalanceDTO
                ' FormatDateTime with LongDate and ShortTime follows the machine's regional
                ' settings, so the wording differs between installs.
                debit.PaymentTypeProperty = reader("staffName") & " on: " & FormatDateTime(reader("t_date"), DateFormat.LongDate) & " at: " & FormatDateTime(reader("t_date"), DateFormat.ShortTime) & ".\r\nReason: " & reader("t_reason")
                tillList.Add(debit)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return tillList
    End Function

    ''' <summary>
    ''' Lists each shown gift voucher created for this drawer since startingDate. Each is labelled
    ''' with the t_name column, the time and the voucher number, with its value in currency format.
    ''' </summary>
    Public Function getVouchersAdded(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getVouchersAdded
        Dim t_query As String
        t_query = "select t_name as t_staff, t_date, t_voucherID as t_voucher, t_value as t_total from giftVouchers where (t_till = '' or t_till = @cashDrawer) and t_show = 1 and t_date >= @startingDate"

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader


        Dim tillList As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim debit As New DTO.Printing.printTillBalanceDTO
                debit.PaymentTypeProperty = reader("t_staff") & " at: " & FormatDateTime(reader("t_date"), DateFormat.ShortTime) & ", Voucher#: " & reader("t_voucher") & ""
                debit.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_total")))
                tillList.Add(debit)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return tillList
    End Function

    ''' <summary>
    ''' Returns 1 only when the count query on ordersTraining throws, for example because that table
    ''' does not exist or the connection fails. It returns 0 whenever the query runs, whatever the
    ''' count is.
    ''' </summary>
    Public Function checkTrainingMode() As Integer Implements simplyTouchDAO.checkTrainingMode
        Dim command As New SqlCommand("SELECT count(*) as t_orderID FROM [ordersTraining]", DBConnection)
        Dim reader As SqlDataReader

        checkTrainingMode = 0
        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                checkTrainingMode = 0
            End While
        Catch ex As Exception
            checkTrainingMode = 1
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Loads every table position in floorMap in ID order. On an error, the rows read before it are
    ''' returned.
    ''' </summary>
    Public Function getFloorMap() As List(Of DTO.SimplyTouchForTakeaway.floorMapDTO) Implements simplyTouchDAO.getFloorMap
        Dim command As New SqlCommand("SELECT t_style, t_level, [tableNumber],[theX],[theY] FROM [floorMap] order by ID asc", DBConnection)
        Dim reader As SqlDataReader

        Dim tables As New List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theTable As New DTO.SimplyTouchForTakeaway.floorMapDTO
                theTable.tableNumberProperty = reader("tableNumber")
                theTable.theXProperty = reader("theX")
                theTable.theYProperty = reader("theY")
                theTable.t_levelProperty = reader("t_level")
                theTable.t_styleProperty = reader("t_style")
                tables.Add(theTable)
            End While
        Catch ex As Exception
        Finally
            command.Connection.Close()
        End Try

        Return tables
    End Function

    ''' <summary>
    ''' Moves a table to the given coordinates, updating every floorMap row with that tableNumber.
    ''' This overload and updateFloorMap(String) below are told apart by their parameters.
    ''' </summary>
    Public Function updateFloorMap(theTable As Integer, theX As Integer, theY As Integer) As Integer Implements simplyTouchDAO.updateFloorMap
        updateFloorMap = False

        Dim command As New SqlCommand
        command.CommandText = "update floorMap set theX = " & theX & " , theY = " & theY & " where tableNumber = " & theTable & ""

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateFloorMap = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Rebuilds floorMap as tables 1 to 50 in five columns of ten. Table n sits at x = 2 + 61 * ((n
    ''' - 1) \ 10) and y = 2 + 50 * ((n - 1) Mod 10). Example: table 23 gives x = 124 and y = 102.
    ''' </summary>
    Public Function resetTables() As Integer Implements simplyTouchDAO.resetTables
        Dim t_updateCommand As String
        t_updateCommand = "Delete from floorMap"
        ' The statements are joined with newlines into one batch. t_level and t_style are not
        ' listed, so new rows get whatever defaults the table defines.
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (1, 2,2)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (2, 2,52)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (3, 2,102)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (4, 2,152)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (5, 2,202)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (6, 2,252)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (7, 2,302)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (8, 2,352)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (9, 2,402)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (10, 2,452)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (11, 63,2)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (12, 63,52)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (13, 63,102)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (14, 63,152)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (15, 63,202)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (16, 63,252)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (17, 63,302)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (18, 63,352)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (19, 63,402)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (20, 63,452)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (21, 124,2)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (22, 124,52)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (23, 124,102)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (24, 124,152)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (25, 124,202)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (26, 124,252)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (27, 124,302)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (28, 124,352)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (29, 124,402)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (30, 124,452)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (31, 185,2)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (32, 185,52)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (33, 185,102)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (34, 185,152)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (35, 185,202)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (36, 185,252)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (37, 185,302)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (38, 185,352)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (39, 185,402)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (40, 185,452)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (41, 246,2)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (42, 246,52)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (43, 246,102)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (44, 246,152)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (45, 246,202)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (46, 246,252)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (47, 246,302)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (48, 246,352)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (49, 246,402)"
        t_updateCommand += vbNewLine & "insert into floorMap (tableNumber,theX,theY) values (50, 246,452)"
        Dim command As New SqlCommand(t_updateCommand, DBConnection)
        Dim reader As SqlDataReader

        ' Returns 1 if the batch ran and 0 if it threw; the rows affected are not used.
        resetTables = 0
        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            resetTables = 1
        Catch ex As Exception
        Finally
            command.Connection.Close()
        End Try
    End Function


    ''' <summary>
    ''' Reads the tables' display names in ID order. If the query fails, the list is rebuilt as 50
    ''' entries named 1 to 50, one for each table that resetTables creates.
    ''' </summary>
    Public Function getTableNames() As List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO) Implements simplyTouchDAO.getTableNames
        Dim command As New SqlCommand("Select tableName from tableRename order by ID ASC", DBConnection)
        Dim reader As SqlDataReader

        Dim tables As New List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theTable As New DTO.SimplyTouchForTakeaway.tableNamesDTO
                theTable.tableNameProperty = reader("tableName")
                tables.Add(theTable)

            End While
        Catch ex As Exception
            ' Any rows read before the failure are discarded before the placeholders are built.
            tables = New List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)
            For z As Integer = 1 To 50
                Dim theTable As New DTO.SimplyTouchForTakeaway.tableNamesDTO
                theTable.tableNameProperty = z
                tables.Add(theTable)
            Next
        Finally
            command.Connection.Close()
        End Try

        Return tables
    End Function

    ''' <summary>
    ''' Returns the highest t_orderID in orders, or 0 when orders is empty or the query fails.
    ''' </summary>
    Public Function getLastOrderID() As Integer Implements simplyTouchDAO.getLastOrderID
        Dim command As New SqlCommand("select top (1) t_orderID from orders order by t_orderID desc", DBConnection)
        Dim reader As SqlDataReader

        Dim lastOrderID As Integer
        lastOrderID = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                lastOrderID = reader("t_orderID")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return lastOrderID
    End Function

    ''' <summary>
    ''' Returns the order ID of the most recently inserted orderItems row by identity ID, which need
    ''' not be the highest order ID. Returns 0 when there are no rows or the query fails.
    ''' </summary>
    Public Function getLastOrderIDFromItems() As Integer Implements simplyTouchDAO.getLastOrderIDFromItems
        Dim command As New SqlCommand("select top (1) t_orderID from orderItems order by ID desc", DBConnection)
        Dim reader As SqlDataReader

        Dim lastOrderID As Integer
        lastOrderID = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                lastOrderID = reader("t_orderID")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return lastOrderID
    End Function
    ''' <summary>
    ''' Same lookup as getLastOrderIDFromItems, against orderItemsTemp.
    ''' </summary>
    Public Function getLastOrderIDFromItemsTemp() As Integer Implements simplyTouchDAO.getLastOrderIDFromItemsTemp
        Dim command As New SqlCommand("select top (1) t_orderID from orderItemsTemp order by ID desc", DBConnection)
        Dim reader As SqlDataReader

        Dim lastOrderID As Integer
        lastOrderID = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                lastOrderID = reader("t_orderID")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return lastOrderID
    End Function
    ''' <summary>
    ''' Writes 50 table names, list position i going to tableNumber i + 1. Any other count shows a
    ''' message box and returns False, which is 0, without touching the database.
    ''' </summary>
    Public Function saveTableNames(theTables As List(Of DTO.SimplyTouchForTakeaway.tableNamesDTO)) As Integer Implements simplyTouchDAO.saveTableNames
        If theTables.Count <> 50 Then
            MsgBox("Table count is not 50. PLEASE CONTACT SUPPORT!!!")
            Return False
        End If
        Dim t_updateCommand As String
        t_updateCommand = ""

        For y As Integer = 1 To theTables.Count
            ' Example: theTables(0) renames tableNumber 1 and theTables(49) renames tableNumber
            ' 50. Each name goes through the VB Replace function to double its quotes.
            t_updateCommand += vbNewLine & "update tableRename set tableName = '" & Replace(theTables(y - 1).tableNameProperty, "'", "''") & "' where tableNumber = " & y & ";"
        Next


        Dim myCommand As New SqlCommand

        myCommand.CommandText = t_updateCommand
        myCommand.Connection = DBConnectionError

        saveTableNames = False
        Try
            DBConnectionError.Open()
            ' Returns the total rows changed by all 50 updates, which is 50 when each tableNumber
            ' has exactly one row.
            saveTableNames = myCommand.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            myCommand.Connection.Close()
        End Try


    End Function

    ''' <summary>
    ''' Sets the level and style of one table in floorMap; getTableFloor and getTableStyle read
    ''' these values back.
    ''' </summary>
    Public Function changeTableLevel(tableID As Integer, t_level As Integer, t_style As Integer) As Integer Implements simplyTouchDAO.changeTableLevel
        changeTableLevel = False

        Dim command As New SqlCommand
        command.CommandText = "update floorMap set t_level = " & t_level & ",t_style = " & t_style & "  where tableNumber = " & tableID & ""

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            changeTableLevel = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns happy hour flags for each half-hour slot from 12:00 to 19:30. theDay = 0 loads all
    ''' days in ID order; any other value loads only the rows for that t_day. NULL slots read as 0.
    ''' </summary>
    Public Function getHappyHour(theDay As Integer) As List(Of DTO.SimplyTouchForTakeaway.happyHourDTO) Implements simplyTouchDAO.getHappyHour
        Dim t_query As String
        t_query = ""

        If theDay = 0 Then
            ' Each call first rewrites any t_day of 14 to 4 before selecting. The UPDATE produces
            ' no result set, so the reader opens directly on the SELECT's rows.
            t_query = "update happyHour set t_day = 4 where t_day = 14; Select ID, t_day, isnull(t_12, 0) as t_12, isnull(t_12_half, 0) as t_12_half, isnull(t_13, 0) as t_13, isnull(t_13_half, 0) as t_13_half, isnull(t_14, 0) as t_14, isnull(t_14_half, 0) as t_14_half, isnull(t_15, 0) as t_15, isnull(t_15_half, 0) as t_15_half, isnull(t_16, 0) as t_16, isnull(t_16_half, 0) as t_16_half, isnull(t_17, 0) as t_17, isnull(t_17_half, 0) as t_17_half, isnull(t_18, 0) as t_18, isnull(t_18_half, 0) as t_18_half, isnull(t_19, 0) as t_19 from happyHour order by ID asc"
        Else
            t_query = "update happyHour set t_day = 4 where t_day = 14; Select ID, t_day, isnull(t_12, 0) as t_12, isnull(t_12_half, 0) as t_12_half, isnull(t_13, 0) as t_13, isnull(t_13_half, 0) as t_13_half, isnull(t_14, 0) as t_14, isnull(t_14_half, 0) as t_14_half, isnull(t_15, 0) as t_15, isnull(t_15_half, 0) as t_15_half, isnull(t_16, 0) as t_16, isnull(t_16_half, 0) as t_16_half, isnull(t_17, 0) as t_17, isnull(t_17_half, 0) as t_17_half, isnull(t_18, 0) as t_18, isnull(t_18_half, 0) as t_18_half, isnull(t_19, 0) as t_19 from happyHour where t_day = " & theDay & ""
        End If


        Dim command As New SqlCommand(t_query, DBConnection)
        Dim reader As SqlDataReader
        Dim happyHour As New List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theHour As New DTO.SimplyTouchForTakeaway.happyHourDTO
                theHour.IDProperty = reader("ID")
                theHour.t_dayProperty = reader("t_day")
                theHour.t_12Property = reader("t_12")
                theHour.t_12_halfProperty = reader("t_12_half")
                theHour.t_13Property = reader("t_13")
                theHour.t_13_halfProperty = reader("t_13_half")
                theHour.t_14Property = reader("t_14")
                theHour.t_14_halfProperty = reader("t_14_half")
                theHour.t_15Property = reader("t_15")
                theHour.t_15_halfProperty = reader("t_15_half")
                theHour.t_16Property = reader("t_16")
                theHour.t_16_halfProperty = reader("t_16_half")
                theHour.t_17Property = reader("t_17")
                theHour.t_17_halfProperty = reader("t_17_half")
                theHour.t_18Property = reader("t_18")
                theHour.t_18_halfProperty = reader("t_18_half")
                theHour.t_19Property = reader("t_19")

                happyHour.Add(theHour)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return happyHour
    End Function

    ''' <summary>
    ''' Saves the slots for each day, list position z going to the rows with t_day = z + 1, so
    ''' allDays(0) updates t_day 1. All updates run in one batch, and the total rows changed is
    ''' returned.
    ''' </summary>
    Public Function updateHappyHour(allDays As List(Of DTO.SimplyTouchForTakeaway.happyHourDTO)) As Integer Implements simplyTouchDAO.updateHappyHour
        updateHappyHour = False
        Dim t_updateHappyHour As String
        t_updateHappyHour = ""
        For z As Integer = 0 To allDays.Count - 1
            t_updateHappyHour += " Update happyHour set t_12 = " & allDays(z).t_12Property & ", t_12_half = " & allDays(z).t_12_halfProperty & ", t_13 = " & allDays(z).t_13Property & ", t_13_half = " & allDays(z).t_13_halfProperty & ", t_14 = " & allDays(z).t_14Property & ", t_14_half = " & allDays(z).t_14_halfProperty & ", t_15 = " & allDays(z).t_15Property & ", t_15_half = " & allDays(z).t_15_halfProperty & ", t_16 = " & allDays(z).t_16Property & ", t_16_half = " & allDays(z).t_16_halfProperty & ", t_17 = " & allDays(z).t_17Property & ", t_17_half = " & allDays(z).t_17_halfProperty & ", t_18 = " & allDays(z).t_18Property & ", t_18_half = " & allDays(z).t_18_halfProperty & ", t_19 = " & allDays(z).t_19Property & " where t_day = " & z + 1 & ";"
        Next

        Dim command As New SqlCommand
        command.CommandText = t_updateHappyHour
        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateHappyHour = command.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            command.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns 1 if the current half-hour slot is flagged for today in Common.Constants.happyHour,
    ''' else 0. Only 12:00 to 19:59 is considered, and the list must hold exactly 7 days. Example:
    ''' Wednesday at 14:45 reads happyHour(3).t_14_halfProperty.
    ''' </summary>
    Public Function isHappyHourNow() As Integer Implements simplyTouchDAO.isHappyHourNow
        isHappyHourNow = 0
        If Hour(Now) >= 12 And Hour(Now) < 20 Then
            If Common.Constants.happyHour.Count = 7 Then
                Dim theHour As Integer
                Dim theMinute As Integer

                theHour = Hour(Now)
                theMinute = Minute(Now)

                ' Minutes 0 to 29 use the whole-hour flag, and minutes 30 to 59 use the _half
                ' flag.
                If theHour = 12 Then
                    If theMinute < 30 Then
                        ' DayOfWeek converts to its integer value here, from 0 for Sunday to 6 for
                        ' Saturday.
                        If Common.Constants.happyHour(Now.DayOfWeek).t_12Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_12_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If

                ElseIf theHour = 13 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_13Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_13_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If
                ElseIf theHour = 14 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_14Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_14_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If

                ElseIf theHour = 15 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_15Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_15_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If

                ElseIf theHour = 16 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_16Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_16_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If
                ElseIf theHour = 17 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_17Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_17_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If
                ElseIf theHour = 18 Then
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_18Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    Else
                        If Common.Constants.happyHour(Now.DayOfWeek).t_18_halfProperty = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If
                ElseIf theHour = 19 Then
                    ' There is no half flag for 19, so 19:30 to 19:59 always returns 0.
                    If theMinute < 30 Then
                        If Common.Constants.happyHour(Now.DayOfWeek).t_19Property = 1 Then
                            isHappyHourNow = 1
                        End If
                    End If

                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns at most one line: the total owed on account for this drawer since startingDate. Rows
    ''' are limited to t_charge = 0, so sum(t_charge) is 0 and remainingTotal is minus the sum of
    ''' t_total; HAVING keeps the total only when it is negative. Example: t_total rows of 20 and 15
    ''' give -35, printed as 35.00 in currency format after multiplying by -1.
    ''' </summary>
    Public Function getAccountTotalForEndOfDay(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getAccountTotalForEndOfDay
        Dim t_query As String
        t_query = "Select (isnull(sum(t_charge), 0)-isnull(sum(t_total), 0)) as remainingTotal From [customerLoyalty] where (t_till = '' or t_till = @cashDrawer) and t_date >= @startingDate and t_charge = 0 having (isnull(sum(t_charge), 0)-isnull(sum(t_total), 0)) < 0"


        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim accounts As New List(Of DTO.Printing.printTillBalanceDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theTotal As New DTO.Printing.printTillBalanceDTO
                theTotal.ExpectedProperty = String.Format("{0:C}", CDbl(reader("remainingTotal") * -1))
                accounts.Add(theTotal)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return accounts
    End Function

    ''' <summary>
    ''' Starts from built-in defaults (font 12, cash drawer 1, the labels Inside, Outside, Upstairs
    ''' and Downstairs, page names 1 to 4). It then overwrites them with the newest otherSettings
    ''' row. When the table is empty, the defaults are returned unchanged.
    ''' </summary>
    Public Function getOtherSettings() As DTO.SimplyTouchForTakeaway.otherSettingsDTO Implements simplyTouchDAO.getOtherSettings
        Dim command As New SqlCommand("SELECT top 1 isnull(t_page_1, '') as t_page_1, isnull(t_page_2, '') as t_page_2, isnull(t_page_3, '') as t_page_3, isnull(t_page_4, '') as t_page_4, t_font,t_cash_drawer,t_inside,t_outside,t_upstairs,t_downstairs,t_orderOrTakeaway FROM otherSettings order by ID desc", DBConnection)
        Dim reader As SqlDataReader
        Dim theSettings As New DTO.SimplyTouchForTakeaway.otherSettingsDTO

        theSettings.IDProperty = 1
        theSettings.t_fontProperty = 12
        theSettings.t_cash_drawerProperty = 1
        theSettings.t_orderOrTakeawayProperty = 0
        theSettings.t_insideProperty = "Inside"
        theSettings.t_outsideProperty = "Outside"
        theSettings.t_upstairsProperty = "Upstairs"
        theSettings.t_downstairsProperty = "Downstairs"
        theSettings.t_page_1Property = "1"
        theSettings.t_page_2Property = "2"
        theSettings.t_page_3Property = "3"
        theSettings.t_page_4Property = "4"

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                ' IDProperty is set to 1 whatever the row's ID is, because the query does not
                ' select ID.
                theSettings.IDProperty = 1
                theSettings.t_cash_drawerProperty = reader("t_cash_drawer")
                theSettings.t_downstairsProperty = reader("t_downstairs")
                theSettings.t_fontProperty = reader("t_font")
                theSettings.t_insideProperty = reader("t_inside")
                theSettings.t_orderOrTakeawayProperty = reader("t_orderOrTakeaway")
                theSettings.t_outsideProperty = reader("t_outside")
                theSettings.t_upstairsProperty = reader("t_upstairs")
                theSettings.t_page_1Property = reader("t_page_1")
                theSettings.t_page_2Property = reader("t_page_2")
                theSettings.t_page_3Property = reader("t_page_3")
                theSettings.t_page_4Property = reader("t_page_4")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return theSettings
    End Function

    ''' <summary>
    ''' Writes every setting into every otherSettings row, with quotes doubled in text values. The
    ''' four page names use String.Replace, so they must not be Nothing. Returns the rows affected,
    ''' or 0 on a SqlException.
    ''' </summary>
    Public Function updateOtherSettings(theDTO As DTO.SimplyTouchForTakeaway.otherSettingsDTO) As Integer Implements simplyTouchDAO.updateOtherSettings
        updateOtherSettings = False

        Dim command As New SqlCommand
        command.CommandText = "update otherSettings set t_page_1 = '" & theDTO.t_page_1Property.Replace("'", "''") & "', t_page_2 = '" & theDTO.t_page_2Property.Replace("'", "''") & "', t_page_3 = '" & theDTO.t_page_3Property.Replace("'", "''") & "', t_page_4 = '" & theDTO.t_page_4Property.Replace("'", "''") & "', t_font = " & theDTO.t_fontProperty & ", t_cash_drawer = " & theDTO.t_cash_drawerProperty & ", t_inside = '" & Replace(theDTO.t_insideProperty, "'", "''") & "', t_outside = '" & Replace(theDTO.t_outsideProperty, "'", "''") & "', t_upstairs = '" & Replace(theDTO.t_upstairsProperty, "'", "''") & "', t_downstairs = '" & Replace(theDTO.t_downstairsProperty, "'", "''") & "', t_orderOrTakeaway = " & theDTO.t_orderOrTakeawayProperty & ""

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateOtherSettings = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the style of one table from floorMap. It is 0 when no row matches or the query
    ''' fails, and the last row read when several rows match.
    ''' </summary>
    Public Function getTableStyle(tableID As Integer) As Integer Implements simplyTouchDAO.getTableStyle
        Dim command As New SqlCommand("Select t_style from floorMap where tableNumber = " & tableID, DBConnection)
        Dim reader As SqlDataReader
        Dim t_style As Integer

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                t_style = reader("t_style")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return t_style
    End Function

    ''' <summary>
    ''' Sets only the style of one table, leaving its level unchanged.
    ''' </summary>
    Public Function updateTableStyle(tableID As Integer, theStyle As Integer) As Integer Implements simplyTouchDAO.updateTableStyle
        updateTableStyle = False

        Dim command As New SqlCommand
        command.CommandText = "update floorMap set t_style = " & theStyle & " where tableNumber = " & tableID

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateTableStyle = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the level of one table, with NULL read as 0. It is also 0 when the table is missing
    ''' or the query fails.
    ''' </summary>
    Public Function getTableFloor(tableID As Integer) As Integer Implements simplyTouchDAO.getTableFloor
        Dim command As New SqlCommand("select isnull(t_level, 0) as t_level from floorMap where tableNumber = " & tableID, DBConnection)
        Dim reader As SqlDataReader
        Dim t_level As Integer

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                t_level = reader("t_level")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return t_level
    End Function

    ''' <summary>
    ''' Returns one display flag per printerNames row in ID order. On failure it returns eight
    ''' zeros, one for each row the update methods address.
    ''' </summary>
    Public Function getIsPrinterDisplay() As List(Of Integer) Implements simplyTouchDAO.getIsPrinterDisplay
        Dim command As New SqlCommand("select isDisplay from printerNames order by ID ASC", DBConnection)
        Dim reader As SqlDataReader
        Dim theDisplay As New List(Of Integer)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                theDisplay.Add(reader("isDisplay"))
            End While
        Catch ex As Exception
            theDisplay = New List(Of Integer)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
            theDisplay.Add(0)
        Finally
            command.Connection.Close()
        End Try

        Return theDisplay
    End Function

    ''' <summary>
    ''' Sets isDisplay for the rows with ID 1 to 8 from list positions 0 to 7. These rows are
    ''' matched by ID, while updatePrinterLabelNames matches by printerID. The list needs at least
    ''' eight entries.
    ''' </summary>
    Public Function updateIsPrinterDisplay(theList As List(Of Integer)) As Integer Implements simplyTouchDAO.updateIsPrinterDisplay
        updateIsPrinterDisplay = False

        Dim command As New SqlCommand
        command.CommandText = "update printerNames set isDisplay = " & theList(0) & " where ID = 1; update printerNames set isDisplay = " & theList(1) & " where ID = 2; update printerNames set isDisplay = " & theList(2) & " where ID = 3; update printerNames set isDisplay = " & theList(3) & " where ID = 4; update printerNames set isDisplay = " & theList(4) & " where ID = 5; update printerNames set isDisplay = " & theList(5) & " where ID = 6; update printerNames set isDisplay = " & theList(6) & " where ID = 7; update printerNames set isDisplay = " & theList(7) & " where ID = 8; "

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateIsPrinterDisplay = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the number of saved floor maps with this nickname, so 0 means the name is free. A
    ''' failed query also returns 0.
    ''' </summary>
    Public Function doesFloorNameExit(theName As String) As Integer Implements simplyTouchDAO.doesFloorNameExit
        Dim command As New SqlCommand("Select count(*) as totalCount from floorMapName where t_nickname = '" & Replace(theName, "'", "''") & "'", DBConnection)
        Dim reader As SqlDataReader
        Dim total As Integer

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                total = reader("totalCount")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return total
    End Function

    ''' <summary>
    ''' Inserts a floor map name and returns its new identity from SCOPE_IDENTITY in the same batch,
    ''' so the ID belongs to this insert and not to one made by a trigger or another session.
    ''' getFloorMapByNickname later matches this ID against floorMapDetails.theID. Returns 0 on
    ''' failure.
    ''' </summary>
    Public Function addFloorName(t_nickname As String) As Integer Implements simplyTouchDAO.addFloorName
        Dim command As New SqlCommand("insert into [floorMapName] (t_nickname) values ('" & t_nickname.Replace("'", "''") & "'); select scope_identity() as ID;", DBConnection)
        Dim reader As SqlDataReader

        Dim myID As Integer
        myID = 0

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                myID = reader("ID")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return myID
    End Function

    ''' <summary>
    ''' Runs the SQL built by the caller on the second connection, exactly as given, and returns the
    ''' rows affected.
    ''' </summary>
    Public Function addFloorDetails(theSQL As String) As Integer Implements simplyTouchDAO.addFloorDetails
        addFloorDetails = False

        Dim command As New SqlCommand
        command.CommandText = theSQL

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            addFloorDetails = command.ExecuteNonQuery()
        Catch e As SqlException

        Finally
            command.Connection.Close()
        End Try


    End Function

    ''' <summary>
    ''' Returns the saved map names in ID order, headed by a 'Select one...' entry. That entry is
    ''' added only once at least one name is read, so an empty table gives an empty list and
    ''' otherwise index 0 is the placeholder.
    ''' </summary>
    Public Function getAllMaps() As List(Of String) Implements simplyTouchDAO.getAllMaps
        Dim command As New SqlCommand("Select t_nickname from floorMapName order by ID asc", DBConnection)
        Dim reader As SqlDataReader
        Dim t_floors As New List(Of String)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                If t_floors.Count = 0 Then
                    t_floors.Add("Select one...")
                End If
                t_floors.Add(reader("t_nickname"))
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return t_floors
    End Function

    ''' <summary>
    ''' Loads the table layout saved under a nickname. The subquery takes the first floorMapName row
    ''' with that name, and its ID selects the matching floorMapDetails rows. An unknown name gives
    ''' an empty list.
    ''' </summary>
    Public Function getFloorMapByNickname(t_nickname As String) As List(Of DTO.SimplyTouchForTakeaway.floorMapDTO) Implements simplyTouchDAO.getFloorMapByNickname
        Dim command As New SqlCommand("SELECT t_style, t_level, [tableNumber],[theX],[theY] FROM [floorMapDetails] where theID = (Select top 1 ID from floorMapName where t_nickname = '" & Replace(t_nickname, "'", "''") & "') order by theID asc", DBConnection)
        Dim reader As SqlDataReader

        Dim tables As New List(Of DTO.SimplyTouchForTakeaway.floorMapDTO)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theTable As New DTO.SimplyTouchForTakeaway.floorMapDTO
                theTable.tableNumberProperty = reader("tableNumber")
                theTable.theXProperty = reader("theX")
                theTable.theYProperty = reader("theY")
                theTable.t_levelProperty = reader("t_level")
                theTable.t_styleProperty = reader("t_style")
                tables.Add(theTable)
            End While
        Catch ex As Exception
        Finally
            command.Connection.Close()
        End Try

        Return tables
    End Function

    ''' <summary>
    ''' Overload that executes the SQL built by the caller on the second connection and returns the
    ''' rows affected.
    ''' </summary>
    Public Function updateFloorMap(theSQL As String) As Integer Implements simplyTouchDAO.updateFloorMap
        updateFloorMap = False

        Dim command As New SqlCommand
        command.CommandText = theSQL

        command.Connection = DBConnectionError

        Try
            DBConnectionError.Open()
            updateFloorMap = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the number of the table whose display name matches exactly, or 0 when none matches
    ''' or the query fails.
    ''' </summary>
    Public Function getTableIDfromName(ByVal tableName As String) As Integer Implements simplyTouchDAO.getTableIDfromName
        Dim command As New SqlCommand("Select top 1 tableNumber from tableRename where tableName = '" & tableName.Replace("'", "''") & "'", DBConnection)
        Dim reader As SqlDataReader
        Dim theID As Integer

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                theID = reader("tableNumber")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return theID
    End Function

    ''' <summary>
    ''' Lists voucher payments taken on this drawer since startingDate for shown orders, labelled
    ''' with the order's notes and the payment time. Consecutive rows with the same notes and
    ''' exactly the same payment time are merged into one line with their amounts added.
    ''' </summary>
    Public Function getVouchersRedeemed(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getVouchersRedeemed
        Dim t_query As String
        t_query = ""

        t_query = "SELECT (Select t_orderNotes from orders O where O.t_orderID = P.t_orderID) as tableName, [t_orderID], t_paid, t_datePaid FROM [payments] P where t_datePaid >= @startingDate and t_paymentMethod = 'Voucher' and (cashDrawer = '' or cashDrawer = @cashDrawer) and t_orderID in (select t_orderID from orders where t_show = 1 and t_date >= @startingDate) order by t_orderID ASC"

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim completedPayments As New List(Of DTO.Printing.printTillBalanceDTO)
        Dim lastTable As String
        lastTable = String.Empty

        Dim previousPaymentDate As Date
        previousPaymentDate = Now()
        Dim timeDifference As TimeSpan

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim theOrder As New DTO.Printing.printTillBalanceDTO
                theOrder.PaymentTypeProperty = reader("tableName") & " at " & CDate(reader("t_datePaid")).ToString("hh:mm tt")
                theOrder.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_paid")))

                timeDifference = CDate(reader("t_datePaid")) - previousPaymentDate
                ' Example: two voucher payments of 10 and 5 for notes 'Table 5', both paid at
                ' 12:03:10, give one line 'Table 5 at 12:03 PM' showing $15.00. The previous
                ' line's currency text is parsed back with CDbl, added to, and formatted again.
                If lastTable = reader("tableName") And timeDifference.TotalSeconds = 0 Then
                    Dim debit As DTO.Printing.printTillBalanceDTO
                    debit = completedPayments(completedPayments.Count - 1)
                    debit.ExpectedProperty = CDbl(debit.ExpectedProperty) + CDbl(reader("t_paid"))
                    completedPayments(completedPayments.Count - 1).ExpectedProperty = String.Format("{0:C}", CDbl(completedPayments(completedPayments.Count - 1).ExpectedProperty))
                Else
                    completedPayments.Add(theOrder)
                End If
                ' Updated after each row, so the next row is compared only with the row just
                ' before it. ORDER BY t_orderID places payments for the same order next to each
                ' other.
                lastTable = reader("tableName")
                previousPaymentDate = reader("t_datePaid")
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return completedPayments
    End Function

    ''' <summary>
    ''' Builds a discount report for this drawer since startingDate. It uses shown orders with a
    ''' positive discount, a note containing 'By: ', and at least one payment on this drawer. Notes
    ''' with nothing after their first '::' are dropped, and consecutive entries with identical
    ''' labels are then totalled into one line each.
    ''' </summary>
    Public Function getENTReport(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getENTReport
        Dim personTotal As Double
        Dim t_query As String
        t_query = "Select t_date, t_orderID, t_discount, t_orderNotes, t_discount_note from orders"
        t_query += vbNewLine & "where t_show = 1 and t_discount_note <> '' and t_discount > 0 and t_date >= @startingDate"
        t_query += vbNewLine & "and t_orderID in (select t_orderID from payments where (cashDrawer = '' or cashDrawer = @cashDrawer)) and t_discount_note like '%By: %' order by t_orderID asc"

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim printList As New List(Of DTO.Printing.printTillBalanceDTO)
        Dim debits As New List(Of DTO.Printing.printTillBalanceDTO)

        Dim beforeBracket As Integer
        Dim afterBracket As Integer

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read()
                Dim theCredit As New DTO.Printing.printTillBalanceDTO
                theCredit.PaymentTypeProperty = reader("t_orderID") & ", " & reader("t_discount_note")
                theCredit.ExpectedProperty = String.Format("{0:C}", CDbl(reader("t_discount")))

                ' Keeps the note only if text follows the first '::' once trimmed. Example: 'By:
                ' Sam ::' has length 10 with '::' at 8, so 10 - (8 + 2) = 0 and it is dropped.
                ' 'By: Sam :: staff' has length 16 and is kept with 6. With no '::', IndexOf gives
                ' -1, so any note longer than one character is kept.
                beforeBracket = reader("t_discount_note").ToString.Trim.Length
                afterBracket = reader("t_discount_note").ToString.Trim.IndexOf("::") + 2

                If beforeBracket - afterBracket > 0 Then
                    debits.Add(theCredit)
                End If
            End While


            ' Each label includes the order ID, so only adjacent entries for the same order with
            ' the same note are totalled together. Each change of label writes out the previous
            ' group's total as one line.
            Dim lastPerson As String
            lastPerson = ""
            For w As Integer = 0 To debits.Count - 1
                If w = 0 Then
                    lastPerson = debits(w).PaymentTypeProperty
                    personTotal += CDbl(debits(w).ExpectedProperty)
                Else
                    If debits(w).PaymentTypeProperty <> lastPerson Then
                        Dim theCoupon As New DTO.Printing.printTillBalanceDTO
                        theCoupon.PaymentTypeProperty = lastPerson
                        theCoupon.ExpectedProperty = String.Format("{0:C}", personTotal)
                        printList.Add(theCoupon)

                        lastPerson = debits(w).PaymentTypeProperty
                        personTotal = CDbl(debits(w).ExpectedProperty)
                    Else
                        lastPerson = debits(w).PaymentTypeProperty
                        personTotal += CDbl(debits(w).ExpectedProperty)
                    End If
                End If
            Next
            ' Writes out the last group. When debits is empty, personTotal stays 0 and nothing is
            ' added.
            If personTotal > 0 Then
                Dim theCoupon As New DTO.Printing.printTillBalanceDTO
                theCoupon.PaymentTypeProperty = lastPerson
                theCoupon.ExpectedProperty = String.Format("{0:C}", personTotal)
                printList.Add(theCoupon)
            End If


        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return printList
    End Function

    ''' <summary>
    ''' Lists orders deleted since startingDate whose order is hidden (t_show = 0) and has a payment
    ''' on this drawer. Each appears as 'staff (orderID)' with the order's time. The right join
    ''' keeps every deletedOrders row, but the t_date filter refers to A's column and drops rows
    ''' with no matching order, so only matched rows remain.
    ''' </summary>
    Public Function getDeletedReport(startingDate As String) As List(Of DTO.Printing.printTillBalanceDTO) Implements simplyTouchDAO.getDeletedReport
        Dim t_query As String
        ' A NULL staff name shows as '-- unknown --'.
        t_query = "Select A.t_date, B.orderID, isnull(B.t_staffName, '-- unknown --') As deletedBy from"
        t_query += vbNewLine & "(Select t_staffString, t_orderID, t_date from orders where t_show = 0 and t_orderID in (select t_orderID from payments where (cashDrawer = '' or cashDrawer = @cashDrawer))) A "
        t_query += vbNewLine & "right join (select orderID, t_staffName from deletedOrders where t_date >= @startingDate) B on A.t_orderID = B.orderID where t_date is not null order by A.t_orderID asc"

        Dim command As New SqlCommand(t_query, DBConnection)
        command.Parameters.AddWithValue("@cashDrawer", If(Common.Constants.optionsDTO.T_cashDrawerProperty, String.Empty))
        command.Parameters.AddWithValue("@startingDate", If(startingDate, String.Empty))
        Dim reader As SqlDataReader

        Dim deletedOrders As New List(Of DTO.Printing.printTillBalanceDTO)
        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                Dim theDeleted As New DTO.Printing.printTillBalanceDTO
                theDeleted.PaymentTypeProperty = reader("deletedBy") & " (" & reader("orderID") & ")"
                ' In this report ExpectedProperty carries the time text rather than an amount.
                theDeleted.ExpectedProperty = CDate(reader("t_date")).ToString("hh:mm tt")
                deletedOrders.Add(theDeleted)
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try

        Return deletedOrders
    End Function

    ''' <summary>
    ''' Returns one text line per shown order that still owes more than 0.5 after its discount and
    ''' all payments except those by Account, sorted by order notes. Returns an empty string when
    ''' there are none.
    ''' </summary>
    Public Function returnAllOpenOrders() As String Implements simplyTouchDAO.returnAllOpenOrders
        Dim t_query As String
        t_query = ""
        t_query += vbNewLine & "Select A.t_orderNotes, A.t_orderID, (A.t_orderTotal - isnull(B.totalPaid, 0)) as totalRemaining, A.t_date from"
        t_query += vbNewLine & " ("
        t_query += vbNewLine & vbTab & "Select t_orderID, CAST(t_orderNotes as varchar(250)) as t_orderNotes, (t_orderTotal-t_discount) as t_orderTotal, t_date"
        t_query += vbNewLine & vbTab & "from orders where t_show = 1"
        t_query += vbNewLine & " ) A"
        t_query += vbNewLine & " left join"
        t_query += vbNewLine & " ("
        t_query += vbNewLine & vbTab & "Select t_orderID, sum(t_paid) as totalPaid from payments where t_orderID in (Select t_orderID from orders where t_show = 1)"
        t_query += vbNewLine & vbTab & "and t_paymentMethod <> 'Account' group by t_orderID"
        t_query += vbNewLine & " ) B"
        t_query += vbNewLine & " on A.t_orderID = B.t_orderID"
        ' Example: a total of 40 with a discount of 5 and 30 paid in cash leaves 5 and is listed;
        ' with 34.60 paid it leaves 0.40 and is not. Orders with no payments get totalPaid 0
        ' through the left join and isnull.
        t_query += vbNewLine & " where (A.t_orderTotal - isnull(B.totalPaid, 0)) > 0.5"
        t_query += vbNewLine & " order by A.t_orderNotes ASC"

        Dim command As New SqlCommand(t_query, DBConnection)
        Dim reader As SqlDataReader
        Dim t_returnString As String
        t_returnString = String.Empty

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()
            While reader.Read()
                ' Each line reads 'notes (id): Remaining: amount - dd MMM, yyyy' and ends with a
                ' newline, so the whole string ends with one too.
                t_returnString += reader("t_orderNotes") & " (" & reader("t_orderID") & "): Remaining: " & String.Format("{0:C}", CDbl(reader("totalRemaining"))) & " - " & Format(reader("t_date"), "dd MMM, yyyy") & vbNewLine
            End While
        Catch ex As Exception

        Finally
            command.Connection.Close()
        End Try


        Return t_returnString
    End Function


    ''' <summary>
    ''' Loads the options, invoice details, other settings, and the eight printer labels and display
    ''' flags into Common.Constants in one query. It also fills the printer and drawer names from
    ''' the registry. It sets the drawer name that the till and report queries filter on, so it must
    ''' run before them. Returns 1; on a database failure it ends the application instead.
    ''' </summary>
    Public Function setAllSettings() As Integer Implements simplyTouchDAO.setAllSettings

        Dim t_query As String
        t_query = ""
        t_query += " Select A.*, B.*, C.*, D.* From"
        t_query += " (SELECT top 1 '1' as theID, isnull(t_isTakeOut, '0') as t_isTakeOut, isnull([isPCEftpos], '0') as isPCEftpos, isnull([customerDisplay], '0') as customerDisplay, isnull([reLogout], '0') as reLogout,isnull([PopulateCart], '0') as PopulateCart,isnull([alwaysPrint], '0') as alwaysPrint,isnull([staffDiscountNote], '0') as staffDiscountNote,isnull([isTyro], '0') as [isTyro],isnull([t_pass], '') as [t_pass],isnull([stockReminder], '0') as [stockReminder],isnull([outOfStockReminder], '0') as [outOfStockReminder],isnull([printer], '0') as [printer] FROM [options] order by ID desc) A,"
        t_query += " (SELECT top 1 '1' as theID, isnull([t_businessName], '') as [t_businessName],isnull([t_abn], '') as [t_abn],isnull([t_address], '') as [t_address],isnull([t_phone], '') as [t_phone],isnull([posType], '0') as [posType],isnull([t_school], '') as [t_school] FROM [simplyTouch]) B,"
        t_query += " (SELECT top 1 '1' as theID, isnull(t_page_1, '1') as t_page_1, isnull(t_page_2, '2') as t_page_2, isnull(t_page_3, '3') as t_page_3, isnull(t_page_4, '4') as t_page_4, t_font,t_cash_drawer,t_inside,t_outside,t_upstairs,t_downstairs,t_orderOrTakeaway FROM otherSettings order by ID desc) C,"
        ' A, B and C each yield at most one row, and D yields one row per printer label. Joining
        ' all four on the constant theID '1' repeats the settings on every printer row, and if any
        ' part has no rows the join is empty.
        t_query += " (SELECT '1' as theID, t_name, isDisplay FROM [printerNames]) D"
        t_query += " where A.theID = B.theID and A.theID = C.theID and A.theID = D.theID"

        Dim command As New SqlCommand(t_query, DBConnection)
        Dim reader As SqlDataReader

        Dim theList As New List(Of String)
        Dim theSettingsTotal As Integer
        theSettingsTotal = 0
        Dim printerNames As New List(Of String)
        Dim isPrinterDisplay As New List(Of Integer)

        ' The shared settings objects are replaced before the query runs. If no row comes back,
        ' they stay as fresh, unfilled objects.
        Common.Constants.optionsDTO = New DTO.SimplyTouchForTakeaway.optionsDTO
        Common.Constants.invoiceDTO = New DTO.SimplyTouchForTakeaway.invoiceDTO
        Common.Constants.otherSettings = New DTO.SimplyTouchForTakeaway.otherSettingsDTO
        Common.Constants.printerNames = New List(Of String)
        Common.Constants.isPrinterDisplay = New List(Of Integer)

        Try
            command.Connection.Open()
            reader = command.ExecuteReader()

            While reader.Read
                ' The settings columns are the same on every joined row, so they are copied only
                ' from the first.
                If theSettingsTotal = 0 Then
                    Try
                        Common.Constants.optionsDTO.outOfStockReminderProperty = reader("outOfStockReminder")
                        Common.Constants.optionsDTO.stockReminderProperty = reader("stockReminder")
                        Common.Constants.optionsDTO.t_passProperty = reader("t_pass")
                        Common.Constants.optionsDTO.isTyroProperty = reader("isTyro")
                        Common.Constants.optionsDTO.staffDiscountNoteProperty = reader("staffDiscountNote")
                        Common.Constants.optionsDTO.alwaysPrintProperty = reader("alwaysPrint")
                        Common.Constants.optionsDTO.reLogoutProperty = reader("reLogout")
                        Common.Constants.optionsDTO.customerDisplayProperty = reader("customerDisplay")
                        Common.Constants.optionsDTO.isPCEftposProperty = reader("isPCEftpos")
                        Common.Constants.optionsDTO.t_isTakeoutProperty = reader("t_isTakeOut")

                        printerNames = getPrinterNames()
                        Common.Constants.optionsDTO.T_printerNameProperty = printerNames(0).ToString
                        Common.Constants.optionsDTO.T_sentToPrinterBarProperty = printerNames(1).ToString
                        Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty = printerNames(2).ToString
                        Common.Constants.optionsDTO.T_cashDrawerProperty = printerNames(3).ToString
                        Common.Constants.optionsDTO.t_printerAProperty = printerNames(4).ToString
                        Common.Constants.optionsDTO.t_printerBProperty = printerNames(5).ToString
                        Common.Constants.optionsDTO.t_printerCProperty = printerNames(6).ToString
                        Common.Constants.optionsDTO.t_printerDProperty = printerNames(7).ToString
                        Common.Constants.optionsDTO.t_printerEProperty = printerNames(8).ToString
                    Catch ex As Exception
                        frmError.lblError.Text = "There was an error getting your settings." & vbNewLine & vbNewLine & "Please make sure your 'server' software is up to date (all ELRODEX POS copies must be using " & vbNewLine & "same version)."
                        frmError.ShowDialog()
                        ' Seven option fields are reset here. reLogout, customerDisplay and
                        ' isPCEftpos keep whatever the partial read left in them.
                        Common.Constants.optionsDTO.outOfStockReminderProperty = 0
                        Common.Constants.optionsDTO.stockReminderProperty = 0
                        Common.Constants.optionsDTO.t_passProperty = ""
                        Common.Constants.optionsDTO.isTyroProperty = 0
                        Common.Constants.optionsDTO.staffDiscountNoteProperty = 0
                        Common.Constants.optionsDTO.alwaysPrintProperty = 0
                        Common.Constants.optionsDTO.t_isTakeoutProperty = 0

                        printerNames = getPrinterNames()
                        Common.Constants.optionsDTO.T_printerNameProperty = printerNames(0).ToString
                        Common.Constants.optionsDTO.T_sentToPrinterBarProperty = printerNames(1).ToString
                        Common.Constants.optionsDTO.T_sentToPrinterPizzaProperty = printerNames(2).ToString
                        Common.Constants.optionsDTO.T_cashDrawerProperty = printerNames(3).ToString
                        Common.Constants.optionsDTO.t_printerAProperty = printerNames(4).ToString
                        Common.Constants.optionsDTO.t_printerBProperty = printerNames(5).ToString
                        Common.Constants.optionsDTO.t_printerCProperty = printerNames(6).ToString
                        Common.Constants.optionsDTO.t_printerDProperty = printerNames(7).ToString
                        Common.Constants.optionsDTO.t_printerEProperty = printerNames(8).ToString
                    End Try

                    ' Placeholders that remain if reading the invoice columns fails. The inner
                    ' Catch leaves them in place for any field not yet read.
                    Common.Constants.invoiceDTO.t_businessNameProperty = "Database Error"
                    Common.Constants.invoiceDTO.t_addressProperty = "Database Error"
                    Common.Constants.invoiceDTO.t_abnProperty = "Database Error"
                    Common.Constants.invoiceDTO.t_phoneProperty = "Database Error"
                    Common.Constants.invoiceDTO.t_schoolProperty = "Database Error"

                    Try
                        Common.Constants.invoiceDTO.t_businessNameProperty = reader("t_businessName")
                        Common.Constants.invoiceDTO.t_addressProperty = reader("t_address")
                        Common.Constants.invoiceDTO.t_abnProperty = reader("t_abn")
                        Common.Constants.invoiceDTO.t_phoneProperty = reader("t_phone")
                        Common.Constants.invoiceDTO.t_schoolProperty = reader("t_school")
                    Catch ex As Exception

                    End Try


                    ' The same defaults as getOtherSettings, kept when the columns cannot be read.
                    Common.Constants.otherSettings.IDProperty = 1
                    Common.Constants.otherSettings.t_fontProperty = 12
                    Common.Constants.otherSettings.t_cash_drawerProperty = 1
                    Common.Constants.otherSettings.t_orderOrTakeawayProperty = 0
                    Common.Constants.otherSettings.t_insideProperty = "Inside"
                    Common.Constants.otherSettings.t_outsideProperty = "Outside"
                    Common.Constants.otherSettings.t_upstairsProperty = "Upstairs"
                    Common.Constants.otherSettings.t_downstairsProperty = "Downstairs"
                    Common.Constants.otherSettings.t_page_1Property = "1"
                    Common.Constants.otherSettings.t_page_2Property = "2"
                    Common.Constants.otherSettings.t_page_3Property = "3"
                    Common.Constants.otherSettings.t_page_4Property = "4"

                    Try
                        Common.Constants.otherSettings.IDProperty = 1
                        Common.Constants.otherSettings.t_cash_drawerProperty = reader("t_cash_drawer")
                        Common.Constants.otherSettings.t_downstairsProperty = reader("t_downstairs")
                        Common.Constants.otherSettings.t_fontProperty = reader("t_font")
                        Common.Constants.otherSettings.t_insideProperty = reader("t_inside")
                        Common.Constants.otherSettings.t_orderOrTakeawayProperty = reader("t_orderOrTakeaway")
                        Common.Constants.otherSettings.t_outsideProperty = reader("t_outside")
                        Common.Constants.otherSettings.t_upstairsProperty = reader("t_upstairs")
                        Common.Constants.otherSettings.t_page_1Property = reader("t_page_1")
                        Common.Constants.otherSettings.t_page_2Property = reader("t_page_2")
                        Common.Constants.otherSettings.t_page_3Property = reader("t_page_3")
                        Common.Constants.otherSettings.t_page_4Property = reader("t_page_4")
                    Catch ex As Exception

                    End Try
                End If

                ' Each joined row adds one printer label and one flag, so both lists follow the
                ' order in which D returns its rows.
                theList.Add(reader("t_name"))
                isPrinterDisplay.Add(reader("isDisplay"))
                theSettingsTotal += 1
            End While

            ' Any count other than exactly eight labels is replaced by eight empty names, so
            ' callers can index 0 to 7.
            If theList.Count <> 8 Then
                theList = New List(Of String)
                theList.Add("")
                theList.Add("")
                theList.Add("")
                theList.Add("")
                theList.Add("")
                theList.Add("")
                theList.Add("")
                theList.Add("")
                Common.Constants.printerNames = theList
            Else
                Common.Constants.printerNames = theList
            End If

            ' The display flags get the same treatment: anything other than eight becomes eight
            ' zeros.
            If isPrinterDisplay.Count <> 8 Then
                isPrinterDisplay = New List(Of Integer)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                isPrinterDisplay.Add(0)
                Common.Constants.isPrinterDisplay = isPrinterDisplay
            Else
                Common.Constants.isPrinterDisplay = isPrinterDisplay
            End If

        Catch ex As Exception
            ' Runs on any failure outside the inner Try blocks, including a connection that fails
            ' to open. It shows this dialog and then the raw exception text, after which End stops
            ' the application at once.
            frmError.lblError.Text = "There was an error connecting to your MAIN POS." & vbNewLine & vbNewLine & "There are some likely causes:" & vbNewLine & "- Main POS is turned OFF or not connected to the Network." & vbNewLine & "- This POS is not connected to the Network and/or Wireless." & vbNewLine & "- Your Main POS has changed IP Address."
            frmError.ShowDialog()
            MsgBox(ex.Message)
            End
        Finally
            command.Connection.Close()
        End Try
        Return 1
    End Function

    ''' <summary>
    ''' Deletes the floorMapName row with this nickname; the floorMapDetails rows stored under its
    ''' ID are not removed by this statement. Returns the rows deleted, or 0 on a SqlException.
    ''' </summary>
    Public Function deleteFloorMap(ByVal mapName As String) As Integer Implements simplyTouchDAO.deleteFloorMap
        deleteFloorMap = False

        Dim command As New SqlCommand
        command.CommandText = "delete from floorMapName where t_nickname = '" + Replace(mapName, "'", "''") + "'"

        command.Connection = DBConnection

        Try
            DBConnection.Open()
            deleteFloorMap = command.ExecuteNonQuery()
        Catch e As SqlException
            ' Note that the Message returned by SQL Server does not 
            ' contain line numbers. If you need line numbers, you must 
            ' parse the Errors collection belonging to the exception
            ' returned from the Command object. 
        Finally
            command.Connection.Close()
        End Try

    End Function
End Class
End Namespace
