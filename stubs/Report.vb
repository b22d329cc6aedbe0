' Stand-in for the report and its bands in DevExpress XtraReports (DevExpress.XtraReports.UI),
' which no package registry serves. It holds what the designers set and a plain engine:
' CreateDocument walks the bands over the rows of DataSource once, applying bindings and
' summaries and raising BeforePrint, and ExportToText writes the printed text.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Namespace DevExpress.XtraReports.UI

    Public MustInherit Class Band
        Inherits XRControl
        Public ReadOnly Property SubBands As New XRControlCollectionOf(Of SubBand)(Me)
        Public Property KeepTogetherWithDetailReports As Boolean
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class SubBand
        Inherits Band
    End Class

    Public Class GroupField
        Public Property FieldName As String
        Public Property SortOrder As XRColumnSortOrder = XRColumnSortOrder.Ascending
        Public Sub New()
        End Sub
        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub
    End Class

    Public Class GroupFieldCollection
        Inherits Collection(Of GroupField)
        Public Sub AddRange(items As GroupField())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public Property Level As Integer
        Public ReadOnly Property GroupFields As New GroupFieldCollection()
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property Level As Integer
    End Class

    Public Class BandCollection
        Inherits XRControlCollectionOf(Of Band)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class XRControlStyleSheet
        Inherits Collection(Of XRControlStyle)
        Public Sub AddRange(items As XRControlStyle())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class DesignerOptions
        Public Property ShowPrintingWarnings As Boolean = True
    End Class

    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Public Event PrintProgress As PrintProgressEventHandler

        Public ReadOnly Property Bands As BandCollection
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property PaperKind As PaperKind = PaperKind.A4
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 827
        Public Property PageHeight As Integer = 1169
        Private _landscape As Boolean
        ''' <summary>As in XtraReports, turning the page swaps its width and height.</summary>
        Public Property Landscape As Boolean
            Get
                Return _landscape
            End Get
            Set(value As Boolean)
                If value <> _landscape Then
                    Dim w = PageWidth
                    PageWidth = PageHeight
                    PageHeight = w
                End If
                _landscape = value
            End Set
        End Property
        Public Property ScriptLanguage As ScriptLanguage
        Public Property Version As String
        Public Property ReportUnit As ReportUnit
        Public Property ShowPrintingWarnings As Boolean = True
        Public Property ShowPreviewMarginLines As Boolean = True
        Public Property SnapGridSize As Single
        Public Property Bookmark As String
        Public ReadOnly Property Watermark As New Watermark()
        Public ReadOnly Property DesignerOptions As New DesignerOptions()
        Public ReadOnly Property ExportOptions As New ExportOptions()
        Public ReadOnly Property PrintingSystem As New PrintingSystem()
        Public ReadOnly Property StyleSheet As New XRControlStyleSheet()
        Public ReadOnly Property FormattingRuleSheet As New FormattingRuleCollection()

        Private _rows As New List(Of Object)
        Private _current As Integer = -1
        Private _lines As New List(Of String)
        Private _groups As New List(Of GroupHeaderBand)
        Private _groupStart As New Dictionary(Of GroupHeaderBand, Integer)

        Public Sub New()
            Bands = New BandCollection(Me)
        End Sub

        Public Overrides ReadOnly Property Report As XtraReport
            Get
                Return Me
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>The value of a column in the row being printed; Nothing where there is no such column.</summary>
        Public Function GetCurrentColumnValue(columnName As String) As Object
            Return ValueOf(CurrentRow(), columnName)
        End Function

        Public Function GetCurrentRow() As Object
            Return CurrentRow()
        End Function

        ''' <summary>The index of the row being printed; -1 where there is none.</summary>
        Public ReadOnly Property CurrentRowIndex As Integer
            Get
                Return _current
            End Get
        End Property

        Public Sub CreateDocument()
            _lines = New List(Of String)
            PrintInto(_lines)
            ' The stub never breaks the output into pages, so the count is always 1, unlike
            ' XtraReports, which counts the pages its layout produces.
            PrintingSystem.PageCount = 1
            RaiseEvent PrintProgress(Me, New PrintProgressEventArgs())
            ' This is raised once for sheet 0 with an empty name each time a document is built.
            ' XtraReports raises XlSheetCreated only while exporting to XLS or XLSX, once for each
            ' sheet it writes.
            PrintingSystem.RaiseSheetCreated(New XlSheetCreatedEventArgs() With {.Index = 0, .SheetName = ""})
        End Sub

        Public Sub ExportToText(path As String)
            File.WriteAllText(path, ExportText(), New UTF8Encoding(False))
        End Sub

        Public Sub ExportToText(stream As Stream)
            Dim bytes = New UTF8Encoding(False).GetBytes(ExportText())
            stream.Write(bytes, 0, bytes.Length)
        End Sub

        Private Function ExportText() As String
            CreateDocument()
            Return String.Join(vbLf, _lines) & vbLf
        End Function

        ' ---- the engine ----

        ''' <summary>Prints the whole report into lines: headers, then for each row its groups and detail, then footers.</summary>
        Friend Sub PrintInto(lines As List(Of String))
            _rows = LoadRows()
            _groups = Bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(g) g.Level).ToList()
            _rows = SortByGroups(_rows)
            _groupStart.Clear()
            For Each c In AllControls(Me)
                c.LastDuplicateKey = Nothing
            Next
            Dim footers = Bands.OfType(Of GroupFooterBand)().ToList()
            Dim detail = Bands.OfType(Of DetailBand)().FirstOrDefault()
            _current = If(_rows.Count > 0, 0, -1)
            ' As in XtraReports, the report's own BeforePrint runs before its document is built.
            Dim start As New DevExpress.XtraPrinting.Drawing.Printing.PrintEventArgs()
            OnBeforePrint(start)
            If start.Cancel Then Return
            PrintBands(Of TopMarginBand)(lines)
            PrintBands(Of ReportHeaderBand)(lines)
            ' Page header and page footer print once each, because the stub makes one page, unlike
            ' XtraReports, which prints them on every page.
            PrintBands(Of PageHeaderBand)(lines)
            For i = 0 To _rows.Count - 1
                _current = i
                Dim changed = FirstChangedGroup(i)
                For g = changed To _groups.Count - 1
                    _groupStart(_groups(g)) = i
                    PrintBand(_groups(g), lines)
                Next
                If detail IsNot Nothing Then PrintBand(detail, lines)
                Dim closing = If(i = _rows.Count - 1, 0, FirstChangedGroup(i + 1))
                For g = _groups.Count - 1 To closing Step -1
                    Dim level = _groups.Count - 1 - g ' levels run 0 (innermost) upwards without gaps, as DevExpress renumbers them
                    For Each f In footers.Where(Function(x) x.Level = level)
                        PrintBand(f, lines)
                    Next
                Next
            Next
            For Each f In footers.Where(Function(x) x.Level >= _groups.Count)
                PrintBand(f, lines)
            Next
            PrintBands(Of ReportFooterBand)(lines)
            PrintBands(Of PageFooterBand)(lines)
            PrintBands(Of BottomMarginBand)(lines)
        End Sub

        Private Sub PrintBands(Of T As Band)(lines As List(Of String))
            For Each b In Bands.OfType(Of T)().ToList()
                PrintBand(b, lines)
            Next
        End Sub

        ''' <summary>The rows of DataSource: a DataTable's default view, a DataView, a DataSet's DataMember table, or a list.
        ''' With no DataSource the report prints its detail once.</summary>
        Private Function LoadRows() As List(Of Object)
            Dim ds = DataSource
            If TypeOf ds Is DataSet Then
                Dim set1 = CType(ds, DataSet)
                Dim name = If(DataMember, "")
                ds = If(name <> "" AndAlso set1.Tables.Contains(name), set1.Tables(name), If(set1.Tables.Count > 0, set1.Tables(0), Nothing))
            End If
            If TypeOf ds Is DataTable Then ds = CType(ds, DataTable).DefaultView
            If ds Is Nothing Then Return New List(Of Object) From {Nothing}
            If TypeOf ds Is DataView Then Return CType(ds, DataView).Cast(Of Object)().ToList()
            If TypeOf ds Is IEnumerable Then Return CType(ds, IEnumerable).Cast(Of Object)().ToList()
            Return New List(Of Object) From {ds}
        End Function

        Private Function SortByGroups(rows As List(Of Object)) As List(Of Object)
            Dim keys = _groups.SelectMany(Function(g) g.GroupFields).Where(Function(f) f.SortOrder <> XRColumnSortOrder.None).ToList()
            If keys.Count = 0 OrElse rows.Count < 2 Then Return rows
            Dim indexed = rows.Select(Function(r, i) New With {.Row = r, .Index = i}).ToList()
            indexed.Sort(Function(a, b)
                             For Each k In keys
                                 Dim c = CompareValues(ValueOf(a.Row, k.FieldName), ValueOf(b.Row, k.FieldName))
                                 If c <> 0 Then Return If(k.SortOrder = XRColumnSortOrder.Descending, -c, c)
                             Next
                             Return a.Index.CompareTo(b.Index)
                         End Function)
            Return indexed.Select(Function(x) x.Row).ToList()
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim na = a Is Nothing OrElse TypeOf a Is DBNull
            Dim nb = b Is Nothing OrElse TypeOf b Is DBNull
            If na OrElse nb Then Return If(na, If(nb, 0, -1), 1)
            If a.GetType() Is b.GetType() AndAlso TypeOf a Is IComparable Then Return CType(a, IComparable).CompareTo(b)
            Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture)
        End Function

        ''' <summary>The outermost group whose key changes at row i (all of them at the first row; Count where none does).</summary>
        Private Function FirstChangedGroup(i As Integer) As Integer
            If i = 0 Then Return 0
            For g = 0 To _groups.Count - 1
                For Each f In _groups(g).GroupFields
                    If CompareValues(ValueOf(_rows(i), f.FieldName), ValueOf(_rows(i - 1), f.FieldName)) <> 0 Then Return g
                Next
            Next
            Return _groups.Count
        End Function

        Private Function CurrentRow() As Object
            If _current < 0 OrElse _current >= _rows.Count Then Return Nothing
            Return _rows(_current)
        End Function

        Private Shared Function ValueOf(row As Object, columnName As String) As Object
            If row Is Nothing OrElse columnName Is Nothing Then Return Nothing
            Dim drv = TryCast(row, DataRowView)
            Dim dr = If(drv IsNot Nothing, drv.Row, TryCast(row, DataRow))
            If dr IsNot Nothing Then
                Dim name = columnName
                If Not dr.Table.Columns.Contains(name) AndAlso name.Contains(".") Then name = name.Substring(name.LastIndexOf("."c) + 1)
                If Not dr.Table.Columns.Contains(name) Then Return Nothing
                Return If(drv IsNot Nothing, drv(name), dr(name))
            End If
            Dim p = row.GetType().GetProperty(columnName)
            Return If(p Is Nothing, Nothing, p.GetValue(row, Nothing))
        End Function

        Private Shared Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Private Shared Function FormatValue(value As Object, format As String) As String
            If IsNull(value) Then Return ""
            If String.IsNullOrEmpty(format) Then Return Convert.ToString(value, CultureInfo.CurrentCulture)
            If Not format.Contains("{") Then format = "{0:" & format & "}"
            Return String.Format(CultureInfo.CurrentCulture, format, value)
        End Function

        Private Shared Iterator Function AllControls(c As XRControl) As IEnumerable(Of XRControl)
            For Each child In c.PrintedChildren.ToList()
                Yield child
                For Each d In AllControls(child)
                    Yield d
                Next
            Next
            If TypeOf c Is XtraReport Then
                For Each b In CType(c, XtraReport).Bands
                    Yield b
                    For Each d In AllControls(b)
                        Yield d
                    Next
                Next
            End If
        End Function

        ''' <summary>Prints a band: its BeforePrint, then its controls; the printed text becomes one line.</summary>
        Private Sub PrintBand(band As Band, lines As List(Of String))
            Dim texts As New List(Of String)
            Dim after As New List(Of String)
            ' Every control of the band takes its row's values before any BeforePrint runs, so a
            ' handler may read a sibling's bound text.
            For Each c In {CType(band, XRControl)}.Concat(AllControls(band)).Concat(band.SubBands.SelectMany(Function(b) {CType(b, XRControl)}.Concat(AllControls(b))))
                ApplyBindings(c)
            Next
            If Not PrintControl(band, texts, after) Then Return
            For Each s In band.SubBands.ToList()
                PrintControl(s, texts, after)
            Next
            ' All texts of the band and its sub-bands are joined into one line with " | ", and
            ' their positions and widths are dropped. XtraReports' text export instead lays the
            ' text out from where controls sit on the page.
            If texts.Count > 0 Then lines.Add(String.Join(" | ", texts))
            lines.AddRange(after)
        End Sub

        ''' <summary>Applies a control's summary, raises its BeforePrint, then prints its children.
        ''' Returns False where the control is cancelled or hidden.</summary>
        Private Function PrintControl(c As XRControl, texts As List(Of String), after As List(Of String)) As Boolean
            ApplySummary(c)
            Dim e As New DevExpress.XtraPrinting.Drawing.Printing.PrintEventArgs()
            c.OnBeforePrint(e)
            If e.Cancel OrElse Not c.Visible Then Return False
            If c.PrintsText Then texts.Add(PrintedText(c))
            Dim sub1 = TryCast(c, XRSubreport)
            If sub1 IsNot Nothing AndAlso sub1.ReportSource IsNot Nothing Then sub1.ReportSource.PrintInto(after)
            For Each child In c.PrintedChildren.ToList()
                PrintControl(child, texts, after)
            Next
            c.OnAfterPrint(EventArgs.Empty)
            Return True
        End Function

        Private Function PrintedText(c As XRControl) As String
            Dim text = c.Text
            Dim pageInfo = TryCast(c, XRPageInfo)
            If pageInfo IsNot Nothing Then
                Dim value As Object = Nothing
                Select Case pageInfo.PageInfo
                    ' Number and Total are always 1 and NumberOfTotal is always "1 / 1", since the
                    ' stub has one page. Any other PageInfo kind, except DateTime, leaves the
                    ' control's Text as it is, unlike XtraReports, which prints that kind's value.
                    Case DevExpress.XtraPrinting.PageInfo.Number, DevExpress.XtraPrinting.PageInfo.Total : value = 1
                    Case DevExpress.XtraPrinting.PageInfo.NumberOfTotal : value = "1 / 1"
                    Case DevExpress.XtraPrinting.PageInfo.DateTime : value = Date.Now
                End Select
                If pageInfo.PageInfo = DevExpress.XtraPrinting.PageInfo.NumberOfTotal AndAlso If(pageInfo.Format, "").Contains("{") Then
                    text = String.Format(CultureInfo.CurrentCulture, pageInfo.Format, 1, 1)
                ElseIf value IsNot Nothing Then
                    text = FormatValue(value, If(String.IsNullOrEmpty(pageInfo.Format), Nothing, pageInfo.Format))
                End If
            End If
            If c.ProcessDuplicatesMode <> ProcessDuplicatesMode.Leave AndAlso TypeOf c.Band Is DetailBand Then
                Dim key = If(c.ProcessDuplicatesTarget = ProcessDuplicatesTarget.Tag, c.Tag, CObj(text))
                Dim same = c.LastDuplicateKey IsNot Nothing AndAlso Object.Equals(c.LastDuplicateKey, key)
                c.LastDuplicateKey = key
                If same Then text = ""
            End If
            If c.DataBindings("Text") Is Nothing AndAlso text IsNot Nothing Then text = MailMerge(text)
            Return If(text, "").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ")
        End Function

        ''' <summary>Fills each [Column] of a static text with the current row's value; a name that is no column stays as written.</summary>
        Private Function MailMerge(text As String) As String
            ' A field may carry its format after "!", as in [Ngay_qd!dd/MM/yyyy].
            Return Regex.Replace(text, "\[([^\[\]!]+)(?:!([^\[\]]*))?\]", Function(m)
                                                                         Dim v = GetCurrentColumnValue(m.Groups(1).Value)
                                                                         Return If(v Is Nothing, m.Value, FormatValue(v, If(m.Groups(2).Success, m.Groups(2).Value, Nothing)))
                                                                     End Function)
        End Function

        Private Sub ApplyBindings(c As XRControl)
            For Each b In c.DataBindings
                Dim value = GetCurrentColumnValue(b.DataMember)
                SetBound(c, b.PropertyName, value, b.FormatString)
            Next
            For Each x In c.ExpressionBindings
                Dim m = Regex.Match(x.Expression.Trim(), "^\[([^\]]+)\]$")
                ' Any expression other than a bare "[Column]" is ignored here. XtraReports
                ' evaluates its whole expression language, including operators, functions and
                ' parameters.
                If m.Success Then SetBound(c, x.PropertyName, GetCurrentColumnValue(m.Groups(1).Value), Nothing)
            Next
            ' Mail merge: an unbound text's "[Column]" fields take the row's values before BeforePrint,
            ' so a handler reads the merged text. The template is kept for every row, however a
            ' handler reworks the merged text; a text with fields of its own becomes the template.
            If c.PrintsText AndAlso c.DataBindings("Text") Is Nothing Then
                If c.Text IsNot Nothing AndAlso c.Text.Contains("[") AndAlso c.Text <> c.MergedText Then c.MergeTemplate = c.Text
                If c.MergeTemplate IsNot Nothing Then
                    c.Text = MailMerge(c.MergeTemplate)
                    c.MergedText = c.Text
                End If
            End If
        End Sub

        Private Shared Sub SetBound(c As XRControl, propertyName As String, value As Object, format As String)
            If String.Equals(propertyName, "Text", StringComparison.OrdinalIgnoreCase) Then
                c.Text = If(IsNull(value) AndAlso c.NullValueText IsNot Nothing, c.NullValueText, FormatValue(value, format))
                Return
            End If
            Dim p = c.GetType().GetProperty(propertyName)
            If p Is Nothing OrElse Not p.CanWrite Then Return
            If IsNull(value) Then
                p.SetValue(c, If(p.PropertyType.IsValueType, Activator.CreateInstance(p.PropertyType), Nothing), Nothing)
            ElseIf p.PropertyType Is GetType(String) Then
                p.SetValue(c, FormatValue(value, format), Nothing)
            ElseIf p.PropertyType Is GetType(Object) OrElse p.PropertyType.IsInstanceOfType(value) Then
                p.SetValue(c, value, Nothing)
            Else
                p.SetValue(c, Convert.ChangeType(value, p.PropertyType, CultureInfo.CurrentCulture), Nothing)
            End If
        End Sub

        ''' <summary>The rows that a summary of the band covers: its group, or the report; up to the current row,
        ''' except in headers, which see their whole group.</summary>
        Private Function SummaryRows(c As XRControl, running As SummaryRunning) As List(Of Object)
            If _rows.Count = 0 OrElse _current < 0 Then Return New List(Of Object)
            Dim band = c.Band
            Dim first = 0
            Dim last = _rows.Count - 1
            If running = SummaryRunning.Group AndAlso _groups.Count > 0 Then
                Dim g As GroupHeaderBand = TryCast(band, GroupHeaderBand)
                If g Is Nothing AndAlso TypeOf band Is GroupFooterBand Then
                    Dim level = CType(band, GroupFooterBand).Level
                    If level < _groups.Count Then g = _groups(_groups.Count - 1 - level)
                End If
                If g Is Nothing Then g = _groups(_groups.Count - 1)
                Dim gi = _groups.IndexOf(g)
                If _groupStart.ContainsKey(g) Then first = _groupStart(g)
                last = first
                While last + 1 < _rows.Count AndAlso (FirstChangedGroup(last + 1) > gi)
                    last += 1
                End While
            End If
            Dim isHeader = TypeOf band Is GroupHeaderBand OrElse TypeOf band Is ReportHeaderBand OrElse TypeOf band Is PageHeaderBand
            If Not isHeader Then last = Math.Min(last, _current)
            Return _rows.Skip(first).Take(Math.Max(0, last - first + 1)).ToList()
        End Function

        Private Sub ApplySummary(c As XRControl)
            Dim s = c.Summary
            Dim func = s.Func
            Dim running = s.Running
            For Each x In c.ExpressionBindings
                ' The column inside sumXxx([Column]) is never read. The values come from the
                ' control's Text data binding, or count 1 per row where there is none, unlike
                ' XtraReports, which aggregates the argument expression.
                Dim m = Regex.Match(x.Expression.Trim(), "^sum(\w+)\((?:\[([^\]]+)\])?\)$", RegexOptions.IgnoreCase)
                If m.Success AndAlso [Enum].TryParse(m.Groups(1).Value, True, func) Then
                    If running = SummaryRunning.None Then running = SummaryRunning.Report
                End If
            Next
            ' With Custom, the control keeps its text. XtraReports would raise the summary events
            ' (SummaryReset, SummaryRowChanged, SummaryGetResult) so code can compute the result,
            ' and the stub does not raise them.
            If running = SummaryRunning.None OrElse func = SummaryFunc.Custom Then Return
            Dim binding = c.DataBindings("Text")
            Dim rows = SummaryRows(c, running)
            Dim values = rows.Select(Function(r) If(binding Is Nothing, CObj(1), ValueOf(r, binding.DataMember))).ToList()
            If s.IgnoreNullValues Then values = values.Where(Function(v) Not IsNull(v)).ToList()
            Dim numbers = values.Select(Function(v) If(IsNull(v), 0.0, ToDouble(v))).ToList()
            Dim result As Object
            Select Case func
                Case SummaryFunc.RecordNumber : result = rows.Count
                Case SummaryFunc.Count : result = values.Where(Function(v) Not IsNull(v)).Count()
                Case SummaryFunc.DCount : result = values.Where(Function(v) Not IsNull(v)).Distinct().Count()
                Case SummaryFunc.Sum, SummaryFunc.RunningSum : result = numbers.Sum()
                Case SummaryFunc.DSum : result = values.Where(Function(v) Not IsNull(v)).Distinct().Sum(Function(v) ToDouble(v))
                Case SummaryFunc.Avg : result = If(numbers.Count = 0, CObj(Nothing), numbers.Average())
                Case SummaryFunc.DAvg : result = If(numbers.Count = 0, CObj(Nothing), numbers.Distinct().Average())
                Case SummaryFunc.Min : result = If(numbers.Count = 0, CObj(Nothing), numbers.Min())
                Case SummaryFunc.Max : result = If(numbers.Count = 0, CObj(Nothing), numbers.Max())
                ' Median, Percentage and the variance and standard deviation functions (Var, VarP,
                ' StdDev, StdDevP and their D forms) leave the control's Text unchanged here.
                ' XtraReports computes and prints each of them.
                Case Else : Return
            End Select
            c.Text = FormatValue(result, s.FormatString)
        End Sub

        Private Shared Function ToDouble(v As Object) As Double
            Dim d As Double
            If TypeOf v Is String Then
                If Double.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return 0
            End If
            Try
                Return Convert.ToDouble(v, CultureInfo.CurrentCulture)
            Catch ex As InvalidCastException
                Return 0
            End Try
        End Function
    End Class
End Namespace
