' Reads the deliveryAddress table to report whether any addresses are stored and to list the
' distinct suburbs for a postcode and the distinct streets for a postcode and suburb. Each method
' runs one command on the connection made in the constructor and closes it in Finally. The two
' lookups filter on the same columns, so a suburb returned for a postcode can be passed back with
' that postcode to get its streets. Neither lookup logs its errors.
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports JALRATIX.DTO.Customer
Imports System.Data.SqlClient

Namespace DAO.Order
    Public Class deliveryAddressDAOImpl : Implements deliveryAddressDAO

        Private DBConnection As SqlConnection
        ''' <summary>
        ''' Da instance of Simply Touch Implementation.
        ''' </summary>
        ''' <remarks></remarks>
        Public errorDAO As New simplyTouchDAOImpl

        Public Sub New()
            DBConnection = New SqlConnection(Common.Constants.dbConnectionString)
        End Sub

        ''' <summary>
        ''' Reads every ID only to find out whether any row exists.
        ''' </summary>
        Function checkIfDeliveryAddressExist() As Integer Implements deliveryAddressDAO.checkIfDeliveryAddressExist
            Dim theQuery As String = "SELECT ID FROM deliveryAddress"
            Dim selectCommand As New SqlCommand(theQuery, DBConnection)
            ' Returns 1 when at least one address is stored and 0 when none is. It also returns 1
            ' if opening or reading throws.
            checkIfDeliveryAddressExist = 0
            Try
                selectCommand.Connection.Open()
                Dim reader As SqlDataReader = selectCommand.ExecuteReader()
                ' The flag is set again for each row, and the loop runs to the end of the result
                ' set.
                While (reader.Read())
                    checkIfDeliveryAddressExist = 1
                End While
            Catch ex As Exception
                checkIfDeliveryAddressExist = 1
            Finally
                selectCommand.Connection.Close()
            End Try
        End Function

        Public Function getSuburbNames(postcode As String) As List(Of String) Implements deliveryAddressDAO.getSuburbNames
            ' DISTINCT gives each suburb once, even when it has many street rows.
            Dim selectQuery As String = "Select distinct(t_suburb) from deliveryAddress where t_postcode = @postcode"
            Dim selectCommand As New SqlCommand(selectQuery, DBConnection)
            ' A Nothing postcode becomes an empty string, which matches only rows whose postcode
            ' is empty.
            selectCommand.Parameters.AddWithValue("@postcode", If(postcode, ""))
            getSuburbNames = New List(Of String)

            ' Errors are discarded. The caller gets the suburbs read before the error, possibly an
            ' empty list, and cannot tell this apart from a postcode with no match.
            Try
                selectCommand.Connection.Open()
                Dim reader As SqlDataReader = selectCommand.ExecuteReader()

                While (reader.Read())
                    getSuburbNames.Add(reader.Item("t_suburb"))
                End While

            Catch ex As Exception
            Finally
                selectCommand.Connection.Close()
            End Try

        End Function

        Public Function getStreetNames(postcode As String, suburbName As String) As List(Of String) Implements deliveryAddressDAO.getStreetNames
            ' Both filters are exact matches, so the suburb must equal the stored value.
            Dim selectQuery As String = "Select distinct(t_street) from deliveryAddress where t_postcode = @postcode and t_suburb = @suburbName"
            Dim selectCommand As New SqlCommand(selectQuery, DBConnection)
            selectCommand.Parameters.AddWithValue("@postcode", If(postcode, ""))
            selectCommand.Parameters.AddWithValue("@suburbName", If(suburbName, ""))
            getStreetNames = New List(Of String)

            ' As in getSuburbNames, an error leaves whatever streets were read, with nothing
            ' logged.
            Try
                selectCommand.Connection.Open()
                Dim reader As SqlDataReader = selectCommand.ExecuteReader()

                While (reader.Read())
                    getStreetNames.Add(reader.Item("t_street"))
                End While

            Catch ex As Exception
            Finally
                selectCommand.Connection.Close()
            End Try

        End Function

    End Class
End Namespace
