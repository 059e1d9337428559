' Stands in for SAP Crystal Reports for .NET, assembly CrystalDecisions.Windows.Forms (the
' CrystalReportViewer control). It is not a renderer: it shows the plain text of its report
' (ReportDocument.ReportText) in a read-only multiline text box and redraws it when the report
' changes. Its toolbar's Print button prints the report (PrintReport).
Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _box As New TextBox()
        Private ReadOnly _toolbar As New ToolStrip()
        Private _reportSource As Object

        Public Sub New()
            _toolbar.Items.Add("Print", Nothing, Sub(sender As Object, e As EventArgs) PrintReport())
            _box.Multiline = True
            _box.ReadOnly = True
            _box.WordWrap = False
            _box.ScrollBars = ScrollBars.Both
            _box.Dock = DockStyle.Fill
            _box.Font = New Font("Courier New", 9.0F)
            Controls.Add(_box)
            Controls.Add(_toolbar)
        End Sub

        ''' <summary>Prints the report shown (to its PrintOptions.PrinterName, or the default printer), as the Print button does.</summary>
        Public Sub PrintReport()
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(_reportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report IsNot Nothing Then report.PrintToPrinter(1, False, 0, 0)
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True

        Public Property ReportSource() As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                Dim oldReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(_reportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If oldReport IsNot Nothing Then RemoveHandler oldReport.Changed, AddressOf ReportChanged
                _reportSource = value
                Dim newReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If newReport IsNot Nothing Then AddHandler newReport.Changed, AddressOf ReportChanged
                ShowReport()
            End Set
        End Property

        Private Sub ReportChanged(ByVal sender As Object, ByVal e As EventArgs)
            If IsHandleCreated AndAlso InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf ShowReport))
            Else
                ShowReport()
            End If
        End Sub

        Private Sub ShowReport()
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(_reportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            If report Is Nothing Then
                _box.Text = ""
                Return
            End If
            Try
                _box.Text = report.ReportText
            Catch ex As Exception
                _box.Text = ex.Message
            End Try
        End Sub
    End Class

End Namespace
