' Builds a DevExpress report whose columns come from a report model: fixed columns become a header
' cell paired with a bound value cell, and each "_dynamic" entry expands into grouped two-row
' headers with one value cell per group entry. SetUpHeaderTable walks ReportModel.HeaderTable in
' order and calls CreateTableHeaderDynamic and CreateDynamicCellValue for each group it keeps, so
' header cells and value cells are appended in matching order and stay aligned. At print time,
' BeforePrint handlers rewrite numeric text with a comma decimal separator and shade failing
' marks. For one school code the constructor also lays out a five-column notes and signature
' footer.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Linq
Imports DevExpress.XtraReports.UI
Imports ESS.Data.BO

Namespace TorvoLor
''' <summary>
''' Column widths throughout are derived from PageWidth minus _MarginLeft and _MarginRight, so every
''' layout step assumes those are set before it runs.
''' </summary>
Public Class GarviLin_Report_Complex
    Inherits GarviLinESS_Report

    ''' <summary>
    ''' Wraps FillBackColor so each dynamic value cell can carry its own BeforePrint handler that
    ''' already knows the cell's binding name.
    ''' </summary>
    Delegate Function MyDelegate(ByVal cell As XRTableCell) As Integer

    ''' <summary>
    ''' Only the school code "BELTAREX" gets the notes and signature footer. For every other code, this
    ''' class adds nothing to ReportFooter.
    ''' </summary>
    Public Sub New(Optional pageKind As PaperKind = PaperKind.A4, Optional landScape As Boolean = False,
                   Optional margin As Margins = Nothing, Optional tableHeaderHeight As Single = 20.0F,
                   Optional Tieu_de_bao_cao1 As String = "", Optional Tieu_de_bao_cao2 As String = "",
                   Optional Tieu_de_bao_cao3 As String = "", Optional Tieu_de_bao_cao4 As String = "",
                   Optional Tieu_de_bao_cao5 As String = "", Optional Complex As Boolean = True,
                   Optional ByVal headerFontSize As Single = 9.0F, Optional ByVal valueFontSize As Single = 9.0F,
                   Optional ByVal Ghi_chu As String = "", Optional ByVal Ghi_chu1 As String = "",
                   Optional ByVal gMa_truong As String = "")
        ' gMa_truong is not passed to the base; the footer below reads _Ghi_chu, _Ghi_chu1 and
        ' ReportModel as they stand once the base constructor returns.
        MyBase.New(pageKind, landScape, margin, tableHeaderHeight, Tieu_de_bao_cao1, Tieu_de_bao_cao2, Tieu_de_bao_cao3, Tieu_de_bao_cao4, Tieu_de_bao_cao5, Complex, headerFontSize, valueFontSize, Ghi_chu, Ghi_chu1)
        If gMa_truong = "BELTAREX" Then
            SetUpReportFooter()
        End If

    End Sub
    ''' <summary>
    ''' Tạo cái header của bảng
    ''' </summary>
    ''' <param name="tableHeight">height của table</param>
    Public Overrides Sub SetUpHeaderTable(Optional ByVal tableHeight As Single = 40.0F)
        ' The header and the value tables are built side by side with equal widths, so each header
        ' cell sits directly above the value cell added in the same step.
        _TableHeader = New XRTable()
        _TableHeader.LocationFloat = New DevExpress.Utils.PointFloat(0, 0)
        _TableHeader.SizeF = New System.Drawing.SizeF(PageWidth - _MarginLeft - _MarginRight, tableHeight)
        _TableHeader.StylePriority.UseBorders = False
        _TableHeader.Borders = DevExpress.XtraPrinting.BorderSide.All
        _TableHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        _TableHeader.Font = New System.Drawing.Font("Times New Roman", _HeaderFontSize, System.Drawing.FontStyle.Bold)
        _RowHeader = New XRTableRow
        _RowHeader.HeightF = tableHeight

        _TableValue = New XRTable()
        _TableValue.LocationFloat = New DevExpress.Utils.PointFloat(0, 0)
        _TableValue.SizeF = New System.Drawing.SizeF(PageWidth - _MarginLeft - _MarginRight, 20.0F)
        _TableValue.StylePriority.UseBorders = False
        _TableValue.Borders = DevExpress.XtraPrinting.BorderSide.All
        _TableValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        _TableValue.Font = New System.Drawing.Font("Times New Roman", _ValueFontSize)
        _RowValue = New XRTableRow
        _RowValue.HeightF = tableHeight
        _RowValue.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or
                            DevExpress.XtraPrinting.BorderSide.Bottom

        ' Iteration order of HeaderTable is the left-to-right column order of both rows.
        For Each kv In ReportModel.HeaderTable
            ' Entries whose key starts with "_dynamic" stand for column groups and are expanded
            ' from ListHeaderDynamicTable; every other entry is one fixed column.
            If Not kv.Key.StartsWith("_dynamic") Then
                Dim cellHeader = New XRTableCell()
                cellHeader.Text = kv.Value.Text
                cellHeader.Name = kv.Key
                cellHeader.WidthF = kv.Value.Width
                cellHeader.Angle = kv.Value.Angle
                _RowHeader.Cells.Add(cellHeader)
                Dim cellValue = New XRTableCell()
                ' The "Val" suffix keeps the value cell's name distinct from the header cell that
                ' uses the bare key.
                cellValue.Name = kv.Key + "Val"
                cellValue.WidthF = kv.Value.Width
                cellValue.TextAlignment = kv.Value.TextAlignment
                If kv.Key.StartsWith("STT") Then
                    ' RecordNumber with Page running makes the numbering restart at 1 on each
                    ' printed page.
                    Dim sumSTT = New XRSummary()
                    sumSTT.Func = SummaryFunc.RecordNumber
                    sumSTT.Running = SummaryRunning.Page
                    cellValue.Summary = sumSTT
                End If
                If kv.Key.StartsWith("Ho_ten") Then
                    cellValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0F)
                End If

                ' An empty DataBinding leaves the value cell unbound and blank, and without the
                ' comma-conversion handler.
                If kv.Value.DataBinding.Length > 0 Then
                    ' The binding uses whatever DataSource holds at this moment, with
                    ' kv.Value.Format applied to the text.
                    cellValue.DataBindings.Add("Text", DataSource, kv.Value.DataBinding, kv.Value.Format)
                    AddHandler cellValue.BeforePrint, AddressOf Cell_BeforePrint
                End If
                _RowValue.Cells.Add(cellValue)
            Else
                For Each Dict In ReportModel.ListHeaderDynamicTable
                Dim cell = New XRTableCell()
                ' Each group gets an equal share of the width left after CountFixedCell(); for
                ' example, a usable width of 780 with 380 returned by CountFixedCell() and 2
                ' groups gives 200 per group.
                cell.WidthF = (PageWidth - _MarginLeft - _MarginRight - CountFixedCell()) /
                              ReportModel.ListHeaderDynamicTable.Count
                cell.Angle = kv.Value.Angle
                cell.HeightF = tableHeight
                    ' Empty groups add no header or value cells.
                    If Dict.Count > 0 Then
                        If _Complex Then
                            Dim Keys = Dict.Keys
                            ' In complex mode a "_dynamic" entry only takes groups that have at
                            ' least one key starting with its Tag, so several "_dynamic" entries
                            ' can each claim their own groups.
                            If Keys.Any(Function(d) d.StartsWith(kv.Value.Tag)) Then
                                Dim tableDynamic = CreateTableHeaderDynamic(cell.WidthF, tableHeight, kv.Value.Text,
                                                                            tableHeight, Dict, kv.Value.Angle)
                                cell.Controls.AddRange(New XRControl() {tableDynamic})
                                _RowHeader.Cells.Add(cell)
                                ' Called right after the header cell is added, so the group's
                                ' value cells land in _RowValue at the same position as its
                                ' header.
                                CreateDynamicCellValue(
                                    (PageWidth - _MarginLeft - _MarginRight - CountFixedCell()) /
                                    ReportModel.ListHeaderDynamicTable.Count, Dict)
                            End If

                        Else
                            ' Outside complex mode every non-empty group is added for each
                            ' "_dynamic" entry, and no angle is passed, so the group title keeps
                            ' the default of 0.
                            Dim tableDynamic = CreateTableHeaderDynamic(cell.WidthF, tableHeight, kv.Value.Text,
                                                                        tableHeight, Dict)
                            cell.Controls.AddRange(New XRControl() {tableDynamic})
                            _RowHeader.Cells.Add(cell)
                            CreateDynamicCellValue((PageWidth - _MarginLeft - _MarginRight - CountFixedCell()) /
                                    ReportModel.ListHeaderDynamicTable.Count, Dict)
                        End If

                    End If
                Next
            End If

        Next
        ' The row is added to its table only after all cells exist.
        _TableHeader.Rows.Add(_RowHeader)

        ' PageHeader is sized to the header table so the table repeats at the top of each page
        ' without extra gap.
        PageHeader.HeightF = _TableHeader.HeightF
        PageHeader.Controls.Add(_TableHeader)

        _TableValue.Rows.Add(_RowValue)
        Detail.Controls.Add(_TableValue)
        Detail.HeightF = _RowValue.HeightF

    End Sub

    ''' <summary>
    ''' Tạo ReportFooter
    ''' </summary>
    Public Sub SetUpReportFooter()
        ' The footer is a fixed layout. The two note lines span the full usable width, five title
        ' and signer pairs take one fifth of it each, and a place-and-date label sits at the right
        ' above the titles.
        Ghi_chu_footer.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular)
        Ghi_chu_footer.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.25!)
        Ghi_chu_footer.Name = "Ghi_chu_footer"
        Ghi_chu_footer.Text = _Ghi_chu
        Ghi_chu_footer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        ' This height must be set before the labels below, whose Y positions are computed from
        ' Ghi_chu_footer.HeightF. With 31.25, titles sit at 61.25 and signer names at 131.25.
        Ghi_chu_footer.SizeF = New System.Drawing.SizeF(PageWidth - _MarginLeft - _MarginRight, 31.25!)
        Ghi_chu_footer.StylePriority.UseFont = False
        Ghi_chu_footer.StylePriority.UseTextAlignment = False
        Ghi_chu_footer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft

        Ghi_chu_footer1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular)
        Ghi_chu_footer1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.25!)
        Ghi_chu_footer1.Name = "Ghi_chu_footer1"
        Ghi_chu_footer1.Text = _Ghi_chu1
        Ghi_chu_footer1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Ghi_chu_footer1.SizeF = New System.Drawing.SizeF(PageWidth - _MarginLeft - _MarginRight, 31.25!)
        Ghi_chu_footer1.StylePriority.UseFont = False
        Ghi_chu_footer1.StylePriority.UseTextAlignment = False
        Ghi_chu_footer1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft

        Tieu_de_chuc_danh1.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                          (System.Drawing.FontStyle.Bold))
        Tieu_de_chuc_danh1.LocationFloat = New DevExpress.Utils.PointFloat(0, Ghi_chu_footer.HeightF + 30)
        Tieu_de_chuc_danh1.Name = "Tieu_de_chuc_danh1"
        ' Only the first column reads its title and signer from ReportModel. Columns two to five
        ' use fixed titles and empty signer names.
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_chuc_danh1.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5, 23.0!)
        Tieu_de_chuc_danh1.StylePriority.UseFont = False
        Tieu_de_chuc_danh1.StylePriority.UseTextAlignment = False
        Tieu_de_chuc_danh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_nguoi_ky1.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                         (System.Drawing.FontStyle.Bold))
        Tieu_de_nguoi_ky1.LocationFloat = New DevExpress.Utils.PointFloat(0, Ghi_chu_footer.HeightF + 100)
        Tieu_de_nguoi_ky1.Name = "Tieu_de_nguoi_ky1"
        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_nguoi_ky1.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5, 23.0!)
        Tieu_de_nguoi_ky1.StylePriority.UseFont = False
        Tieu_de_nguoi_ky1.StylePriority.UseTextAlignment = False
        Tieu_de_nguoi_ky1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_chuc_danh2.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                          (System.Drawing.FontStyle.Bold))
        ' Column X positions are usable width / 5 times the column index; with a usable width of
        ' 750, the columns start at 0, 150, 300, 450 and 600.
        Tieu_de_chuc_danh2.LocationFloat = New DevExpress.Utils.PointFloat((PageWidth - _MarginLeft - _MarginRight) / 5 * 1,
                                                                           (Ghi_chu_footer.HeightF + 30))
        Tieu_de_chuc_danh2.Name = "Tieu_de_chuc_danh2"
        Tieu_de_chuc_danh2.Text = "GIÁO VỤ KHOA"
        Tieu_de_chuc_danh2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_chuc_danh2.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                            23.00002!)
        Tieu_de_chuc_danh2.StylePriority.UseFont = False
        Tieu_de_chuc_danh2.StylePriority.UseTextAlignment = False
        Tieu_de_chuc_danh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_nguoi_ky2.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                         (System.Drawing.FontStyle.Bold))
        Tieu_de_nguoi_ky2.LocationFloat = New DevExpress.Utils.PointFloat((PageWidth - _MarginLeft - _MarginRight) / 5 * 1,
                                                                          Ghi_chu_footer.HeightF + 100)
        Tieu_de_nguoi_ky2.Name = "Tieu_de_nguoi_ky2"
        Tieu_de_nguoi_ky2.Text = ""
        Tieu_de_nguoi_ky2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_nguoi_ky2.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                           23.00002!)
        Tieu_de_nguoi_ky2.StylePriority.UseFont = False
        Tieu_de_nguoi_ky2.StylePriority.UseTextAlignment = False
        Tieu_de_nguoi_ky2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_chuc_danh3.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                          (System.Drawing.FontStyle.Bold))
        Tieu_de_chuc_danh3.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 2, (Ghi_chu_footer.HeightF + 30))
        Tieu_de_chuc_danh3.Name = "Tieu_de_chuc_danh3"
        Tieu_de_chuc_danh3.Text = "TRƯỞNG KHOA"
        Tieu_de_chuc_danh3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_chuc_danh3.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                            23.00002!)
        Tieu_de_chuc_danh3.StylePriority.UseFont = False
        Tieu_de_chuc_danh3.StylePriority.UseTextAlignment = False
        Tieu_de_chuc_danh3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_nguoi_ky3.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                         (System.Drawing.FontStyle.Bold))
        Tieu_de_nguoi_ky3.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 2, Ghi_chu_footer.HeightF + 100)
        Tieu_de_nguoi_ky3.Name = "Tieu_de_nguoi_ky3"
        Tieu_de_nguoi_ky3.Text = ""
        Tieu_de_nguoi_ky3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_nguoi_ky3.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                           23.00002!)
        Tieu_de_nguoi_ky3.StylePriority.UseFont = False
        Tieu_de_nguoi_ky3.StylePriority.UseTextAlignment = False
        Tieu_de_nguoi_ky3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter

        Tieu_de_chuc_danh4.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                          (System.Drawing.FontStyle.Bold))
        Tieu_de_chuc_danh4.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 3, (Ghi_chu_footer.HeightF + 30))
        Tieu_de_chuc_danh4.Name = "Tieu_de_chuc_danh4"
        Tieu_de_chuc_danh4.Text = "TRƯỞNG PHÒNG ĐÀO TẠO"
        Tieu_de_chuc_danh4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_chuc_danh4.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                            23.00002!)
        Tieu_de_chuc_danh4.StylePriority.UseFont = False
        Tieu_de_chuc_danh4.StylePriority.UseTextAlignment = False
        Tieu_de_chuc_danh4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Tieu_de_chuc_danh4.Visible = True

        Tieu_de_nguoi_ky4.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                         (System.Drawing.FontStyle.Bold))
        Tieu_de_nguoi_ky4.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 3, Ghi_chu_footer.HeightF + 100)
        Tieu_de_nguoi_ky4.Name = "Tieu_de_nguoi_ky4"
        Tieu_de_nguoi_ky4.Text = ""
        Tieu_de_nguoi_ky4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_nguoi_ky4.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                           23.00002!)
        Tieu_de_nguoi_ky4.StylePriority.UseFont = False
        Tieu_de_nguoi_ky4.StylePriority.UseTextAlignment = False
        Tieu_de_nguoi_ky4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Tieu_de_nguoi_ky4.Visible = True

        ' The fifth column's labels are created here as locals instead of reusing existing
        ' controls, and exist only once this method adds them to ReportFooter.
        Dim Tieu_de_Chuc_danh5 = New XRLabel()
        Tieu_de_Chuc_danh5.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                          (System.Drawing.FontStyle.Bold))
        Tieu_de_Chuc_danh5.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 4, (Ghi_chu_footer.HeightF + 30))
        Tieu_de_Chuc_danh5.Name = "Tieu_de_Chuc_danh5"
        ' vbCrLf splits the title over two lines, which prints only because Multiline is set
        ' below.
        Tieu_de_Chuc_danh5.Text = "KT. HIỆU TRƯỞNG" & vbCrLf & "PHÓ HIỆU TRƯỞNG"
        Tieu_de_Chuc_danh5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_Chuc_danh5.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                            23.00002!)
        Tieu_de_Chuc_danh5.StylePriority.UseFont = False
        Tieu_de_Chuc_danh5.StylePriority.UseTextAlignment = False
        Tieu_de_Chuc_danh5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Tieu_de_Chuc_danh5.Multiline = True
        Tieu_de_Chuc_danh5.Visible = True

        Dim Tieu_de_nguoi_ky5 = New XRLabel()
        Tieu_de_nguoi_ky5.Font = New System.Drawing.Font("Times New Roman", 9.75!,
                                                         (System.Drawing.FontStyle.Bold))
        Tieu_de_nguoi_ky5.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) / 5 * 4, Ghi_chu_footer.HeightF + 100)
        Tieu_de_nguoi_ky5.Name = "Tieu_de_nguoi_ky5"
        Tieu_de_nguoi_ky5.Text = ""
        Tieu_de_nguoi_ky5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_nguoi_ky5.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 5,
                                                           23.00002!)
        Tieu_de_nguoi_ky5.StylePriority.UseFont = False
        Tieu_de_nguoi_ky5.StylePriority.UseTextAlignment = False
        Tieu_de_nguoi_ky5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Tieu_de_nguoi_ky5.Visible = True

        Tieu_de_noi_ky.Font = New System.Drawing.Font("Times New Roman", 9.75!, (System.Drawing.FontStyle.Italic))
        ' X is usable width * 2.5 / 4 + 25; with 750 that is 493.75, and the 250-wide label is
        ' right-aligned so the date ends at 743.75, inside the usable width.
        Tieu_de_noi_ky.LocationFloat = New DevExpress.Utils.PointFloat(
            (PageWidth - _MarginLeft - _MarginRight) * 2.5 / 4 + 25, Ghi_chu_footer.HeightF + 10.0F)
        Tieu_de_noi_ky.Name = "Tieu_de_noi_ky"
        ' The place text from ReportModel is followed directly by GetReportDate() with no
        ' separator added here.
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & GetReportDate()
        Tieu_de_noi_ky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Tieu_de_noi_ky.SizeF = New System.Drawing.SizeF((PageWidth - _MarginLeft - _MarginRight) / 3, 23.0!)
        Tieu_de_noi_ky.StylePriority.UseTextAlignment = False
        Tieu_de_noi_ky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight

        ' The labels are positioned absolutely, so the order in this array does not affect the
        ' layout.
        ReportFooter.Controls.AddRange({Ghi_chu_footer, Ghi_chu_footer1, Tieu_de_nguoi_ky4, Tieu_de_chuc_danh3, Tieu_de_noi_ky, Tieu_de_chuc_danh4, Tieu_de_nguoi_ky3,
                                         Tieu_de_chuc_danh1, Tieu_de_nguoi_ky1, Tieu_de_chuc_danh2,
                                         Tieu_de_nguoi_ky2, Tieu_de_Chuc_danh5, Tieu_de_nguoi_ky5})
        ReportFooter.Name = "ReportFooter"
    End Sub

    ''' <summary>
    ''' Adds one value cell per group entry to _RowValue, in dictionary order, matching the
    ''' sub-header cells built by CreateTableHeaderDynamic for the same dictionary.
    ''' </summary>
    Public Overrides Sub CreateDynamicCellValue(Optional ByVal cellValueWidth As Single = 0,
                                                Optional ByVal dict As Dictionary(Of String, CellReport) = Nothing)
        For Each kv In dict
            Dim cell = New XRTableCell()
            cell.Text = kv.Value.Text
            cell.Name = kv.Key
            cell.Angle = kv.Value.Angle
            ' Value cells split the group width evenly, so they sum to the group's header width;
            ' 200 across 4 entries gives 50 each.
            cell.WidthF = cellValueWidth / dict.Count
            If kv.Value.DataBinding.Length > 0 Then
                ' Unlike fixed columns, no format string is passed, so the bound value prints with
                ' its default text form.
                cell.DataBindings.Add("Text", DataSource, kv.Value.DataBinding)
                AddHandler cell.BeforePrint, AddressOf Cell_BeforePrint
            End If
            ' The shading handler is attached whether or not the cell is bound. FillBackColor
            ' reads the column value directly rather than the cell text, so the comma rewrite that
            ' runs first does not affect its comparisons.
            Dim caller = New MyDelegate(Function(_cell) Me.FillBackColor(_cell, kv.Value.DataBinding))
            If cell.Name = kv.Key Then
                AddHandler cell.BeforePrint, Function() caller.Invoke(cell)
            End If
            _RowValue.Cells.Add(cell)
        Next
    End Sub

    ''' <summary>
    ''' Shades a failing mark RosyBrown, chosen by the binding name's first two letters. "MI" fails
    ''' below 5, "MC" fails on grade F or F+, and "MS" fails below 1. One cell object prints every
    ''' record, so each branch sets white explicitly to clear the previous record's colour. Any
    ''' exception is caught and sets the colour to white.
    ''' </summary>
    Function FillBackColor(ByVal cell As XRTableCell, ByVal Name As String) As Integer
        Try
            ' The value is converted to a string. The numeric branches then compare that string
            ' with a number through Visual Basic's implicit conversion, so a non-numeric mark
            ' throws and ends in the Catch.
            Dim data = GetCurrentColumnValue(Name).ToString
            cell.StylePriority.UseBackColor = True

            ' A binding name shorter than two characters throws here and ends white. A prefix
            ' outside the three cases leaves BackColor unchanged even though UseBackColor is
            ' already on.
            Select Case Name.Substring(0, 2)
                Case "MI" 'TBNH>5
                    If data.ToString() <> "" Then
                        ' Example: "4.5" converts to 4.5, which is below 5, so the cell is shaded;
                        ' "5" stays white.
                        If data >= 5 Then
                            cell.BackColor = Color.White
                        Else
                            cell.BackColor = Color.RosyBrown
                        End If

                    Else
                        cell.BackColor = Color.White
                    End If

                Case "MC" 'Loại F và F+
                    If data.ToString() <> "" Then
                        If data = "F" Or data = "F+" Then
                            cell.BackColor = Color.RosyBrown
                        Else
                            cell.BackColor = Color.White
                        End If
                    Else
                        cell.BackColor = Color.White
                    End If

                Case "MS" 'tbmchu <1
                    If data.ToString() <> "" Then
                        ' Example: "0" is below 1 and is shaded; "1" or higher stays white.
                        If data >= 1 Then
                            cell.BackColor = Color.White
                        Else
                            cell.BackColor = Color.RosyBrown
                        End If

                    Else
                        cell.BackColor = Color.White
                    End If

            End Select

            ' On the Catch path the function ends without Return and gives the Integer default of
            ' 0, so callers get 0 either way.
            Return 0
        Catch e As Exception
            cell.BackColor = Color.White
        End Try
    End Function


    ''' <summary>
    ''' Builds a two-row nested table for one group: a title row holding headerFirstRow in a single
    ''' cell, then one sub-header cell per dictionary entry.
    ''' </summary>
    Public Overrides Function CreateTableHeaderDynamic(Optional ByVal width As Single = 0,
                                                       Optional ByVal height As Single = 0,
                                                       Optional ByVal headerFirstRow As String = "",
                                                       Optional ByVal heightFirstRow As Single = 0,
                                                       Optional ByVal dict As Dictionary(Of String, CellReport) = Nothing, Optional ByVal Angle As Integer = 0
                                                       ) As XRTable
        Dim tableDynamic = New XRTable()
        tableDynamic.Borders = DevExpress.XtraPrinting.BorderSide.All
        tableDynamic.SizeF = New System.Drawing.SizeF(width, height)

        Dim rowHeaderDynamic = New XRTableRow()
        ' The second row gets what is left of the table height; for example, height 60 with
        ' heightFirstRow 20 leaves 40.
        rowHeaderDynamic.HeightF = heightFirstRow
        Dim cellHeaderWithDynamic = New XRTableCell
        cellHeaderWithDynamic.Text = headerFirstRow
        cellHeaderWithDynamic.Angle = Angle
        ' Top, right and bottom only, with no left edge, so this cell does not draw a second line
        ' over the border of the header cell that holds this table.
        cellHeaderWithDynamic.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or
                                        DevExpress.XtraPrinting.BorderSide.Bottom
        rowHeaderDynamic.Cells.Add(cellHeaderWithDynamic)
        tableDynamic.Rows.Add(rowHeaderDynamic)

        Dim rowHeader2Dynamic = New XRTableRow()
        rowHeader2Dynamic.HeightF = height - heightFirstRow
        Dim _dict As KeyValuePair(Of String, CellReport)
        Dim count = 0
        For Each _dict In dict
            Dim cell2 = New XRTableCell
            ' Only the first sub-header cell drops its left border, for the same reason; later
            ' cells keep the table's all-side borders.
            If count = 0 Then
                cell2.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or
                                DevExpress.XtraPrinting.BorderSide.Bottom
            End If
            cell2.Text = _dict.Value.Text
            cell2.Name = _dict.Key
            ' Sub-header widths come from each entry's own Width, while the matching value cells
            ' use an even split of the group width.
            cell2.WidthF = _dict.Value.Width
            cell2.Multiline = True
            cell2.Angle = _dict.Value.Angle
            rowHeader2Dynamic.Cells.Add(cell2)
            count = count + 1
        Next
        tableDynamic.Rows.Add(rowHeader2Dynamic)

        Return tableDynamic
    End Function

    ''' <summary>
    ''' Nếu dữ liệu trong ô là số thì thay dấu "." bằng dấu ","
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">e</param>
    Private Sub Cell_BeforePrint(sender As Object, e As PrintEventArgs)
        ' Senders that are not table cells are ignored.
        Dim rtCell As XRTableCell = TryCast(sender, XRTableCell)

        If rtCell IsNot Nothing Then
            Dim res As String = rtCell.Text
            ' The test runs on the already formatted text, and every "." is replaced, so "7.25"
            ' prints as "7,25".
            If IsNumeric(res) Then
                rtCell.Text = rtCell.Text.Replace(".", ",")
            End If
        End If
    End Sub

End Class
End Namespace
