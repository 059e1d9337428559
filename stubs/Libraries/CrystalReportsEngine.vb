' Stands in for SAP Crystal Reports for .NET, assembly CrystalDecisions.CrystalReports.Engine
' (ReportDocument, ReportClass and the report objects the program reaches by name). It is not a
' renderer: a report keeps its text objects, formula fields and data source, and when printed or
' shown it puts them out as plain text lines (ReportText). PrintToPrinter prints those lines
' through System.Drawing.Printing to PrintOptions.PrinterName (or the default printer).
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Reflection
Imports System.Text

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>One report sent to a printer: the printer, the copies and the text put out.</summary>
    Public Class PrintedReport
        Public Property PrinterName As String
        Public Property Copies As Integer
        Public Property Text As String
    End Class

    ''' <summary>A formula the stand-in cannot read as a string expression.</summary>
    Public Class FormulaException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _reportDefinition As New ReportDefinition(Me)
        Private ReadOnly _dataDefinition As New DataDefinition(Me)
        Private ReadOnly _printOptions As New PrintOptions()
        Private _dataSource As Object
        Private _fileName As String

        Private Shared ReadOnly _printed As New List(Of PrintedReport)

        ''' <summary>Raised when a data source, text, font or formula changes (the viewer redraws).</summary>
        Friend Event Changed As EventHandler

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _reportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return _dataDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _printOptions
            End Get
        End Property

        ''' <summary>Every report printed in this process, oldest first.</summary>
        Public Shared ReadOnly Property PrintedReports() As List(Of PrintedReport)
            Get
                Return _printed
            End Get
        End Property

        ''' <summary>
        ''' Opens a report file. The stand-in cannot read the layout of a .rpt file, so a loaded
        ''' report starts empty and its objects and formulas come into being as the caller names them.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            If Not System.IO.File.Exists(filename) Then
                Throw New System.IO.FileNotFoundException("Load report failed.", filename)
            End If
            _fileName = filename
            OnChanged()
        End Sub

        ''' <summary>Takes a list (any IEnumerable of row objects), a DataTable or a DataSet.</summary>
        Public Sub SetDataSource(ByVal dataSource As Object)
            _dataSource = dataSource
            OnChanged()
        End Sub

        Protected Sub AddTextObject(ByVal name As String, ByVal text As String)
            _reportDefinition.ReportObjects.Add(New TextObject(name, text))
        End Sub

        ''' <summary>
        ''' Declares a field object. dataField names the row property it shows, or a formula as
        ''' "{@name}"; by default the name without trailing digits (field "ServerByProperty1" shows
        ''' property ServerByProperty).
        ''' </summary>
        Protected Sub AddFieldObject(ByVal name As String, Optional ByVal dataField As String = Nothing)
            If dataField Is Nothing Then dataField = name.TrimEnd("0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c)
            _reportDefinition.ReportObjects.Add(New FieldObject(name, dataField))
        End Sub

        Protected Sub AddLineObject(ByVal name As String)
            _reportDefinition.ReportObjects.Add(New LineObject(name))
        End Sub

        Protected Sub AddFormulaField(ByVal name As String, Optional ByVal text As String = "")
            _dataDefinition.FormulaFields.Add(New FormulaFieldDefinition(name, text))
        End Sub

        ''' <summary>
        ''' The lines the report puts out: its text objects, then its formula fields (in their
        ''' order), then one line per data row. A row shows the properties named by the visible
        ''' field objects, or all its public properties when the report declares no field objects.
        ''' </summary>
        Public ReadOnly Property ReportText() As String
            Get
                Dim lines As New List(Of String)
                Dim fields As New List(Of FieldObject)
                For Each o As ReportObject In _reportDefinition.ReportObjects
                    If TypeOf o Is TextObject Then
                        Dim t As String = CType(o, TextObject).Text
                        If Not String.IsNullOrEmpty(t) Then lines.Add(t)
                    ElseIf TypeOf o Is FieldObject Then
                        fields.Add(CType(o, FieldObject))
                    End If
                Next
                For Each f As FormulaFieldDefinition In _dataDefinition.FormulaFields
                    ' A formula shown through a field object is hidden with that field (width 0).
                    If fields.Exists(Function(x) x.Width <= 0 AndAlso String.Equals(x.DataField, f.FormulaName, StringComparison.OrdinalIgnoreCase)) Then Continue For
                    Dim v As String = FormulaValue(f)
                    If v <> "" Then lines.Add(v)
                Next
                For Each row As Object In Rows()
                    Dim t As String = RowText(row, fields)
                    If t <> "" Then lines.Add(t)
                Next
                Return String.Join(vbCrLf, lines).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Replace(vbLf, vbCrLf)
            End Get
        End Property

        Private Function Rows() As IEnumerable
            Dim src As Object = _dataSource
            If TypeOf src Is DataSet Then
                If CType(src, DataSet).Tables.Count = 0 Then Return New Object() {}
                src = CType(src, DataSet).Tables(0)
            End If
            If TypeOf src Is DataTable Then Return CType(src, DataTable).Rows
            If src Is Nothing OrElse TypeOf src Is String Then Return New Object() {}
            If TypeOf src Is IEnumerable Then Return CType(src, IEnumerable)
            Return New Object() {src}
        End Function

        Private Shared Function RowText(ByVal row As Object, ByVal fields As List(Of FieldObject)) As String
            Dim values As New List(Of String)
            If TypeOf row Is DataRow Then
                Dim dr As DataRow = CType(row, DataRow)
                For Each c As DataColumn In dr.Table.Columns
                    If fields.Count = 0 OrElse fields.Exists(Function(f) f.Width > 0 AndAlso String.Equals(f.DataField, c.ColumnName, StringComparison.OrdinalIgnoreCase)) Then
                        values.Add(Convert.ToString(dr(c)))
                    End If
                Next
                Return String.Join(" | ", values)
            End If
            Dim props As PropertyInfo() = row.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If fields.Count = 0 Then
                For Each p As PropertyInfo In props
                    If p.CanRead AndAlso p.GetIndexParameters().Length = 0 Then values.Add(Convert.ToString(p.GetValue(row, Nothing)))
                Next
            Else
                For Each f As FieldObject In fields
                    If f.Width <= 0 Then Continue For
                    Dim p As PropertyInfo = Array.Find(props, Function(x) String.Equals(x.Name, f.DataField, StringComparison.OrdinalIgnoreCase))
                    If p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0 Then values.Add(Convert.ToString(p.GetValue(row, Nothing)))
                Next
            End If
            Return String.Join(" | ", values)
        End Function

        ''' <summary>
        ''' The value of a string formula such as 'Joe''s' + chr(10) + 'chips'. A formula that does
        ''' not start with a quote is put out as written; one that starts with a quote and does not
        ''' read as a string expression is a formula error, as in the real engine.
        ''' </summary>
        Private Shared Function FormulaValue(ByVal f As FormulaFieldDefinition) As String
            Dim s As String = If(f.Text, "").Trim()
            If s = "" Then Return ""
            If s(0) <> "'"c AndAlso s(0) <> """"c Then Return s
            Dim sb As New StringBuilder()
            Dim i As Integer = 0
            Do
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                    i += 1
                End While
                If i >= s.Length Then Exit Do
                If s(i) = "'"c OrElse s(i) = """"c Then
                    Dim q As Char = s(i)
                    i += 1
                    Dim closed As Boolean = False
                    While i < s.Length
                        If s(i) = q Then
                            If i + 1 < s.Length AndAlso s(i + 1) = q Then
                                sb.Append(q)
                                i += 2
                            Else
                                i += 1
                                closed = True
                                Exit While
                            End If
                        Else
                            sb.Append(s(i))
                            i += 1
                        End If
                    End While
                    If Not closed Then Throw New FormulaException("Error in formula " & f.FormulaName & ": the string is missing a closing quote.")
                ElseIf String.Compare(s, i, "chr(", 0, 4, StringComparison.OrdinalIgnoreCase) = 0 Then
                    Dim j As Integer = s.IndexOf(")"c, i)
                    Dim n As Integer
                    If j < 0 OrElse Not Integer.TryParse(s.Substring(i + 4, j - i - 4).Trim(), n) Then Throw New FormulaException("Error in formula " & f.FormulaName & ": a number is required here.")
                    sb.Append(ChrW(n))
                    i = j + 1
                Else
                    Throw New FormulaException("Error in formula " & f.FormulaName & ": the remaining text does not appear to be part of the formula.")
                End If
                While i < s.Length AndAlso Char.IsWhiteSpace(s(i))
                    i += 1
                End While
                If i >= s.Length Then Exit Do
                If s(i) <> "+"c AndAlso s(i) <> "&"c Then Throw New FormulaException("Error in formula " & f.FormulaName & ": the remaining text does not appear to be part of the formula.")
                i += 1
            Loop
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Prints the report text. Pages run from startPageN to endPageN; 0, 0 prints all pages.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim text As String = ReportText
            Dim name As String = _printOptions.PrinterName
            Dim settings As New PrinterSettings()
            If Not String.IsNullOrEmpty(name) Then
                Dim known As Boolean = False
                For Each p As String In PrinterSettings.InstalledPrinters
                    If String.Equals(p, name, StringComparison.OrdinalIgnoreCase) Then known = True
                Next
                If Not known Then Throw New InvalidOperationException("Invalid printer specified: " & name)
                settings.PrinterName = name
            ElseIf Not settings.IsValid OrElse String.IsNullOrEmpty(settings.PrinterName) Then
                Throw New InvalidOperationException("No default printer is available.")
            End If
            settings.Copies = CShort(Math.Max(1, nCopies))
            settings.Collate = collated

            SyncLock _printed
                _printed.Add(New PrintedReport With {.PrinterName = settings.PrinterName, .Copies = settings.Copies, .Text = text})
            End SyncLock

            Dim lines As New List(Of String)(text.Split(New String() {vbCrLf}, StringSplitOptions.None))
            Dim nextLine As Integer = 0
            Dim page As Integer = 0
            Using doc As New PrintDocument()
                doc.PrinterSettings = settings
                doc.DocumentName = If(_fileName, Me.GetType().Name)
                doc.PrintController = New StandardPrintController()
                Using fnt As New Font("Courier New", 9.0F)
                    AddHandler doc.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            page += 1
                            Dim lineHeight As Single = fnt.GetHeight(e.Graphics)
                            Dim y As Single = e.MarginBounds.Top
                            Dim draw As Boolean = (startPageN <= 0 OrElse page >= startPageN)
                            ' Mono's printer graphics draw in points (1/72 inch) while the page bounds
                            ' come in hundredths of an inch: 72 % of the margins keeps the text on the page.
                            Dim right As Single = e.MarginBounds.Right * 0.72F
                            Dim bottom As Single = e.MarginBounds.Bottom * 0.72F
                            While nextLine < lines.Count AndAlso y + lineHeight <= bottom
                                ' A line wider than the page goes on in the line below it.
                                Dim fit As Integer = FittingLength(e.Graphics, lines(nextLine), fnt, right - e.MarginBounds.Left)
                                If fit < lines(nextLine).Length Then
                                    lines.Insert(nextLine + 1, lines(nextLine).Substring(fit))
                                    lines(nextLine) = lines(nextLine).Substring(0, fit)
                                End If
                                If draw Then e.Graphics.DrawString(lines(nextLine), fnt, Brushes.Black, e.MarginBounds.Left, y)
                                y += lineHeight
                                nextLine += 1
                            End While
                            e.HasMorePages = nextLine < lines.Count AndAlso (endPageN <= 0 OrElse page < endPageN)
                        End Sub
                    doc.Print()
                End Using
            End Using
        End Sub

        ''' <summary>How many of the line's first characters fit in the width.</summary>
        Private Shared Function FittingLength(ByVal g As Graphics, ByVal line As String, ByVal fnt As Font, ByVal width As Single) As Integer
            Dim n As Integer = line.Length
            Dim measured As Single = g.MeasureString(line, fnt).Width
            While n > 1 AndAlso measured > width
                n = Math.Max(1, Math.Min(n - 1, CInt(Math.Floor(n * width / measured))))
                measured = g.MeasureString(line.Substring(0, n), fnt).Width
            End While
            Return n
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

    Public Class ReportDefinition
        Private ReadOnly _objects As ReportObjects

        Friend Sub New(ByVal owner As ReportDocument)
            _objects = New ReportObjects(owner)
        End Sub

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return _objects
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Implements IEnumerable

        Private ReadOnly _owner As ReportDocument
        Private ReadOnly _list As New List(Of ReportObject)

        Friend Sub New(ByVal owner As ReportDocument)
            _owner = owner
        End Sub

        Friend Sub Add(ByVal o As ReportObject)
            o.Owner = _owner
            _list.Add(o)
        End Sub

        ''' <summary>
        ''' The object of that name. A name the report does not declare (as in a report opened with
        ''' Load, whose layout the stand-in cannot read) comes into being as an empty text object.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim o As ReportObject = _list.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If o Is Nothing Then
                    o = New TextObject(name, "")
                    Add(o)
                End If
                Return o
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ReportObject
            Get
                Return _list(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public MustInherit Class ReportObject
        Private _width As Integer = 1440
        Friend Owner As ReportDocument

        Protected Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String

        Public Property Width() As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Owner IsNot Nothing Then Owner.OnChanged()
        End Sub
    End Class

    Public Class TextObject
        Inherits ReportObject
        Private _text As String
        Private _font As Font

        Friend Sub New(ByVal name As String, ByVal text As String)
            MyBase.New(name)
            _text = text
        End Sub

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property Font() As Font
            Get
                If _font Is Nothing Then _font = New Font("Arial", 10.0F)
                Return _font
            End Get
        End Property

        Public Sub ApplyFont(ByVal font As Font)
            _font = font
            Changed()
        End Sub
    End Class

    Public Class FieldObject
        Inherits ReportObject
        Private _font As Font

        Friend Sub New(ByVal name As String, ByVal dataField As String)
            MyBase.New(name)
            Me.DataField = dataField
        End Sub

        ''' <summary>The row property this field shows.</summary>
        Public ReadOnly Property DataField As String

        Public ReadOnly Property Font() As Font
            Get
                If _font Is Nothing Then _font = New Font("Arial", 10.0F)
                Return _font
            End Get
        End Property

        Public Sub ApplyFont(ByVal font As Font)
            _font = font
            Changed()
        End Sub
    End Class

    Public Class LineObject
        Inherits ReportObject
        Private _right As Integer = 1440

        Friend Sub New(ByVal name As String)
            MyBase.New(name)
        End Sub

        Public Property Right() As Integer
            Get
                Return _right
            End Get
            Set(ByVal value As Integer)
                _right = value
                Changed()
            End Set
        End Property
    End Class

    Public Class DataDefinition
        Private ReadOnly _formulas As FormulaFieldDefinitions

        Friend Sub New(ByVal owner As ReportDocument)
            _formulas = New FormulaFieldDefinitions(owner)
        End Sub

        Public ReadOnly Property FormulaFields() As FormulaFieldDefinitions
            Get
                Return _formulas
            End Get
        End Property
    End Class

    Public Class FormulaFieldDefinitions
        Implements IEnumerable

        Private ReadOnly _owner As ReportDocument
        Private ReadOnly _list As New List(Of FormulaFieldDefinition)

        Friend Sub New(ByVal owner As ReportDocument)
            _owner = owner
        End Sub

        Friend Sub Add(ByVal f As FormulaFieldDefinition)
            f.Owner = _owner
            _list.Add(f)
        End Sub

        ''' <summary>
        ''' The formula at that position. Positions a report does not declare (as in a report opened
        ''' with Load) come into being as empty formulas.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As FormulaFieldDefinition
            Get
                While _list.Count <= index
                    Add(New FormulaFieldDefinition("Formula" & (_list.Count + 1).ToString(), ""))
                End While
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                Dim f As FormulaFieldDefinition = _list.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If f Is Nothing Then
                    f = New FormulaFieldDefinition(name, "")
                    Add(f)
                End If
                Return f
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public Class FormulaFieldDefinition
        Private _text As String
        Friend Owner As ReportDocument

        Friend Sub New(ByVal name As String, ByVal text As String)
            Me.Name = name
            _text = text
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property FormulaName() As String
            Get
                Return "{@" & Name & "}"
            End Get
        End Property

        Public Property Text() As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property
    End Class

End Namespace
