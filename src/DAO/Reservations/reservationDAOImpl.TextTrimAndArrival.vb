' Reformats free text into short word-capitalised lines and marks a reservation as arrived in the
' database. doTrimLongText splits text on line feeds and passes each non-blank line to
' shrinkLabel. shrinkLabel capitalises each word and breaks the line into character windows,
' returning pieces joined by vbNewLine. doTrimLongText then splits that output again and rejoins
' every piece with a trailing vbNewLine. tickAsArrived is separate: it runs one update against the
' reservations table over Me.DBConnection and logs SQL errors through errorDAO.
Imports System.Data.SqlClient
Imports JALRATIX.DAO.simplyTouchForTakeaway

Namespace DAO.Reservations
    Partial Public Class reservationDAOImpl
        Implements reservationDAO

        ''' <summary>
        ''' Three passes build the result: split the input into lines, wrap each line with
        ''' shrinkLabel and collect the pieces, then concatenate the pieces. For example, "the quick
        ''' brown fox jumps over the lazy dog" comes back as "The Quick Brown Fox Jumps " and "Over
        ''' The Lazy Dog ", each followed by vbNewLine.
        ''' </summary>
        Function doTrimLongText(ByVal theLongText As String) As String
            Dim sampleText As String = theLongText


            ' Each entry is one input line with any CR before its line feed removed.
            Dim lstAllLine As New List(Of String)
            Dim tmpVal2 As String = ""
            'Identify Paragraph
            For counter = 0 To sampleText.Length - 1
                If sampleText.Substring(counter, 1) = Chr(10) Then
                    If tmpVal2 <> "" Then
                        ' A carriage return just before the line feed is dropped, as in CRLF
                        ' text. Blank lines are skipped because tmpVal2 is still
                        ' empty when their line feed is read.
                        lstAllLine.Add(If(tmpVal2.EndsWith(vbCr), tmpVal2.Substring(0, tmpVal2.Length - 1), tmpVal2))
                    End If
                    tmpVal2 = ""
                Else
                    tmpVal2 = tmpVal2 & sampleText.Substring(counter, 1)
                End If
                ' The last character flushes whatever is pending. If the text ends in a line feed,
                ' this adds an empty string, because tmpVal2 was just reset. That empty entry
                ' later yields nothing from shrinkLabel, so no blank line is output. A final CR
                ' with no line feed after it is kept and becomes part of the last word.
                If counter = sampleText.Length - 1 Then
                    lstAllLine.Add(tmpVal2)
                    Exit For
                End If
            Next

            Dim lstAllLine2 As New List(Of String)
            Dim tmpVal3 As String = ""
            'Identify Paragraph
            For counter = 0 To lstAllLine.Count - 1
                tmpVal2 = ""
                ' shrinkLabel returns its pieces joined by vbNewLine, which is CR followed by LF,
                ' so the LF search below recovers them.
                tmpVal3 = shrinkLabel(lstAllLine(counter).ToString)
                ' Count on a String is the LINQ character count, the same as Length. An empty
                ' result from shrinkLabel skips this loop, so blank lines add nothing.
                For counter2 = 0 To tmpVal3.Count - 1
                    If tmpVal3.Substring(counter2, 1) = Chr(10) Then
                        If tmpVal2 <> "" Then
                            ' Dropping the last character removes the CR that came before this LF.
                            ' An input of "Abc" & vbNewLine & "Def" gives "Abc" here and "Def" at
                            ' the end.
                            lstAllLine2.Add(tmpVal2.Substring(0, tmpVal2.Count - 1))
                        End If
                        tmpVal2 = ""
                    Else
                        tmpVal2 = tmpVal2 & tmpVal3.Substring(counter2, 1)
                    End If
                    ' The last piece has no line break after it, so it is added when the final
                    ' character is read.
                    If counter2 = tmpVal3.Length - 1 Then
                        lstAllLine2.Add(tmpVal2)
                        Exit For
                    End If
                Next
            Next

            ' Every piece is followed by vbNewLine, so non-empty output always ends with a line
            ' break. Empty input gives an empty string.
            Dim theNewLongText As String = String.Empty
            For counter = 0 To lstAllLine2.Count - 1
                theNewLongText += lstAllLine2(counter).ToString + vbNewLine
            Next
            Return theNewLongText
        End Function

        ''' <summary>
        ''' Words are split on single spaces only. Runs of spaces collapse because an empty tmpVal
        ''' is never appended. Each word gets its first character upper-cased, the rest stays as
        ''' typed, and a trailing space is added. "hello world" gives "Hello World ". Text over 28
        ''' characters is also split into lines by character position.
        ''' </summary>
        Public Shared Function shrinkLabel(ByVal initialText As String) As String

            Dim returnValue As String = ""
            ' An empty input skips all work and returns an empty string.
            If initialText <> "" Then
                If initialText.Length > 28 Then
                    Dim tmpAllLine As String = ""
                    Dim tmpVal As String = ""
                    'First Line
                    For counter = 0 To 27
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                ' Only the first character goes through UCase; tmpVal.Substring(1)
                                ' keeps the rest unchanged.
                                tmpAllLine = tmpAllLine + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If
                    Next

                    '28-57
                    Dim tmpAllLine2 As String = ""
                    ' A word belongs to the window where its closing space or the text end falls.
                    ' So this line can hold characters from the previous window and run past 30
                    ' characters. For example, "over" at indices 26-29 goes here whole.
                    For counter = 28 To 57
                        ' Shorter text stops the window early; later windows then find their start
                        ' index past the end and stay empty.
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine2 = tmpAllLine2 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        ' Reaching the last character flushes the final word, since no space
                        ' follows it.
                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine2 = tmpAllLine2 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    '58-87
                    Dim tmpAllLine3 As String = ""
                    For counter = 58 To 87
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine3 = tmpAllLine3 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine3 = tmpAllLine3 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    '88-117
                    Dim tmpAllLine4 As String = ""
                    For counter = 88 To 117
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine4 = tmpAllLine4 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine4 = tmpAllLine4 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    '118-147
                    Dim tmpAllLine5 As String = ""
                    For counter = 118 To 147
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine5 = tmpAllLine5 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine5 = tmpAllLine5 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    '148-177
                    Dim tmpAllLine6 As String = ""
                    For counter = 148 To 177
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine6 = tmpAllLine6 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine6 = tmpAllLine6 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    '178-207
                    Dim tmpAllLine7 As String = ""
                    ' This is the last window. Characters after index 207 are never read, and a
                    ' word still pending in tmpVal when index 207 is passed is not added to any
                    ' line.
                    For counter = 178 To 207
                        If counter > initialText.Length - 1 Then
                            Exit For
                        End If
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine7 = tmpAllLine7 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine7 = tmpAllLine7 + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next

                    ' The first line is always used, even when empty, while later lines are added
                    ' only when non-empty. If the first 28 characters contain no space, the result
                    ' starts with vbNewLine, and doTrimLongText then emits an empty line first.
                    returnValue = tmpAllLine
                    If tmpAllLine2.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine2
                    End If
                    If tmpAllLine3.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine3
                    End If
                    If tmpAllLine4.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine4
                    End If
                    If tmpAllLine5.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine5
                    End If
                    If tmpAllLine6.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine6
                    End If
                    If tmpAllLine7.Length > 0 Then
                        returnValue = returnValue + vbNewLine + tmpAllLine7
                    End If
                Else
                    ' Short text is capitalised word by word on a single line, with no position
                    ' windows.
                    Dim tmpAllLine As String = ""
                    Dim tmpVal As String = ""
                    For counter = 0 To initialText.Length - 1
                        If initialText.Substring(counter, 1) = " " Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine = tmpAllLine + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            tmpVal = ""
                        Else
                            tmpVal = tmpVal & initialText.Substring(counter, 1)
                        End If

                        ' As in the windows above, the final word is flushed at the last
                        ' character.
                        If counter = initialText.Length - 1 Then
                            If Trim(tmpVal) <> "" Then
                                tmpAllLine = tmpAllLine + UCase(tmpVal.Substring(0, 1)) + tmpVal.Substring(1, tmpVal.Length - 1) + " "
                            End If
                            Exit For
                        End If
                    Next
                    returnValue = tmpAllLine
                End If
            End If
            Return returnValue

        End Function
        ''' <summary>
        ''' set the t_isArrived boolean filed to 1
        ''' </summary>
        ''' <param name="bookingID">reservation ID</param>
        ''' <returns>rows affected</returns>
        Public Function tickAsArrived(ByVal bookingID As Integer) As Integer Implements reservationDAO.tickAsArrived

            ' The integer ID is concatenated into the statement text, not passed as a parameter.
            Dim strUpdate As String = "update reservations set t_isArrived = 1 where ID = " & bookingID

            Dim cmd As New SqlCommand()
            cmd.CommandText = strUpdate
            cmd.Connection = Me.DBConnection

            Dim returnValue As Integer

            ' The connection is opened only for this command and closed again in Finally.
            Try
                Me.DBConnection.Open()
                Dim i As Integer = cmd.ExecuteNonQuery()
                returnValue = i
            Catch ex As SqlException
                errorDAO.insertError("I29: " & ex.Message)
            Finally
                ' This closes Me.DBConnection, since the command was given that connection. It
                ' runs whether the update succeeded or failed.
                cmd.Connection.Close()
            End Try

            ' This is 1 when one reservation has this ID, and 0 when none matches or the update
            ' failed.
            Return returnValue

        End Function

    End Class
End Namespace
