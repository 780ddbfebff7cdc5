' Stand-in for the commercial reporting library (DevExpress), which no registry serves: the
' report itself. It renders nothing; it runs a report's printing as the library does (bands in
' order, a Detail a row of DataSource, groups, bindings, summaries, events, sub-reports, pages),
' and ExportToText writes the printed texts, one line per printed band.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits Component
        Implements ISupportInitialize

        Public Property DataSource As Object
        Public Property Visible As Boolean = True
        Public Property Font As Font
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Landscape As Boolean
        Public Property Version As String
        Public Property Dpi As Single
        Public Property ReportUnit As ReportUnit
        Public Property SnapGridSize As Single
        Public Property ScriptLanguage As ScriptLanguage
        Public Property TextAlignment As XtraPrinting.TextAlignment
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property FormattingRuleSheet As New List(Of FormattingRule)
        Public ReadOnly Property Watermark As New Watermark

        Private current As DataRowView
        Private document As List(Of PrintedBand)

        ''' <summary>A band as printed: where it stands on the page and the texts it shows.</summary>
        Private Class PrintedBand
            Public Left, Top As Single
            Public ReadOnly Texts As New List(Of Tuple(Of Single, Single, String))
        End Class

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Public Function GetCurrentColumnValue(columnName As String) As Object
            Return If(current Is Nothing, Nothing, current(columnName))
        End Function

        Public Sub CreateDocument()
            document = New List(Of PrintedBand)
            PrintReport(0, 0, document, True)
        End Sub

        ''' <summary>
        ''' Bands that stand at the same height (such as two sub-reports side by side) share a line,
        ''' left to right; a band's texts go top to bottom (to the nearest unit), left to right,
        ''' separated by tabs.
        ''' </summary>
        Public Sub ExportToText(path As String)
            If document Is Nothing Then CreateDocument()
            Dim lines = From band In document Where band.Texts.Count > 0
                        Group band By band.Top Into Line = Group Order By Top
                        Select String.Join(vbTab, From printed In Line From text In printed.Texts
                                                  Order By printed.Left, Math.Round(text.Item2), text.Item1
                                                  Select text.Item3.Replace(vbCrLf, " ").Replace(vbLf, " "))
            File.WriteAllLines(path, lines, New UTF8Encoding(False))
        End Sub

        Private Shared Function TableOf(source As Object) As DataTable
            If TypeOf source Is DataView Then Return CType(source, DataView).Table
            Return TryCast(source, DataTable)
        End Function

        Private Shared Function RowsOf(source As Object) As List(Of DataRowView)
            Dim view As DataView = TryCast(source, DataView)
            If view Is Nothing AndAlso TypeOf source Is DataTable Then view = CType(source, DataTable).DefaultView
            If view Is Nothing Then Return New List(Of DataRowView)
            Return view.Cast(Of DataRowView)().ToList()
        End Function

        ''' <summary>The current row where the binding's source is this report's table, else the source's first row.</summary>
        Private Function BoundValue(binding As XRBinding) As Object
            Dim table As DataTable = TableOf(binding.DataSource)
            If current IsNot Nothing AndAlso table IsNot Nothing AndAlso table Is TableOf(DataSource) Then Return current(binding.DataMember)
            Dim first As DataRowView = RowsOf(binding.DataSource).FirstOrDefault()
            Return If(first Is Nothing, Nothing, first(binding.DataMember))
        End Function

        Private Shared Function Format(value As Object, formatString As String) As String
            If String.IsNullOrEmpty(formatString) Then Return Convert.ToString(value)
            Return String.Format(formatString, value)
        End Function

        Private Shared Function Descendants(control As XRControl) As IEnumerable(Of XRControl)
            Return {control}.Concat(control.Controls.SelectMany(AddressOf Descendants))
        End Function

        Private Function Summaries() As List(Of XRLabel)
            Return (From control In Bands.SelectMany(AddressOf Descendants).OfType(Of XRLabel)()
                    Where control.Summary IsNot Nothing AndAlso control.Summary.Running <> SummaryRunning.None).ToList()
        End Function

        Private Function BandOf(Of T As Band)() As T
            Return Bands.OfType(Of T)().FirstOrDefault()
        End Function

        Private Shared Function GroupValues(row As DataRowView, fields As List(Of GroupField)) As String
            Return String.Join(vbNullChar, fields.Select(Function(field) Convert.ToString(row(field.FieldName))))
        End Function

        ''' <summary>
        ''' Prints the report at (left, top) of the page and returns the height it takes. Groups are
        ''' the header's GroupFields as printing starts, rows sorted by them in ascending order. The
        ''' report the host prints (paged) goes on a new page where a band would cross the bottom
        ''' margin, and its page-running summaries restart there.
        ''' </summary>
        Private Function PrintReport(left As Single, top As Single, document As List(Of PrintedBand), Optional paged As Boolean = False) As Single
            Dim rows As List(Of DataRowView) = RowsOf(DataSource)
            If DataSource Is Nothing Then rows.Add(Nothing)
            Dim summaryControls As List(Of XRLabel) = Summaries()
            Dim header As GroupHeaderBand = BandOf(Of GroupHeaderBand)()
            Dim footer As GroupFooterBand = BandOf(Of GroupFooterBand)()
            Dim detail As DetailBand = BandOf(Of DetailBand)()
            Dim bottomMarginBand As BottomMarginBand = BandOf(Of BottomMarginBand)()
            Dim fields As List(Of GroupField) = If(header Is Nothing, New List(Of GroupField), header.GroupFields.ToList())
            If fields.Count > 0 AndAlso DataSource IsNot Nothing Then
                Dim sorted As IOrderedEnumerable(Of DataRowView) = rows.OrderBy(Function(row) 0)
                For Each field As GroupField In fields
                    sorted = sorted.ThenBy(Function(row) row(field.FieldName), Comparer(Of Object).Default)
                Next
                rows = sorted.ToList()
            End If
            Dim y As Single = top
            Dim pageTop As Single = top
            Dim bottomMargin As Single = If(bottomMarginBand Is Nothing, 0, bottomMarginBand.HeightF)
            Dim reset As Action(Of SummaryRunning) =
                Sub(running) summaryControls.Where(Function(control) control.Summary.Running = running).ToList().ForEach(Sub(control) control.OnSummaryReset())
            Dim breakIfFull As Action(Of Band) =
                Sub(band)
                    If Not paged OrElse PageHeight <= 0 OrElse band Is Nothing OrElse y + band.HeightF <= pageTop + PageHeight - bottomMargin Then Return
                    PrintBand(bottomMarginBand, left, pageTop + PageHeight - bottomMargin, document)
                    pageTop += PageHeight
                    y = pageTop
                    reset(SummaryRunning.Page)
                    For Each pageBand As Band In {BandOf(Of TopMarginBand)(), BandOf(Of PageHeaderBand)()}
                        y += PrintBand(pageBand, left, y, document)
                    Next
                End Sub
            Dim print As Action(Of Band) =
                Sub(band)
                    breakIfFull(band)
                    y += PrintBand(band, left, y, document)
                End Sub
            current = rows.FirstOrDefault()
            summaryControls.ForEach(Sub(control) control.OnSummaryReset())
            For Each band As Band In {BandOf(Of TopMarginBand)(), BandOf(Of ReportHeaderBand)(), BandOf(Of PageHeaderBand)()}
                print(band)
            Next
            For i As Integer = 0 To rows.Count - 1
                current = rows(i)
                If header IsNot Nothing AndAlso (i = 0 OrElse GroupValues(rows(i - 1), fields) <> GroupValues(current, fields)) Then
                    reset(SummaryRunning.Group)
                    print(header)
                End If
                ' A row counts on the page that prints it.
                breakIfFull(detail)
                For Each control As XRLabel In summaryControls
                    control.OnSummaryRowChanged(If(control.DataBindings.Contains("Text"), BoundValue(control.DataBindings("Text")), Nothing))
                Next
                print(detail)
                If footer IsNot Nothing AndAlso (i = rows.Count - 1 OrElse (header IsNot Nothing AndAlso GroupValues(current, fields) <> GroupValues(rows(i + 1), fields))) Then
                    print(footer)
                End If
            Next
            print(BandOf(Of ReportFooterBand)())
            y += PrintBand(bottomMarginBand, left, y, document)
            Return y - top
        End Function

        Private Function PrintBand(band As Band, left As Single, top As Single, document As List(Of PrintedBand)) As Single
            If band Is Nothing Then Return 0
            band.OnBeforePrint()
            If Not band.Visible Then Return 0
            Dim printed As New PrintedBand With {.Left = left, .Top = top}
            document.Add(printed)
            Dim height As Single = band.HeightF
            For Each control As XRControl In band.Controls.OrderBy(Function(c) c.LocationFloat.Y).ThenBy(Function(c) c.LocationFloat.X).ToList()
                height = Math.Max(height, PrintControl(control, left, top, printed, document) - top)
            Next
            Return height
        End Function

        ''' <summary>
        ''' Prints a control inside the box given by its container and returns the lowest point it
        ''' reaches. Table rows share the table's height, and cells the row's width, by Weight.
        ''' </summary>
        Private Function PrintControl(control As XRControl, x As Single, y As Single, printed As PrintedBand, document As List(Of PrintedBand), Optional width As Single = -1, Optional height As Single = -1) As Single
            Dim label As XRLabel = TryCast(control, XRLabel)
            If label IsNot Nothing AndAlso label.Summary IsNot Nothing AndAlso label.Summary.Running <> SummaryRunning.None Then
                label.Text = Convert.ToString(label.SummaryResult())
            ElseIf control.DataBindings.Contains("Text") Then
                Dim binding As XRBinding = control.DataBindings("Text")
                control.Text = Format(BoundValue(binding), binding.FormatString)
            End If
            If TypeOf control Is XRPictureBox AndAlso control.DataBindings.Contains("Image") Then
                Dim value As Object = BoundValue(control.DataBindings("Image"))
                CType(control, XRPictureBox).Image = If(TypeOf value Is Byte(), Image.FromStream(New MemoryStream(CType(value, Byte()))), TryCast(value, Image))
            End If
            control.OnBeforePrint()
            If Not control.Visible Then Return y
            If width < 0 Then
                x += control.LocationFloat.X
                y += control.LocationFloat.Y
                width = control.SizeF.Width
                height = control.SizeF.Height
            End If
            Dim bottom As Single = y + height
            Dim subreport As XRSubreport = TryCast(control, XRSubreport)
            If subreport IsNot Nothing AndAlso subreport.ReportSource IsNot Nothing AndAlso subreport.ReportSource.Visible Then
                Return Math.Max(bottom, y + subreport.ReportSource.PrintReport(x, y, document))
            End If
            If control.Text <> "" Then printed.Texts.Add(Tuple.Create(x, y, control.Text))
            Dim total As Double = control.Controls.Sum(Function(c) c.Weight)
            Dim before As Double = 0
            For Each child As XRControl In control.Controls
                Dim share As Single = CSng(child.Weight / total)
                Dim offset As Single = CSng(before / total)
                If TypeOf control Is XRTable Then
                    bottom = Math.Max(bottom, PrintControl(child, x, y + height * offset, printed, document, width, height * share))
                ElseIf TypeOf control Is XRTableRow Then
                    bottom = Math.Max(bottom, PrintControl(child, x + width * offset, y, printed, document, width * share, height))
                Else
                    bottom = Math.Max(bottom, PrintControl(child, x, y, printed, document))
                End If
                before += child.Weight
            Next
            Return bottom
        End Function
    End Class
End Namespace
