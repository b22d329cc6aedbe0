' Stand-in for the controls of DevExpress XtraReports (DevExpress.XtraReports.UI), which no
' package registry serves. Only the members that the reports use are here; the printing
' itself is in Report.vb.
Imports System.Collections.ObjectModel
Imports System.Drawing.Printing
Imports System.Text
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryFunc
        Avg
        Count
        Sum
        RunningSum
        Percentage
        Max
        Min
        Median
        Var
        VarP
        StdDev
        StdDevP
        DAvg
        DCount
        DSum
        DVar
        DVarP
        DStdDev
        DStdDevP
        RecordNumber
        Custom
    End Enum

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Enum ProcessDuplicatesMode
        Leave
        Merge
        Suppress
        SuppressAndShrink
    End Enum

    Public Enum ProcessDuplicatesTarget
        Value
        Tag
    End Enum

    Public Enum ValueSuppressType
        Leave
        Suppress
        SuppressAndShrink
        MergeByValue
        MergeByTag
    End Enum

    Public Enum RightToLeft
        No
        Yes
        Inherit
    End Enum

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
        Pixels
    End Enum

    <Flags>
    Public Enum HorizontalAnchorStyles
        None = 0
        Left = 1
        Right = 2
        Both = 3
    End Enum

    <Flags>
    Public Enum VerticalAnchorStyles
        None = 0
        Top = 1
        Bottom = 2
        Both = 3
    End Enum

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    ''' <summary>Which style values a control uses; the stand-in only keeps what the designer sets.</summary>
    Public Class StylePriority
        ''' <summary>
        ''' These flags are kept but never read while printing, and no style from the report's
        ''' StyleSheet is applied to a control in this stub, unlike XtraReports, where a control
        ''' takes the values of its style for the properties whose flag is not set.
        ''' </summary>
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseBorderWidth As Boolean = True
    End Class

    Public Class XRControlScripts
        ''' <summary>
        ''' The script named here is never run in this stub: printing raises only the BeforePrint
        ''' event, unlike XtraReports, which also calls the named script handler.
        ''' </summary>
        Public Property OnBeforePrint As String
    End Class

    Public Class XRSummary
        Public Property Func As SummaryFunc = SummaryFunc.Sum
        Public Property Running As SummaryRunning = SummaryRunning.None
        Public Property FormatString As String = ""
        Public Property IgnoreNullValues As Boolean
        Public Sub New()
        End Sub
        Public Sub New(running As SummaryRunning, func As SummaryFunc, formatString As String)
            Me.Running = running
            Me.Func = func
            Me.FormatString = formatString
        End Sub
    End Class

    ''' <summary>A value bound to a control's property: DataMember names a column of the report's current row.</summary>
    Public Class XRBinding
        Public Property PropertyName As String
        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property FormatString As String
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, Nothing)
        End Sub
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits Collection(Of XRBinding)
        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String) As XRBinding
            Return Add(propertyName, dataSource, dataMember, Nothing)
        End Function
        Public Overloads Function Add(propertyName As String, dataSource As Object, dataMember As String, formatString As String) As XRBinding
            Dim b As New XRBinding(propertyName, dataSource, dataMember, formatString)
            Add(b)
            Return b
        End Function
        ''' <summary>The binding of a property: where it was bound twice, the last one, whose value the control shows.</summary>
        Default Public Overloads ReadOnly Property Item(propertyName As String) As XRBinding
            Get
                Return Me.LastOrDefault(Function(b) String.Equals(b.PropertyName, propertyName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    ''' <summary>An expression bound to a property at an event. The stand-in reads "[Column]" and "sumXxx()" forms.</summary>
    Public Class ExpressionBinding
        Public Property EventName As String
        Public Property PropertyName As String
        Public Property Expression As String
        ''' <summary>
        ''' EventName is stored but never read: the stub applies every "[Column]" binding before
        ''' BeforePrint and reads "sumXxx()" summaries in every band, unlike XtraReports, which
        ''' evaluates each binding at the event it names.
        ''' </summary>
        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
    End Class

    Public Class ExpressionBindingCollection
        Inherits Collection(Of ExpressionBinding)
        Public Sub AddRange(items As ExpressionBinding())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class FormattingValues
        Public Property TextAlignment As TextAlignment
    End Class

    ''' <summary>A formatting rule. The reports give it no condition, so a rule never changes what prints.</summary>
    Public Class FormattingRule
        Inherits Component
        Public Property Name As String
        Public ReadOnly Property Formatting As New FormattingValues()
    End Class

    Public Class FormattingRuleCollection
        Inherits Collection(Of FormattingRule)
        Public Sub AddRange(items As FormattingRule())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class XRControlStyle
        Inherits Component
        Public Property Name As String
        Public Property Padding As PaddingInfo
    End Class

    ''' <summary>The children of a control; adding one sets its Parent.</summary>
    Public Class XRControlCollectionOf(Of T As XRControl)
        Inherits Collection(Of T)
        Private ReadOnly _owner As XRControl
        Public Sub New(owner As XRControl)
            _owner = owner
        End Sub
        Public Sub AddRange(items As T())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Parent = _owner
            MyBase.InsertItem(index, item)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            item.Parent = _owner
            MyBase.SetItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                Return Me.FirstOrDefault(Function(c) c.Name = name)
            End Get
        End Property
    End Class

    Public Class XRControlCollection
        Inherits XRControlCollectionOf(Of XRControl)
        Public Sub New(owner As XRControl)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class XRControl
        Inherits Component

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Public Property Name As String
        Public Property Dpi As Single = 100.0F
        Public Overridable Property Text As String = ""
        Public Property Weight As Double = 1
        Public Property Padding As PaddingInfo
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Borders As BorderSide
        Public Property BorderWidth As Single = 1
        Public Property BorderDashStyle As BorderDashStyle
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property Multiline As Boolean
        Public Property CanShrink As Boolean
        Public Property CanGrow As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property Visible As Boolean = True
        Public Property Angle As Single
        Public Property NullValueText As String
        Public Property Tag As Object
        Public Property RightToLeft As RightToLeft
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property SnapLinePadding As PaddingInfo
        Public Property XlsxFormatString As String
        Public Property Summary As New XRSummary()
        Public Property ProcessDuplicatesMode As ProcessDuplicatesMode
        Public Property ProcessDuplicatesTarget As ProcessDuplicatesTarget
        Public Property ProcessDuplicates As ValueSuppressType
        Public Property Parent As XRControl
        Public ReadOnly Property StylePriority As New StylePriority()
        Public ReadOnly Property Scripts As New XRControlScripts()
        Public ReadOnly Property DataBindings As New XRBindingCollection()
        Public ReadOnly Property ExpressionBindings As New ExpressionBindingCollection()
        Public ReadOnly Property Controls As XRControlCollection

        Public Sub New()
            Controls = New XRControlCollection(Me)
        End Sub

        Public Property LocationF As PointF
            Get
                Return New PointF(LocationFloat.X, LocationFloat.Y)
            End Get
            Set(value As PointF)
                LocationFloat = New PointFloat(value.X, value.Y)
            End Set
        End Property

        Public Property WidthF As Single
            Get
                Return SizeF.Width
            End Get
            Set(value As Single)
                SizeF = New SizeF(value, SizeF.Height)
            End Set
        End Property

        Public Property HeightF As Single
            Get
                Return SizeF.Height
            End Get
            Set(value As Single)
                SizeF = New SizeF(SizeF.Width, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return CInt(WidthF)
            End Get
            Set(value As Integer)
                WidthF = value
            End Set
        End Property


        ''' <summary>The band that holds this control (a band is its own band).</summary>
        Public Overridable ReadOnly Property Band As Band
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso TypeOf c IsNot Band
                    c = c.Parent
                End While
                Return CType(c, Band)
            End Get
        End Property

        ''' <summary>The report that holds this control.</summary>
        Public Overridable ReadOnly Property Report As XtraReport
            Get
                Dim c As XRControl = Me
                While c IsNot Nothing AndAlso TypeOf c IsNot XtraReport
                    c = c.Parent
                End While
                Return CType(c, XtraReport)
            End Get
        End Property

        ''' <summary>The controls printed after this one, in order: top to bottom, then left to right, as XtraReports raises their BeforePrint.</summary>
        Friend Overridable ReadOnly Property PrintedChildren As IEnumerable(Of XRControl)
            Get
                Return Controls.OrderBy(Function(x) x.LocationFloat.Y).ThenBy(Function(x) x.LocationFloat.X)
            End Get
        End Property

        ''' <summary>Whether the control's Text is part of what prints.</summary>
        Friend Overridable ReadOnly Property PrintsText As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>The last value a duplicate check saw, for ProcessDuplicatesMode.</summary>
        Friend LastDuplicateKey As Object

        ''' <summary>A text's "[Column]" template, and what mail merge last made of it.</summary>
        Friend MergeTemplate As String
        Friend MergedText As String

        Protected Friend Overridable Sub OnBeforePrint(e As PrintEventArgs)
            RaiseEvent BeforePrint(Me, e)
        End Sub

        Protected Friend Overridable Sub OnAfterPrint(e As EventArgs)
            RaiseEvent AfterPrint(Me, e)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property RowSpan As Integer = 1
        Public Property AutoWidth As Boolean
        Friend Overrides ReadOnly Property PrintsText As Boolean
            Get
                Return True
            End Get
        End Property
    End Class

    Public Class XRPageInfo
        Inherits XRLabel
        Public Property PageInfo As PageInfo = PageInfo.NumberOfTotal
        Public Property Format As String
    End Class

    Public Class XRCheckBox
        Inherits XRLabel
    End Class

    Public Class XRLine
        Inherits XRControl
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property LineWidth As Single = 1
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRPageBreak
        Inherits XRControl
    End Class

    Public Class XRPictureBox
        Inherits XRControl
        Public Property Image As Image
        Public Property Sizing As ImageSizeMode
    End Class

    ''' <summary>Rich text: the printed Text is the plain text of the Rtf or Html set on it.</summary>
    Public Class XRRichText
        Inherits XRLabel
        Implements ISupportInitialize

        Private _rtf As String = ""
        Private _html As String = ""

        Public Property Rtf As String
            Get
                Return _rtf
            End Get
            Set(value As String)
                _rtf = If(value, "")
                Text = RtfText.ToPlainText(_rtf)
            End Set
        End Property

        Public Property SerializableRtfString As String
            Get
                Return Rtf
            End Get
            Set(value As String)
                Rtf = value
            End Set
        End Property

        Public Property Html As String
            Get
                Return _html
            End Get
            Set(value As String)
                _html = If(value, "")
                Me.Text = Net.WebUtility.HtmlDecode(Regex.Replace(_html, "<[^>]*>", ""))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Reads the plain text of an RTF string: groups that hold no text, control words and braces are dropped.</summary>
    Friend NotInheritable Class RtfText
        Public Shared Function ToPlainText(rtf As String) As String
            If Not rtf.StartsWith("{\rtf") Then Return rtf
            Dim sb As New StringBuilder()
            Dim skipDepth As Integer = -1
            Dim depth As Integer = 0
            Dim i As Integer = 0
            While i < rtf.Length
                Dim ch = rtf(i)
                If ch = "{"c Then
                    depth += 1
                    If skipDepth < 0 AndAlso i + 2 < rtf.Length AndAlso rtf.Substring(i + 1).StartsWith("\*") Then skipDepth = depth
                    If skipDepth < 0 AndAlso Regex.IsMatch(rtf.Substring(i + 1, Math.Min(12, rtf.Length - i - 1)), "^\\(fonttbl|colortbl|stylesheet|info)") Then skipDepth = depth
                    i += 1
                ElseIf ch = "}"c Then
                    If depth = skipDepth Then skipDepth = -1
                    depth -= 1
                    i += 1
                ElseIf ch = "\"c Then
                    Dim m = Regex.Match(rtf.Substring(i), "^\\([a-z]+)(-?\d+)? ?|^\\'([0-9a-fA-F]{2})|^\\(.)")
                    If skipDepth < 0 Then
                        If m.Groups(1).Success Then
                            Select Case m.Groups(1).Value
                                Case "par", "line" : sb.Append(vbLf)
                                Case "tab" : sb.Append(" ")
                                Case "u" : sb.Append(ChrW(CInt(m.Groups(2).Value) And &HFFFF))
                            End Select
                        ElseIf m.Groups(3).Success Then
                            sb.Append(Chr(Convert.ToInt32(m.Groups(3).Value, 16)))
                        ElseIf m.Groups(4).Success Then
                            sb.Append(m.Groups(4).Value)
                        End If
                    End If
                    i += Math.Max(1, m.Length)
                    ' \uN is followed by one stand-in character for readers that have no Unicode.
                    If m.Groups(1).Value = "u" AndAlso i < rtf.Length AndAlso rtf(i) = "?"c Then i += 1
                Else
                    If skipDepth < 0 AndAlso ch <> vbCr AndAlso ch <> vbLf Then sb.Append(ch)
                    i += 1
                End If
            End While
            Return sb.ToString().Trim()
        End Function
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public ReadOnly Property Row As XRTableRow
            Get
                Return TryCast(Parent, XRTableRow)
            End Get
        End Property

        Public ReadOnly Property Table As XRTable
            Get
                Return If(Row Is Nothing, Nothing, Row.Table)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return If(Row Is Nothing, -1, Row.Cells.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property PreviousCell As XRTableCell
            Get
                Dim i = Index
                Return If(i > 0, Row.Cells(i - 1), Nothing)
            End Get
        End Property

    End Class

    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As XRControlCollectionOf(Of XRTableCell)

        Public Sub New()
            Cells = New XRControlCollectionOf(Of XRTableCell)(Me)
        End Sub

        Public ReadOnly Property Table As XRTable
            Get
                Return TryCast(Parent, XRTable)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return If(Table Is Nothing, -1, Table.Rows.IndexOf(Me))
            End Get
        End Property

        Public Sub InsertCell(cell As XRTableCell, index As Integer)
            Cells.Insert(index, cell)
        End Sub

        Public Sub DeleteCell(cell As XRTableCell)
            Cells.Remove(cell)
        End Sub

        Friend Overrides ReadOnly Property PrintedChildren As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements ISupportInitialize

        Public ReadOnly Property Rows As XRControlCollectionOf(Of XRTableRow)

        Public Sub New()
            Rows = New XRControlCollectionOf(Of XRTableRow)(Me)
        End Sub

        Public Sub DeleteRow(row As XRTableRow)
            Rows.Remove(row)
        End Sub

        ''' <summary>Removes the column of the cell: the cell at the same index in every row.</summary>
        Public Sub DeleteColumn(cell As XRTableCell)
            Dim i = cell.Index
            For Each r In Rows
                If i >= 0 AndAlso i < r.Cells.Count Then r.Cells.RemoveAt(i)
            Next
        End Sub

        ''' <summary>Inserts a new column left of the cell's column and returns the new cell of the cell's row.</summary>
        Public Function InsertColumnToLeft(cell As XRTableCell) As XRTableCell
            Dim i = cell.Index
            Dim result As XRTableCell = Nothing
            For Each r In Rows
                Dim c As New XRTableCell()
                r.Cells.Insert(Math.Min(i, r.Cells.Count), c)
                If r Is cell.Row Then result = c
            Next
            Return result
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Overrides ReadOnly Property PrintedChildren As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property
    End Class

    ''' <summary>Prints its ReportSource in place.</summary>
    Public Class XRSubreport
        Inherits XRControl
        Public Property ReportSource As XtraReport
    End Class

    ''' <summary>Stand-in for the chart control: it is placed on reports, and prints nothing.</summary>
    Public Class XRChart
        Inherits XRControl
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
