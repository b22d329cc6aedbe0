' Builds a report from a data table that shows eight count columns (Tong_so, Nam, Nu, Dan_toc,
' Trung_binh, Kha, Gioi, Xuat_sac), adding group levels at run time from a second table of
' grouping fields. The constructor reads the grouping rows and creates a header band and a summing
' footer band for each named field. It then attaches the data table and fills the title and
' signature labels from its arguments and ReportModel. It finishes by calling Binding, which must
' run after DataSource is set, because each binding takes the DataSource current when it is added.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rpt_ThongKePhanLoaiTotNghiep
    ''' <summary>
    ''' Turns a cell into a sum of its bound column that restarts at each group, so each footer
    ''' shows its own group's total rather than a running grand total.
    ''' </summary>
    Private Sub SetFunction(label As XRTableCell)
        Dim summary As New XRSummary
        summary.Func = SummaryFunc.Sum
        summary.Running = SummaryRunning.Group
        label.Summary = summary
    End Sub
    ''' <summary>
    ''' dtGroup holds one row per grouping level, each with a field name in Ten_truong and a caption
    ''' in Ten_hien_thi; dt supplies the rows that are printed and summed.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal _Tieu_de1 As String, ByVal _Tieu_de2 As String, ByVal dtGroup As DataTable)
        InitializeComponent()
        ' With exactly one grouping row no group bands are built, and only Ten_lop is bound to
        ' that row's field.
        If dtGroup.Rows.Count = 1 Then
            Ten_lop.DataBindings.Add("Text", Me.DataSource, dtGroup.Rows(0).Item("Ten_truong"))
        Else
            ' Walks the grouping rows from last to first and adds a header and footer pair for
            ' each row whose field name is not empty; rows with an empty name get no bands.
            For i = (dtGroup.Rows.Count - 1) To 0 Step -1
                If Not (dtGroup.Rows(i).Item("Ten_truong").ToString = "") Then
                    'tạo group
                    Dim ReportHeaderGroup As New GroupHeaderBand
                    Dim label As New XRTableCell With {.WidthF = 778.67, .Borders = DevExpress.XtraPrinting.BorderSide.All}
                    ' A row with caption A and field B gives the header text "A: [B]", the caption
                    ' followed by the bracketed field reference.
                    label.Text = dtGroup.Rows(i).Item("Ten_hien_thi") & ": [" & dtGroup.Rows(i).Item("Ten_truong") & "]"
                    label.Font = New Font("Times New Roman", 12, FontStyle.Bold)
                    ReportHeaderGroup.Controls.Add(label)

                    Dim ReportFooterGroup As New GroupFooterBand With {.HeightF = 25}

                    'tạo bảng
                    Dim table_DT As New DevExpress.XtraReports.UI.XRTable With {.WidthF = 778.67, .HeightF = 25, .Borders = DevExpress.XtraPrinting.BorderSide.All, .Font = New Font("Times New Roman", 12, FontStyle.Bold), .TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter}
                    Dim row_1 = New DevExpress.XtraReports.UI.XRTableRow
                    table_DT.Rows.Add(row_1)

                    Dim cell1 = New DevExpress.XtraReports.UI.XRTableCell With {.WidthF = 300.17}
                    row_1.Cells.Add(cell1)

                    Dim TitleCell = New DevExpress.XtraReports.UI.XRTableCell
                    TitleCell.Text = "Cộng " & dtGroup.Rows(i).Item("Ten_hien_thi")
                    ' Inserting the title at index 0 and the sum cells at 1 through 8 pushes cell1
                    ' to the end of the row, so the title leads and cell1 trails.
                    row_1.InsertCell(TitleCell, 0)
                    TitleCell.WidthF = 300.17

                    Dim Tong_so = New DevExpress.XtraReports.UI.XRTableCell
                    Tong_so.DataBindings.Add("Text", Me.DataSource, "Tong_so")
                    row_1.InsertCell(Tong_so, 1)
                    ' Each sum cell copies the width of the matching designer cell so the footer
                    ' columns line up with the designer's columns.
                    Tong_so.WidthF = yTong_so.WidthF
                    SetFunction(Tong_so)

                    Dim Nam = New DevExpress.XtraReports.UI.XRTableCell
                    Nam.DataBindings.Add("Text", Me.DataSource, "Nam")
                    row_1.InsertCell(Nam, 2)
                    Nam.WidthF = yNam.WidthF
                    SetFunction(Nam)

                    Dim Nu = New DevExpress.XtraReports.UI.XRTableCell
                    Nu.DataBindings.Add("Text", Me.DataSource, "Nu")
                    row_1.InsertCell(Nu, 3)
                    Nu.WidthF = yNu.WidthF
                    SetFunction(Nu)

                    Dim Dan_toc = New DevExpress.XtraReports.UI.XRTableCell
                    Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
                    row_1.InsertCell(Dan_toc, 4)
                    Dan_toc.WidthF = yDan_toc.WidthF
                    SetFunction(Dan_toc)

                    Dim TB = New DevExpress.XtraReports.UI.XRTableCell
                    TB.DataBindings.Add("Text", Me.DataSource, "Trung_binh")
                    row_1.InsertCell(TB, 5)
                    TB.WidthF = yTB.WidthF
                    SetFunction(TB)

                    Dim Kha = New DevExpress.XtraReports.UI.XRTableCell
                    Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
                    row_1.InsertCell(Kha, 6)
                    Kha.WidthF = yKha.WidthF
                    SetFunction(Kha)

                    Dim Gioi = New DevExpress.XtraReports.UI.XRTableCell
                    Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
                    row_1.InsertCell(Gioi, 7)
                    Gioi.WidthF = yGioi.WidthF
                    SetFunction(Gioi)

                    Dim Xuat_sac = New DevExpress.XtraReports.UI.XRTableCell
                    Xuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
                    row_1.InsertCell(Xuat_sac, 8)
                    Xuat_sac.WidthF = yXuat_sac.WidthF
                    SetFunction(Xuat_sac)

                    ReportFooterGroup.Controls.Add(table_DT)
                    'add group
                    ReportHeaderGroup.GroupFields.Add(New GroupField(dtGroup.Rows(i).Item("Ten_truong").ToString))
                    'thêm band group
                    Report.Bands.Add(ReportHeaderGroup)
                    Report.Bands.Add(ReportFooterGroup)
                    ReportHeaderGroup.HeightF = 23
                    label.HeightF = 23
                    label.Padding = 20
                End If
                ' On the first pass, which handles the last grouping row, Ten_lop is bound to that
                ' row's field even when the name is empty.
                If i = (dtGroup.Rows.Count - 1) Then
                    Ten_lop.DataBindings.Add("Text", Me.DataSource, dtGroup.Rows(i).Item("Ten_truong"))
                End If
            Next
        End If


        ' The data table is attached only after every group band exists, and the bindings made
        ' later in Binding use it.
        Me.DataSource = dt
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban
        Me.Tieu_de1.Text = _Tieu_de1
        Me.Tieu_de2.Text = _Tieu_de2
        ' The date parts are not zero-padded, so day 5 of month 3 gives "In ngày 5 tháng 3 năm"
        ' followed by the year.
        Me.Ngay_in.Text = "In ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        ' The signing place and the report date from ReportModel are joined with no separator
        ' between them.
        Me.Ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Call Binding()
    End Sub
    ''' <summary>
    ''' Binds both designer cell sets, the plain names and the y-prefixed ones, to the same eight
    ''' columns of the DataSource that is set when this runs.
    ''' </summary>
    Private Sub Binding()
        Tong_so.DataBindings.Add("Text", Me.DataSource, "Tong_so")
        Nam.DataBindings.Add("Text", Me.DataSource, "Nam")
        Nu.DataBindings.Add("Text", Me.DataSource, "Nu")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        TB.DataBindings.Add("Text", Me.DataSource, "Trung_binh")
        Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        Xuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
        yTong_so.DataBindings.Add("Text", Me.DataSource, "Tong_so")
        yNam.DataBindings.Add("Text", Me.DataSource, "Nam")
        yNu.DataBindings.Add("Text", Me.DataSource, "Nu")
        yDan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        yTB.DataBindings.Add("Text", Me.DataSource, "Trung_binh")
        yKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        yGioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        yXuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
    End Sub

End Class
End Namespace
