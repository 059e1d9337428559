' Stands in for Microsoft Excel as late-bound code reaches it (CreateObject("Excel.Application")):
' there is no COM here, so Application carries the ProgId and the program's CreateObject makes it.
' It holds workbooks, worksheets, cell values and bold cells in memory; Workbook.SaveAs writes a
' real Office Open XML workbook (.xlsx, a zip package written here) that spreadsheet programs open.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' Builds workbooks in memory through Workbooks.Add and fills them through Worksheet.Cells and
    ''' Range, which write into each sheet's value, bold-cell and column-width tables.
    ''' Workbook.SaveAs passes those tables to XlsxWriter, which turns each sheet into a part, adds
    ''' the package, workbook, relationship and style parts, and stores them all in one file.
    ''' Font.Bold and Range.AutoFit only change those tables, so they must run before SaveAs to
    ''' appear in the file.
    ''' </summary>
    <ProgId("Excel.Application")>
    Public Class Application
        Private ReadOnly _workbooks As New Workbooks()

        Public ReadOnly Property Workbooks() As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ''' <summary>
        ''' Only drops the workbook list, without saving or asking; Excel ends its own process and
        ''' may first ask about unsaved workbooks.
        ''' </summary>
        Public Sub Quit()
            _workbooks.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _list As New List(Of Workbook)

        ''' <summary>A new workbook with one sheet, Sheet1.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            ' Template is ignored here, while Excel bases the new workbook on the file or sheet
            ' type it names.
            Dim wb As New Workbook(Me)
            _list.Add(wb)
            Return wb
        End Function

        Friend Sub Remove(ByVal wb As Workbook)
            _list.Remove(wb)
        End Sub

        Friend Sub Clear()
            _list.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Private ReadOnly _sheets As New Sheets()

        Friend Sub New(ByVal owner As Workbooks)
            _owner = owner
            _sheets.Add(New Worksheet("Sheet1"))
        End Sub

        Public ReadOnly Property Worksheets() As Sheets
            Get
                Return _sheets
            End Get
        End Property

        ''' <summary>Writes the workbook as .xlsx; a name without an extension gets ".xlsx".</summary>
        Public Sub SaveAs(ByVal Filename As Object)
            Dim path As String = CStr(Filename)
            ' Only Filename is read, and the content is always .xlsx whatever extension is given,
            ' whereas Excel picks the format from FileFormat. A relative path resolves against
            ' this process's current directory. An existing file is overwritten without asking
            ' (FileMode.Create), while Excel asks when DisplayAlerts is on.
            If System.IO.Path.GetExtension(path) = "" Then path &= ".xlsx"
            XlsxWriter.Write(System.IO.Path.GetFullPath(path), _sheets)
        End Sub

        ''' <summary>Closes the workbook without saving it.</summary>
        Public Sub Close()
            ' Takes no arguments and never saves or prompts, unlike Excel, which asks about
            ' unsaved changes unless SaveChanges is passed.
            _owner.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly _list As New List(Of Worksheet)

        Friend Sub Add(ByVal ws As Worksheet)
            _list.Add(ws)
        End Sub

        ''' <summary>By 1-based position, as in Excel.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As Worksheet
            Get
                ' Only integer positions work here, and a bad one throws
                ' ArgumentOutOfRangeException; Excel also accepts a sheet name.
                Return _list(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public Class Worksheet
        Friend Const MaxRow As Integer = 1048576
        Friend Const MaxColumn As Integer = 16384

        Friend ReadOnly Name As String
        Friend ReadOnly Values As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))
        Friend ReadOnly BoldCells As New HashSet(Of Long)
        Friend ReadOnly ColumnWidths As New SortedDictionary(Of Integer, Double)

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        ''' <summary>All cells; Cells(row, column) is one cell.</summary>
        Public ReadOnly Property Cells() As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxColumn)
            End Get
        End Property

        Public ReadOnly Property Columns() As Range
            Get
                ' Gives the same whole-sheet range as Cells, and indexing needs a row and a
                ' column, so Columns(n) cannot pick one column as it does in Excel.
                Return New Range(Me, 1, 1, MaxRow, MaxColumn)
            End Get
        End Property

        Friend Function GetValue(ByVal row As Integer, ByVal col As Integer) As Object
            Dim r As SortedDictionary(Of Integer, Object) = Nothing
            Dim v As Object = Nothing
            If Values.TryGetValue(row, r) AndAlso r.TryGetValue(col, v) Then Return v
            Return Nothing
        End Function

        Friend Sub SetValue(ByVal row As Integer, ByVal col As Integer, ByVal value As Object)
            Dim r As SortedDictionary(Of Integer, Object) = Nothing
            If Not Values.TryGetValue(row, r) Then
                r = New SortedDictionary(Of Integer, Object)
                Values(row) = r
            End If
            If value Is Nothing OrElse TypeOf value Is DBNull Then r.Remove(col) Else r(col) = value
        End Sub

        Friend Shared Function CellKey(ByVal row As Integer, ByVal col As Integer) As Long
            Return CLng(row) * (MaxColumn + 1) + col
        End Function
    End Class

    Public Class Range
        Private ReadOnly _sheet As Worksheet
        Private ReadOnly _row1, _col1, _row2, _col2 As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row1 As Integer, ByVal col1 As Integer, ByVal row2 As Integer, ByVal col2 As Integer)
            _sheet = sheet
            _row1 = row1
            _col1 = col1
            _row2 = row2
            _col2 = col2
        End Sub

        ''' <summary>Item(row, column): the cell at that 1-based offset from the top-left cell.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Dim row As Integer = _row1 + RowIndex - 1
                Dim col As Integer = _col1 + ColumnIndex - 1
                Return New Range(_sheet, row, col, row, col)
            End Get
        End Property

        ''' <summary>Get: the top-left cell's value. Set: the value of every cell of the range.</summary>
        Public Property Value() As Object
            Get
                ' Returns the top-left value even for a multi-cell range, where Excel returns a
                ' two-dimensional array.
                Return _sheet.GetValue(_row1, _col1)
            End Get
            Set(ByVal v As Object)
                For r As Integer = _row1 To _row2
                    For c As Integer = _col1 To _col2
                        ' Values are stored as given, so a string such as "01" stays text and is
                        ' saved as an inline string, where Excel would turn it into the number 1.
                        _sheet.SetValue(r, c, v)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Font() As Font
            Get
                Return New Font(Me)
            End Get
        End Property

        Friend Property Bold() As Boolean
            Get
                ' Reports the top-left cell only; Excel returns Null when a range mixes bold and
                ' plain cells.
                Return _sheet.BoldCells.Contains(Worksheet.CellKey(_row1, _col1))
            End Get
            Set(ByVal v As Boolean)
                For r As Integer = _row1 To _row2
                    For c As Integer = _col1 To _col2
                        If v Then _sheet.BoldCells.Add(Worksheet.CellKey(r, c)) Else _sheet.BoldCells.Remove(Worksheet.CellKey(r, c))
                    Next
                Next
            End Set
        End Property

        ''' <summary>Widens each column of the range to its longest value in the range.</summary>
        Public Function AutoFit() As Object
            ' Width is character count plus 2, capped at 255, not the rendered text width Excel
            ' measures: "Total" gives 7.
            Dim longest As New Dictionary(Of Integer, Integer)
            For Each row As KeyValuePair(Of Integer, SortedDictionary(Of Integer, Object)) In _sheet.Values
                If row.Key < _row1 OrElse row.Key > _row2 Then Continue For
                For Each cell As KeyValuePair(Of Integer, Object) In row.Value
                    If cell.Key < _col1 OrElse cell.Key > _col2 Then Continue For
                    Dim m As Integer = 0
                    longest.TryGetValue(cell.Key, m)
                    longest(cell.Key) = Math.Max(m, Convert.ToString(cell.Value).Length)
                Next
            Next
            For Each kv As KeyValuePair(Of Integer, Integer) In longest
                _sheet.ColumnWidths(kv.Key) = Math.Min(255, kv.Value + 2)
            Next
            Return True
        End Function
    End Class

    Public Class Font
        Private ReadOnly _range As Range

        Friend Sub New(ByVal range As Range)
            _range = range
        End Sub

        Public Property Bold() As Object
            Get
                Return _range.Bold
            End Get
            Set(ByVal v As Object)
                _range.Bold = CBool(v)
            End Set
        End Property
    End Class

    ''' <summary>Writes worksheets as an .xlsx package (a zip of stored, uncompressed parts).</summary>
    Friend Class XlsxWriter

        Public Shared Sub Write(ByVal path As String, ByVal sheets As Sheets)
            Dim parts As New List(Of KeyValuePair(Of String, String))
            Dim ct As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/styles.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.styles+xml""/>")
            Dim wb As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets>")
            Dim rels As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">")
            Dim n As Integer = 0
            For Each ws As Worksheet In sheets
                n += 1
                parts.Add(New KeyValuePair(Of String, String)("xl/worksheets/sheet" & n & ".xml", SheetXml(ws)))
                ct.Append("<Override PartName=""/xl/worksheets/sheet" & n & ".xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/>")
                wb.Append("<sheet name=""" & Esc(ws.Name) & """ sheetId=""" & n & """ r:id=""rId" & n & """/>")
                rels.Append("<Relationship Id=""rId" & n & """ Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet" & n & ".xml""/>")
            Next
            ct.Append("</Types>")
            wb.Append("</sheets></workbook>")
            rels.Append("<Relationship Id=""rId" & (n + 1) & """ Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/styles"" Target=""styles.xml""/></Relationships>")
            parts.Insert(0, New KeyValuePair(Of String, String)("[Content_Types].xml", ct.ToString()))
            parts.Insert(1, New KeyValuePair(Of String, String)("_rels/.rels", "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"))
            parts.Add(New KeyValuePair(Of String, String)("xl/workbook.xml", wb.ToString()))
            parts.Add(New KeyValuePair(Of String, String)("xl/_rels/workbook.xml.rels", rels.ToString()))
            parts.Add(New KeyValuePair(Of String, String)("xl/styles.xml", StylesXml))
            WriteZip(path, parts)
        End Sub

        Private Shared Function SheetXml(ByVal ws As Worksheet) As String
            Dim sb As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"">")
            If ws.ColumnWidths.Count > 0 Then
                sb.Append("<cols>")
                For Each kv As KeyValuePair(Of Integer, Double) In ws.ColumnWidths
                    sb.Append("<col min=""" & kv.Key & """ max=""" & kv.Key & """ width=""" & kv.Value.ToString(Globalization.CultureInfo.InvariantCulture) & """ customWidth=""1""/>")
                Next
                sb.Append("</cols>")
            End If
            sb.Append("<sheetData>")
            For Each row As KeyValuePair(Of Integer, SortedDictionary(Of Integer, Object)) In ws.Values
                ' Only cells holding a value are written, so bold set on an empty cell is lost on
                ' save, while Excel keeps empty cells' formatting.
                If row.Value.Count = 0 Then Continue For
                sb.Append("<row r=""" & row.Key & """>")
                For Each cell As KeyValuePair(Of Integer, Object) In row.Value
                    ' Styles: 0 plain, 1 bold, 2 date, 3 bold date (see StylesXml).
                    Dim v As Object = cell.Value
                    Dim s As Integer = If(ws.BoldCells.Contains(Worksheet.CellKey(row.Key, cell.Key)), 1, 0) + If(TypeOf v Is Date, 2, 0)
                    Dim r As String = ColumnName(cell.Key) & row.Key
                    Dim attr As String = "<c r=""" & r & """" & If(s > 0, " s=""" & s & """", "")
                    If TypeOf v Is Date Then
                        sb.Append(attr & "><v>" & CDate(v).ToOADate().ToString(Globalization.CultureInfo.InvariantCulture) & "</v></c>")
                    ElseIf TypeOf v Is Boolean Then
                        sb.Append(attr & " t=""b""><v>" & If(CBool(v), "1", "0") & "</v></c>")
                    ElseIf TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                        sb.Append(attr & "><v>" & Convert.ToString(v, Globalization.CultureInfo.InvariantCulture) & "</v></c>")
                    Else
                        sb.Append(attr & " t=""inlineStr""><is><t xml:space=""preserve"">" & Esc(Convert.ToString(v)) & "</t></is></c>")
                    End If
                Next
                sb.Append("</row>")
            Next
            sb.Append("</sheetData></worksheet>")
            Return sb.ToString()
        End Function

        Private Const StylesXml As String = "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><styleSheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"">" &
            "<fonts count=""2""><font><sz val=""11""/><name val=""Calibri""/></font><font><b/><sz val=""11""/><name val=""Calibri""/></font></fonts>" &
            "<fills count=""2""><fill><patternFill patternType=""none""/></fill><fill><patternFill patternType=""gray125""/></fill></fills>" &
            "<borders count=""1""><border><left/><right/><top/><bottom/><diagonal/></border></borders>" &
            "<cellStyleXfs count=""1""><xf numFmtId=""0"" fontId=""0"" fillId=""0"" borderId=""0""/></cellStyleXfs>" &
            "<cellXfs count=""4""><xf numFmtId=""0"" fontId=""0"" fillId=""0"" borderId=""0"" xfId=""0""/><xf numFmtId=""0"" fontId=""1"" fillId=""0"" borderId=""0"" xfId=""0"" applyFont=""1""/>" &
            "<xf numFmtId=""22"" fontId=""0"" fillId=""0"" borderId=""0"" xfId=""0"" applyNumberFormat=""1""/><xf numFmtId=""22"" fontId=""1"" fillId=""0"" borderId=""0"" xfId=""0"" applyFont=""1"" applyNumberFormat=""1""/></cellXfs>" &
            "<cellStyles count=""1""><cellStyle name=""Normal"" xfId=""0"" builtinId=""0""/></cellStyles></styleSheet>"

        Private Shared Function ColumnName(ByVal col As Integer) As String
            Dim s As String = ""
            While col > 0
                Dim m As Integer = (col - 1) Mod 26
                s = ChrW(AscW("A"c) + m) & s
                col = (col - 1) \ 26
            End While
            Return s
        End Function

        Private Shared Function Esc(ByVal s As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "&"c : sb.Append("&amp;")
                    Case "<"c : sb.Append("&lt;")
                    Case ">"c : sb.Append("&gt;")
                    Case """"c : sb.Append("&quot;")
                    Case Else
                        If AscW(ch) >= 32 OrElse ch = vbTab OrElse ch = vbCr OrElse ch = vbLf Then sb.Append(ch)
                End Select
            Next
            Return sb.ToString()
        End Function

        ''' <summary>A zip archive whose entries are stored without compression.</summary>
        Private Shared Sub WriteZip(ByVal path As String, ByVal parts As List(Of KeyValuePair(Of String, String)))
            Dim now As Date = Date.Now
            Dim dosTime As UShort = CUShort((now.Hour << 11) Or (now.Minute << 5) Or (now.Second \ 2))
            Dim dosDate As UShort = CUShort(((now.Year - 1980) << 9) Or (now.Month << 5) Or now.Day)
            Dim central As New MemoryStream()
            Dim cw As New BinaryWriter(central)
            Using fs As New FileStream(path, FileMode.Create, FileAccess.Write)
                Dim w As New BinaryWriter(fs)
                For Each part As KeyValuePair(Of String, String) In parts
                    Dim name As Byte() = Encoding.UTF8.GetBytes(part.Key)
                    Dim data As Byte() = New UTF8Encoding(False).GetBytes(part.Value)
                    Dim crc As UInteger = Crc32(data)
                    Dim offset As UInteger = CUInt(fs.Position)
                    w.Write(&H4034B50UI) : w.Write(CUShort(20)) : w.Write(CUShort(0)) : w.Write(CUShort(0))
                    w.Write(dosTime) : w.Write(dosDate) : w.Write(crc) : w.Write(CUInt(data.Length)) : w.Write(CUInt(data.Length))
                    w.Write(CUShort(name.Length)) : w.Write(CUShort(0)) : w.Write(name) : w.Write(data)
                    cw.Write(&H2014B50UI) : cw.Write(CUShort(20)) : cw.Write(CUShort(20)) : cw.Write(CUShort(0)) : cw.Write(CUShort(0))
                    cw.Write(dosTime) : cw.Write(dosDate) : cw.Write(crc) : cw.Write(CUInt(data.Length)) : cw.Write(CUInt(data.Length))
                    cw.Write(CUShort(name.Length)) : cw.Write(CUShort(0)) : cw.Write(CUShort(0)) : cw.Write(CUShort(0)) : cw.Write(CUShort(0))
                    cw.Write(0UI) : cw.Write(offset) : cw.Write(name)
                Next
                cw.Flush()
                Dim centralOffset As UInteger = CUInt(fs.Position)
                w.Write(central.ToArray())
                w.Write(&H6054B50UI) : w.Write(CUShort(0)) : w.Write(CUShort(0)) : w.Write(CUShort(parts.Count)) : w.Write(CUShort(parts.Count))
                w.Write(CUInt(central.Length)) : w.Write(centralOffset) : w.Write(CUShort(0))
                w.Flush()
            End Using
        End Sub

        Private Shared Function Crc32(ByVal data As Byte()) As UInteger
            Dim crc As UInteger = &HFFFFFFFFUI
            For Each b As Byte In data
                crc = crc Xor b
                For k As Integer = 1 To 8
                    If (crc And 1UI) <> 0 Then crc = (crc >> 1) Xor &HEDB88320UI Else crc >>= 1
                Next
            Next
            Return Not crc
        End Function
    End Class

End Namespace
