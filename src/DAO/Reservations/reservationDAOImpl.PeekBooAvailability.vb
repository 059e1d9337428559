' Checks whether one table already has a given slot taken on a given day, as part of the partial
' reservation data-access class. The caller's ID picks one slot column of reservationTime. The
' query reads that column for every reservation with t_show = 1 on the given year, month, day and
' table. The reader loop stops at the first row holding 1 and returns -1; otherwise it returns 0.
' Exceptions are logged rather than thrown, and the shared DBConnection is opened for each call
' and closed again in the Finally block.
Imports System.Data.SqlClient
Imports JALRATIX.DAO.simplyTouchForTakeaway
Imports Tyro.Integ.DAL

Namespace DAO.Reservations
    Partial Public Class reservationDAOImpl
        Implements reservationDAO

#Region "For peek boo"

        ''' <summary>
        ''' Returns -1 when the slot chosen by ID is 1 in any shown reservation for that date and
        ''' table, else 0. ID maps to columns as 1 t_9_half, 2 t_11, 3 t_12_half, 4 t_14, 5
        ''' t_15_half, 6 t_17, 7 t_18_half, 8 t_10, 9 t_11_half, 10 t_13, 11 t_14_half, 12 t_16, so
        ''' the numbering does not follow the column names.
        ''' </summary>
        Public Function isAvailablePeekBoo(ByVal ID As Integer, ByVal theYear As Integer, ByVal theMonth As Integer, ByVal theDay As Integer, ByVal theTable As Integer) As Integer Implements reservationDAO.isAvailablePeekBoo
            ' For an ID outside 1 to 12 this stays empty, ExecuteReader then throws, the catch
            ' logs it and the function returns 0.
            Dim sql As String = ""
            If ID = 1 Then
                ' The integers are joined in as plain text, so theDay 5 and theTable 3 give "t_day
                ' = 5 and tableID = 3". isNull turns a missing slot value into 0, so the
                ' comparison with 1 below never sees DBNull. The subquery keeps only reservations
                ' with t_show = 1, so reservations with any other t_show value never make the slot
                ' count as taken.
                sql = "Select isNull(t_9_half, 0) as t_9_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 2 Then
                sql = "Select isNull(t_11, 0) as t_11 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 3 Then
                sql = "Select isNull(t_12_half, 0) as t_12_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 4 Then
                sql = "Select isNull(t_14, 0) as t_14 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 5 Then
                sql = "Select isNull(t_15_half, 0) as t_15_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 6 Then
                sql = "Select isNull(t_17, 0) as t_17 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 7 Then
                sql = "Select isNull(t_18_half, 0) as t_18_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 8 Then
                sql = "Select isNull(t_10, 0) as t_10 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 9 Then
                sql = "Select isNull(t_11_half, 0) as t_11_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 10 Then
                sql = "Select isNull(t_13, 0) as t_13 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 11 Then
                sql = "Select isNull(t_14_half, 0) as t_14_half from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            ElseIf ID = 12 Then
                sql = "Select isNull(t_16, 0) as t_16 from [reservationTime] where reservationID in (Select ID from reservations where t_year = " & theYear & " and t_month = " & theMonth & " and t_day = " & theDay & " and tableID = " & theTable & " and t_show = 1)"
            End If


            ' Defaults to 0, which is the result for no rows, for no row equal to 1, and for an
            ' error raised before a match.
            Dim temp As Integer
            Dim myCmd As SqlCommand = New SqlCommand(sql, DBConnection)
            Try
                ' If the shared connection is already open, Open throws, the error is logged and 0
                ' is returned.
                myCmd.Connection.Open()
                Dim r As SqlDataReader = myCmd.ExecuteReader
                ' Only the first row equal to 1 matters, because Exit Do stops reading there. For
                ' ID 2 and rows 0, 1, 0, the loop reads two rows and returns -1.
                Do While r.Read()
                    ' Each branch must read the same column that the matching branch above
                    ' selected. Keep both chains in step when a slot is added or renumbered, or
                    ' the reader lookup fails on a column name the query did not return.
                    If ID = 1 Then
                        If r("t_9_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 2 Then
                        If r("t_11") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 3 Then
                        If r("t_12_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 4 Then
                        If r("t_14") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 5 Then
                        If r("t_15_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 6 Then
                        If r("t_17") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 7 Then
                        If r("t_18_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 8 Then
                        If r("t_10") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 9 Then
                        If r("t_11_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 10 Then
                        If r("t_13") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 11 Then
                        If r("t_14_half") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    ElseIf ID = 12 Then
                        If r("t_16") = 1 Then
                            temp = -1
                            Exit Do
                        End If
                    End If

                Loop
            Catch ex As Exception
                ' The exception is logged with the I26 prefix and not rethrown, so a failed query
                ' gives the same 0 as a free slot unless -1 was set before the failure.
                errorDAO.insertError("I26 " + ex.Message)
            Finally
                ' Runs after both success and failure, so the shared connection is closed before
                ' the next call opens it again.
                myCmd.Connection.Close()
            End Try
            Return temp
        End Function


#End Region

    End Class
End Namespace
