' Builds the text used on printouts: the lines of a customer owings report, kitchen label text
' wrapped and capitalised word by word, a phrase for elapsed minutes, a bracketed list of flagged
' P positions, and a product weight read through a dialog. Each function works only from its
' arguments, except two. printCustomerReport loads its rows from the customer DAO. getWeight
' shares state with frmGetWeight through the shared weightProduct and weightTotal fields.
' getWeight clears those fields, shows the dialog modally, and builds its result from whatever
' values the fields hold once the dialog closes.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Management
Imports System.Media
Imports System.ServiceModel
Imports ADODB
Imports JALRATIX.Common
Imports JALRATIX.DAO.Printing
Imports JALRATIX.DTO.Kitchen
Imports JALRATIX.DTO.Printing
Imports JALRATIX.DTO.Tills
Imports JALRATIX.Utils
Namespace Common
Partial Public Class mainFunctions
    ''' <summary>
    ''' Returns the report as an ordered list of strings, one per block. allCustomers only picks the
    ''' title and column header: zero gives the all-customers heading, and any other value gives a
    ''' statement heading built from customerName in upper case. Both cases load the same owings
    ''' rows from getCustomerOwings.
    ''' </summary>
    Public Shared Function printCustomerReport(allCustomers As Integer, customerName As String) As List(Of String)

        Dim allStatements As New List(Of String)


        Dim thisOrderSmall As New DTO.Printing.printOrderSmallDTO
        'set business name and required header information
        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_businessNameProperty)
        allStatements.Add(JALRATIX.Common.Constants.invoiceDTO.t_addressProperty)
        allStatements.Add("")
        ' Only the exact value 0 selects the all-customers heading. Negative and positive values
        ' both fall through to the named statement heading.
        If allCustomers = 0 Then
            allStatements.Add("All Customers")
            allStatements.Add("Customer                                                 Total Owings")
        Else
            allStatements.Add("Statement for: " + UCase(customerName))
            allStatements.Add("Full Name                                                 Total Owings")
        End If
        allStatements.Add("========                                                ==========")

        Dim thisReportViewList As New List(Of DTO.Printing.printTillBalanceDTO)

        Dim productAdd As New JALRATIX.DAO.Customer.CustomerDAOImpl
        ' Each row provides a name in PaymentTypeProperty, an amount in ExpectedProperty, and the
        ' report total in t_totalProperty.
        thisReportViewList = productAdd.getCustomerOwings()

        'add the sales totals
        Dim ordertypes As String = ""
        Dim prices As String = ""
        ' Names and amounts go into two separate strings with matching entries in the same row
        ' order, so the nth name pairs with the nth amount. With no rows, both strings stay empty
        ' apart from the total section appended below.
        For d = 0 To thisReportViewList.Count - 1
            ' VB string literals have no escape sequences, so "\r\n" adds the four characters
            ' backslash, r, backslash, n, not a line break. Whatever prints these strings receives
            ' them unchanged.
            ordertypes = ordertypes + thisReportViewList.Item(d).PaymentTypeProperty + "\r\n"
            ' The {0:C} format uses the current culture's currency symbol and decimal rules.
            prices = prices + String.Format("{0:C}", thisReportViewList.Item(d).ExpectedProperty) + "\r\n"
        Next
        ordertypes = ordertypes + "\r\n\r\n============="
        ' The grand total comes from the first row only.
        ' An empty result shows a zero total.
        ordertypes = ordertypes + "\r\nTOTAL: " + String.Format("{0:C}", If(thisReportViewList.Count > 0, thisReportViewList.Item(0).t_totalProperty, 0)) 'grand total
        ordertypes = ordertypes + "\r\n============="

        ' The amounts block goes into the list before the names block, which also carries the
        ' TOTAL lines. A consumer that places columns by list position depends on this order.
        allStatements.Add(prices)
        allStatements.Add(ordertypes)

        Return allStatements
    End Function
    ''' <summary>
    ''' Capitalises the first letter of each space-separated word, leaves the rest of each word as
    ''' it is, and ends every word with one space. Input of 26 characters or fewer becomes a single
    ''' line. Longer input is cut into fixed character windows: 0 to 25 for the first line, then
    ''' windows of 22 characters each, up to index 201. The lines are joined with CR LF.
    ''' </summary>
    Public Shared Function shrinkLabelKitchen(initialText As String) As String
        Dim finalStr As String = ""
        ' In VB, a Nothing string compares equal to "", so both Nothing and empty input return "".
        If Not initialText = "" Then
            If initialText.Length > 26 Then
                'line 1
                Dim line1 As String = ""
                ' curStr is not reset between windows. A word that starts in one window and ends
                ' in the next is written whole onto the line of the window where it ends.
                Dim curStr As String = ""
                ' No end-of-text check is needed in this window, because the length test above
                ' guarantees that indexes 0 to 25 exist. A word still open at index 25 is carried
                ' into the next window.
                For a = 0 To 25
                    If initialText.Substring(a, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line1 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(a, 1)
                    End If
                Next
                'line 2
                Dim line2 As String = ""
                For z = 26 To 47
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    ' A run of several spaces produces empty curStr values, and the Trim check
                    ' skips them, so the spaces collapse to the single space added after each
                    ' word.
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line2 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    ' The text has no trailing space to end the last word, so the word is flushed
                    ' here when the final index is reached. The loop then stops.
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line2 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 3
                Dim line3 As String = ""
                For z = 48 To 69
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line3 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line3 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 4
                Dim line4 As String = ""
                For z = 70 To 91
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line4 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line4 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 5
                Dim line5 As String = ""
                For z = 92 To 113
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line5 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line5 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 6
                Dim line6 As String = ""
                For z = 114 To 135
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line6 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line6 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 7
                Dim line7 As String = ""
                For z = 136 To 157
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line7 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line7 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 8
                Dim line8 As String = ""
                For z = 158 To 179
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line8 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line8 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                'line 9
                Dim line9 As String = ""
                ' This is the last window. Characters after index 201 are never read, and a word
                ' still open at index 201 is not added to any line.
                For z = 180 To 201
                    If z > initialText.Length - 1 Then
                        Exit For
                    End If
                    If initialText.Substring(z, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            line9 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(z, 1)
                    End If
                    If z = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            line9 += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next

                ' A line stays empty when no word ends inside its window, for example while one
                ' long word spans the window. Such lines are skipped, so no blank lines appear
                ' between the written lines.
                finalStr = line1
                If line2.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line2
                End If
                If line3.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line3
                End If
                If line4.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line4
                End If
                If line5.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line5
                End If
                If line6.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line6
                End If
                If line7.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line7
                End If
                If line8.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line8
                End If
                If line9.Length > 0 Then
                    finalStr = finalStr + vbCrLf + line9
                End If
                'if the string is smaller
            Else
                ' Short input is processed as one window over the whole string, using the same
                ' word rules as the long branch.
                Dim curStr As String = ""

                Dim finalString As String = ""
                For a = 0 To initialText.Length - 1
                    If initialText.Substring(a, 1) = " " Then
                        If Not Trim(curStr) = "" Then
                            finalString += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        curStr = ""
                    Else
                        curStr = curStr + initialText.Substring(a, 1)
                    End If
                    If a = initialText.Length - 1 Then
                        If Not Trim(curStr) = "" Then
                            finalString += UCase(curStr.Substring(0, 1)) + curStr.Substring(1, curStr.Length - 1) + " "
                        End If
                        Exit For
                    End If
                Next
                finalStr = finalString
            End If
        End If
        Return finalStr
    End Function
    ''' <summary>
    ''' Converts a count of minutes into text such as "1 Day 1 Hour and 5 Minutes ago.". It takes
    ''' whole days first, then whole hours from the remainder, and the leftover minutes are always
    ''' written. If an exception occurs, it is swallowed and the text built so far is returned.
    ''' </summary>
    Public Function returnCompleteTime(theMinutes As Integer) As String
        Dim returnTime As String = ""
        Try
            Dim days As String = 0
            Dim hours As String = 0
            Dim minutes As String = 0

            ' days and hours are Strings that hold numbers and are used in arithmetic through
            ' implicit conversion, which needs Option Strict Off. The whole part is the text of
            ' calc before the decimal point. calc is rounded down, so it holds no point.
            Dim calc As Double = Math.Floor(theMinutes / 1440)
            ' Example: 1505 minutes gives calc = Floor(1.045) = 1, so days is 1 and 1440 minutes
            ' are removed, leaving 65. For input under 1440, including negative input, this step
            ' is skipped and days stays 0.
            If calc > 0 Then
                If calc.ToString.IndexOf(".") = -1 Then
                    days = calc
                Else
                    days = calc.ToString.Substring(0, calc.ToString.IndexOf("."))
                End If
                ' From here on, theMinutes holds only the minutes that remain after whole days are
                ' removed. The hours step below relies on this.
                theMinutes = theMinutes - ((days) * 1440)
            End If
            ' Continuing the example, 65 minutes gives one hour and leaves 5 minutes, so the
            ' result is "1 Day 1 Hour and 5 Minutes ago.". 1445 minutes has no hour part and gives
            ' "1 Day 5 Minutes ago.".
            calc = Math.Floor(theMinutes / 60)
            If calc > 0 Then
                If calc.ToString.IndexOf(".") = -1 Then
                    hours = calc
                Else
                    hours = calc.ToString.Substring(0, calc.ToString.IndexOf("."))
                End If
                theMinutes = theMinutes - ((hours) * 60)
            End If

            ' Each unit uses the singular word only when its count is exactly 1. A unit with a
            ' count of zero is left out entirely.
            If days > 0 Then
                If days = 1 Then
                    returnTime = days & " Day "
                Else
                    returnTime = days & " Days "
                End If
            End If

            ' The word "and" comes only after the hours part. With days but no hours, the minutes
            ' follow the day text directly.
            If hours > 0 Then
                If hours = 1 Then
                    returnTime = returnTime + hours & " Hour and "
                Else
                    returnTime = returnTime + hours & " Hours and "
                End If
            End If

            ' The minutes part is always present, even when it is zero or negative. For example,
            ' -5 gives "-5 Minutes ago." and 1440 gives "1 Day 0 Minutes ago.".
            If theMinutes = 1 Then
                returnTime = returnTime & theMinutes & " Minute ago."
            Else
                returnTime = returnTime & theMinutes & " Minutes ago."
            End If

        Catch ex As Exception

        End Try
        Return returnTime
    End Function
    ''' <summary>
    ''' Turns a list of flags into text such as "(P1 - P3)". Index i maps to label P(i+1), and only
    ''' a value of exactly 1 counts as set. The list must contain at least 20 items, or Item raises
    ''' an out-of-range exception. Items beyond index 19 are ignored.
    ''' </summary>
    Public Shared Function returnCompletePtable(allPs As List(Of Integer)) As String
        Dim finalReturn As String = ""
        ' written changes from 0 to 1 at the first label written. After that, every later label
        ' gets a " - " separator in front of it.
        Dim written As Integer = 0
        finalReturn = finalReturn + "("

        ' Example: flags 1,0,1 followed by zeros produce "(P1 - P3)". A value of 2 at any index is
        ' treated the same as 0.
        If allPs.Item(0) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P1"
                written = 1
            Else
                finalReturn = finalReturn + " - P1"
            End If
        End If

        If allPs.Item(1) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P2"
                written = 1
            Else
                finalReturn = finalReturn + " - P2"
            End If
        End If

        If allPs.Item(2) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P3"
                written = 1
            Else
                finalReturn = finalReturn + " - P3"
            End If
        End If
        If allPs.Item(3) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P4"
                written = 1
            Else
                finalReturn = finalReturn + " - P4"
            End If
        End If
        If allPs.Item(4) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P5"
                written = 1
            Else
                finalReturn = finalReturn + " - P5"
            End If
        End If
        If allPs.Item(5) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P6"
                written = 1
            Else
                finalReturn = finalReturn + " - P6"
            End If
        End If
        If allPs.Item(6) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P7"
                written = 1
            Else
                finalReturn = finalReturn + " - P7"
            End If
        End If
        If allPs.Item(7) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P8"
                written = 1
            Else
                finalReturn = finalReturn + " - P8"
            End If
        End If
        If allPs.Item(8) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P9"
                written = 1
            Else
                finalReturn = finalReturn + " - P9"
            End If
        End If
        If allPs.Item(9) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P10"
                written = 1
            Else
                finalReturn = finalReturn + " - P10"
            End If
        End If
        If allPs.Item(10) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P11"
                written = 1
            Else
                finalReturn = finalReturn + " - P11"
            End If
        End If
        If allPs.Item(11) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P12"
                written = 1
            Else
                finalReturn = finalReturn + " - P12"
            End If
        End If
        If allPs.Item(12) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P13"
                written = 1
            Else
                finalReturn = finalReturn + " - P13"
            End If
        End If
        If allPs.Item(13) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P14"
                written = 1
            Else
                finalReturn = finalReturn + " - P14"
            End If
        End If
        If allPs.Item(14) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P15"
                written = 1
            Else
                finalReturn = finalReturn + " - P15"
            End If
        End If
        If allPs.Item(15) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P16"
                written = 1
            Else
                finalReturn = finalReturn + " - P16"
            End If
        End If
        If allPs.Item(16) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P17"
                written = 1
            Else
                finalReturn = finalReturn + " - P17"
            End If
        End If
        If allPs.Item(17) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P18"
                written = 1
            Else
                finalReturn = finalReturn + " - P18"
            End If
        End If
        If allPs.Item(18) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P19"
                written = 1
            Else
                finalReturn = finalReturn + " - P19"
            End If
        End If
        If allPs.Item(19) = 1 Then
            If written = 0 Then
                finalReturn = finalReturn + "P20"
                written = 1
            Else
                finalReturn = finalReturn + " - P20"
            End If
        End If
        ' When no flag is set, only the brackets are returned, as "()".
        finalReturn = finalReturn + ")"
        Return finalReturn
    End Function
    ''' <summary>
    ''' Asks for a product weight, but only when the scale is enabled. The dialog receives the
    ''' initial weight from the product DAO, along with the name and total passed in. The result is
    ''' read back from shared fields after the dialog closes. With the scale disabled, or with no
    ''' product text entered, the result has an empty Product and a Total of 0.
    ''' </summary>
    Public Shared Function getWeight(productID As Integer, productName As String, productTotal As Double) As DTO.Product.productWeightDTO
        Dim finalReturn As New DTO.Product.productWeightDTO
        Dim initWeightDAO As New DAO.Product.ProductDAOImpl

        Dim hasBeenFound As Integer = 0

        ' Only the exact value 1 turns the scale on. Any other value skips the dialog and returns
        ' the empty result.
        If JALRATIX.Common.Constants.isScaleEnabled = 1 Then
            'populate the frmGetWeight form
            JALRATIX.Common.mainFunctions.weightProduct = ""
            JALRATIX.Common.mainFunctions.weightTotal = 0

            'get initial weight
            frmGetWeight.initialWeight = initWeightDAO.getInitialWeight(productID)
            frmGetWeight.t_productDescription = productName
            frmGetWeight.t_productTotal = productTotal
            ' ShowDialog is modal and returns only after the form closes. This is why the shared
            ' fields can be read immediately afterwards.
            frmGetWeight.ShowDialog()

            ' A weighing counts as found only when weightProduct is non-empty. weightTotal is not
            ' checked: a nonzero total with empty product text is discarded.
            If Not JALRATIX.Common.mainFunctions.weightProduct = "" Then
                hasBeenFound = 1
            End If

        End If

        If hasBeenFound = 1 Then
            ' The product text is returned with a leading CR LF, so a caller that appends it to
            ' existing text places it on a new line.
            finalReturn.Product = vbCrLf + JALRATIX.Common.mainFunctions.weightProduct
            finalReturn.Total = JALRATIX.Common.mainFunctions.weightTotal
        Else
            finalReturn.Product = ""
            finalReturn.Total = 0

        End If

        Return finalReturn
    End Function

End Class
End Namespace
