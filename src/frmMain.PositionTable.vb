' Builds a short text listing which of twenty integer flags equal 1. returnPositions puts its
' twenty arguments into a list in order and passes it to returnCompletePtable.
' returnCompletePtable walks indices 0 to 19 and writes the label "P" plus the index plus one for
' each element equal to 1. The labels are joined by " - " and wrapped in parentheses. The result
' is an empty string when no flag is set; otherwise it is prefixed by a line break and six spaces,
' so it starts on a new indented line.
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Argument order decides the labels: P1 goes to index 0 and P20 to index 19, which is the
    ''' mapping returnCompletePtable uses when it names positions.
    ''' </summary>
    Public Function returnPositions(ByVal P1 As Integer, ByVal P2 As Integer, ByVal P3 As Integer, ByVal P4 As Integer, ByVal P5 As Integer, ByVal P6 As Integer, ByVal P7 As Integer, ByVal P8 As Integer, ByVal P9 As Integer, ByVal P10 As Integer, ByVal P11 As Integer, ByVal P12 As Integer, ByVal P13 As Integer, ByVal P14 As Integer, ByVal P15 As Integer, ByVal P16 As Integer, ByVal P17 As Integer, ByVal P18 As Integer, ByVal P19 As Integer, ByVal P20 As Integer)
        Dim ptable As String = ""
        Dim allPs As New System.Collections.Generic.List(Of Integer)

        allPs.Add(P1)
        allPs.Add(P2)
        allPs.Add(P3)
        allPs.Add(P4)
        allPs.Add(P5)
        allPs.Add(P6)
        allPs.Add(P7)
        allPs.Add(P8)
        allPs.Add(P9)
        allPs.Add(P10)
        allPs.Add(P11)
        allPs.Add(P12)
        allPs.Add(P13)
        allPs.Add(P14)
        allPs.Add(P15)
        allPs.Add(P16)
        allPs.Add(P17)
        allPs.Add(P18)
        allPs.Add(P19)
        allPs.Add(P20)

        ' The list always has exactly twenty elements here, so the fixed indices read by
        ' returnCompletePtable are all present.
        ptable = returnCompletePtable(allPs)

        Return ptable

    End Function

    ''' <summary>
    ''' The list needs at least twenty elements, because indices 0 to 19 are read directly and a
    ''' shorter list throws ArgumentOutOfRangeException. Elements past index 19 are ignored. Only
    ''' the exact value 1 selects a position; 0, 2 or negative values leave it out.
    ''' </summary>
    Public Function returnCompletePtable(ByVal allPs As System.Collections.Generic.List(Of Integer)) As String
        Dim ptable As String = ""
        ' Acts as a flag that switches from 0 to 1 when the first label is written, so only later
        ' labels get the " - " separator and the text never starts with one.
        Dim firstPassed As Integer = 0
        ptable &= "("
        ' Each of the twenty blocks has this same shape; the label number is the list index plus
        ' one, and labels appear in ascending index order.
        If allPs(0) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P1"
                firstPassed = 1
            Else
                ptable &= " - P1"
            End If
        End If
        If allPs(1) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P2"
                firstPassed = 1
            Else
                ptable &= " - P2"
            End If
        End If
        If allPs(2) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P3"
                firstPassed = 1
            Else
                ptable &= " - P3"
            End If
        End If
        If allPs(3) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P4"
                firstPassed = 1
            Else
                ptable &= " - P4"
            End If
        End If
        If allPs(4) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P5"
                firstPassed = 1
            Else
                ptable &= " - P5"
            End If
        End If
        If allPs(5) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P6"
                firstPassed = 1
            Else
                ptable &= " - P6"
            End If
        End If
        If allPs(6) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P7"
                firstPassed = 1
            Else
                ptable &= " - P7"
            End If
        End If
        If allPs(7) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P8"
                firstPassed = 1
            Else
                ptable &= " - P8"
            End If
        End If
        If allPs(8) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P9"
                firstPassed = 1
            Else
                ptable &= " - P9"
            End If
        End If
        ' From here the labels have two digits, but the separator and first-label logic are
        ' unchanged.
        If allPs(9) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P10"
                firstPassed = 1
            Else
                ptable &= " - P10"
            End If
        End If
        If allPs(10) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P11"
                firstPassed = 1
            Else
                ptable &= " - P11"
            End If
        End If
        If allPs(11) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P12"
                firstPassed = 1
            Else
                ptable &= " - P12"
            End If
        End If
        If allPs(12) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P13"
                firstPassed = 1
            Else
                ptable &= " - P13"
            End If
        End If
        If allPs(13) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P14"
                firstPassed = 1
            Else
                ptable &= " - P14"
            End If
        End If
        If allPs(14) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P15"
                firstPassed = 1
            Else
                ptable &= " - P15"
            End If
        End If
        If allPs(15) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P16"
                firstPassed = 1
            Else
                ptable &= " - P16"
            End If
        End If
        If allPs(16) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P17"
                firstPassed = 1
            Else
                ptable &= " - P17"
            End If
        End If
        If allPs(17) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P18"
                firstPassed = 1
            Else
                ptable &= " - P18"
            End If
        End If
        If allPs(18) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P19"
                firstPassed = 1
            Else
                ptable &= " - P19"
            End If
        End If
        ' Last position; after this block, firstPassed still being 0 means nothing was selected.
        If allPs(19) = 1 Then
            If firstPassed = 0 Then
                ptable &= "P20"
                firstPassed = 1
            Else
                ptable &= " - P20"
            End If
        End If
        ptable &= ")"
        ' With no flag set, only the two parentheses were appended, so "()" is turned into an
        ' empty string and a caller can concatenate the result without checking it.
        If ptable = "()" Then
            ptable = ""
        Else
            ' Example: if only indices 1 and 4 equal 1, the text is "(P2 - P5)" and the method
            ' returns CR LF, six spaces, then "(P2 - P5)".
            ptable = vbCrLf & "      " & ptable
        End If
        Return ptable
    End Function

End Class
