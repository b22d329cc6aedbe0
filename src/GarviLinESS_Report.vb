Imports DevExpress.XtraReports.UI

Namespace TorvoLor
''' <summary>
''' Base of the grade sheets whose columns come from ReportModel.HeaderTable and
''' ReportModel.ListHeaderDynamicTable: the report header prints the titles, the page header the
''' column titles (_TableHeader) and the detail one value row per record (_TableValue). A report
''' that derives from it builds both tables in SetUpHeaderTable, which the constructor calls.
''' </summary>
Partial Public MustInherit Class GarviLinESS_Report
    Protected _TableHeader As XRTable
    Protected _RowHeader As XRTableRow
    Protected _TableValue As XRTable
    Protected _RowValue As XRTableRow
    Protected _MarginLeft As Integer
    Protected _MarginRight As Integer
    Protected _HeaderFontSize As Single
    Protected _ValueFontSize As Single
    ''' <summary>True: each "_dynamic" column takes only the groups whose keys start with its Tag.</summary>
    Protected _Complex As Boolean
    Protected _Ghi_chu As String
    Protected _Ghi_chu1 As String

    ''' <summary>
    ''' ReportModel.HeaderTable and ListHeaderDynamicTable must be filled before, since the table
    ''' header is built here. A margin of Nothing keeps the report's own margins.
    ''' </summary>
    Public Sub New(Optional pageKind As PaperKind = PaperKind.A4, Optional landScape As Boolean = False,
                   Optional margin As Margins = Nothing, Optional tableHeaderHeight As Single = 20.0F,
                   Optional Tieu_de_bao_cao1 As String = "", Optional Tieu_de_bao_cao2 As String = "",
                   Optional Tieu_de_bao_cao3 As String = "", Optional Tieu_de_bao_cao4 As String = "",
                   Optional Tieu_de_bao_cao5 As String = "", Optional Complex As Boolean = True,
                   Optional ByVal headerFontSize As Single = 9.0F, Optional ByVal valueFontSize As Single = 9.0F,
                   Optional ByVal Ghi_chu As String = "", Optional ByVal Ghi_chu1 As String = "")
        InitializeComponent()

        Me.PaperKind = pageKind
        Me.Landscape = landScape
        If margin IsNot Nothing Then Me.Margins = margin
        _MarginLeft = Me.Margins.Left
        _MarginRight = Me.Margins.Right
        _HeaderFontSize = headerFontSize
        _ValueFontSize = valueFontSize
        _Complex = Complex
        _Ghi_chu = Ghi_chu
        _Ghi_chu1 = Ghi_chu1

        Me.Tieu_de_bao_cao1.Text = Tieu_de_bao_cao1
        Me.Tieu_de_bao_cao2.Text = Tieu_de_bao_cao2
        Me.Tieu_de_bao_cao3.Text = Tieu_de_bao_cao3
        Me.Tieu_de_bao_cao4.Text = Tieu_de_bao_cao4
        Me.Tieu_de_bao_cao5.Text = Tieu_de_bao_cao5
        For Each title In {Me.Tieu_de_bao_cao1, Me.Tieu_de_bao_cao2, Me.Tieu_de_bao_cao3, Me.Tieu_de_bao_cao4, Me.Tieu_de_bao_cao5}
            title.WidthF = PageWidth - _MarginLeft - _MarginRight
        Next

        SetUpHeaderTable(tableHeaderHeight)
    End Sub

    ''' <summary>Builds _TableHeader in PageHeader and _TableValue in Detail from ReportModel.HeaderTable.</summary>
    Public MustOverride Sub SetUpHeaderTable(Optional ByVal tableHeight As Single = 40.0F)

    ''' <summary>Adds to _RowValue the value cells of one group of sub-columns, sharing cellValueWidth.</summary>
    Public MustOverride Sub CreateDynamicCellValue(Optional ByVal cellValueWidth As Single = 0,
                                                   Optional ByVal dict As Dictionary(Of String, CellReport) = Nothing)

    ''' <summary>The heading of one group of sub-columns: its title above one title per sub-column.</summary>
    Public MustOverride Function CreateTableHeaderDynamic(Optional ByVal width As Single = 0,
                                                          Optional ByVal height As Single = 0,
                                                          Optional ByVal headerFirstRow As String = "",
                                                          Optional ByVal heightFirstRow As Single = 0,
                                                          Optional ByVal dict As Dictionary(Of String, CellReport) = Nothing, Optional ByVal Angle As Integer = 0
                                                          ) As XRTable

    ''' <summary>The width taken by the fixed columns: every HeaderTable column whose key does not start with "_dynamic".</summary>
    Public Function CountFixedCell() As Single
        Return ReportModel.HeaderTable.Where(Function(kv) Not kv.Key.StartsWith("_dynamic")).Sum(Function(kv) kv.Value.Width)
    End Function
End Class
End Namespace
