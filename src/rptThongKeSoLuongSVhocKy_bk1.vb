' Builds a student-count statistics report whose intake-year columns are created at run time from
' a second table. The constructor sets the main data source and header texts and stores the intake
' table. It then widens the header, detail and footer rows with one cell per intake, and only
' after that binds the fixed columns. Each dynamic cell is bound to a data column named "KH_" plus
' the intake value, so the main table must carry those columns. Footer cells get a report-wide sum
' through SetFunciton.
Imports ESS.Bussines
Imports ESS.Objects
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptThongKeSoLuongSVhocKy_bk1
    ''' <summary>
    ''' One row per intake; its "Khoa_hoc" value labels a column and names the data field for that
    ''' column.
    ''' </summary>
    Dim dtKhoaHoc As DataTable
    Sub New(ByVal dt As DataTable, ByVal Tieu_de_1 As String, ByVal _dtKhoaHoc As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Me.Tieu_de_1.Text = Tieu_de_1
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The signing line is built from the current date when the report is constructed, not when
        ' it is printed.
        Me.Tieu_de_noi_ky.Text = "Hưng Yên, ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year
        ' Must be assigned before the Draw calls below, because all of them read it.
        dtKhoaHoc = _dtKhoaHoc


        Draw_TieuDeKhoaHoc(lbTieu_de_khoa_hoc)
        Draw_Bin(lbGia_tri)
        Draw_Footer(lblGiaTriFooter)
        Binding()
    End Sub
    ''' <summary>
    ''' Binds the fixed cells; the z_ cells repeat the detail columns but show them summed over the
    ''' whole report.
    ''' </summary>
    Sub Binding()
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Ma_nganh.DataBindings.Add("Text", Me.DataSource, "Ma_chuyen_nganh")
        Ten_chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")

        So_lop_HC.DataBindings.Add("Text", Me.DataSource, "So_lop_HC")
        Cong_so_SV.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV")
        cs_khoai_chau.DataBindings.Add("Text", Me.DataSource, "cs_khoai_chau")
        cs_My_Hao.DataBindings.Add("Text", Me.DataSource, "cs_My_Hao")
        cs_Hai_Duong.DataBindings.Add("Text", Me.DataSource, "cs_Hai_Duong")
        Cong_so_SV_khoa.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV_khoa")
        Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")

        '======

        z_So_lop_HC.DataBindings.Add("Text", Me.DataSource, "So_lop_HC")
        SetFunciton(z_So_lop_HC)
        z_Cong_so_SV.DataBindings.Add("Text", Me.DataSource, "Cong_so_SV")
        SetFunciton(z_Cong_so_SV)
        z_cs_khoai_chau.DataBindings.Add("Text", Me.DataSource, "cs_khoai_chau")
        SetFunciton(z_cs_khoai_chau)
        ' This cell gets no summary, so it shows the bound "Sl_All" value rather than a total.
        z_Cong_so_SV_khoa.DataBindings.Add("Text", Me.DataSource, "Sl_All")
        z_cs_Hai_Duong.DataBindings.Add("Text", Me.DataSource, "cs_Hai_Duong")
        SetFunciton(z_cs_Hai_Duong)
        z_cs_My_Hao.DataBindings.Add("Text", Me.DataSource, "cs_My_Hao")
        SetFunciton(z_cs_My_Hao)

    End Sub

    ''' <summary>
    ''' The designer cell's width is split evenly: 300 wide over 3 years gives 100 per year; with
    ''' no intake row the split is skipped, since no cells are added then.
    ''' </summary>
    Private Sub Draw_TieuDeKhoaHoc(lbTieu_de_khoa_hoc As DevExpress.XtraReports.UI.XRTableCell)
        Dim inter_w As Decimal = lbTieu_de_khoa_hoc.WidthF
        If dtKhoaHoc.Rows.Count > 0 Then inter_w = inter_w / dtKhoaHoc.Rows.Count
        ' Each row except the last gets a new cell inserted at the designer cell's current index,
        ' which pushes the designer cell right. With intakes K1, K2, K3 the row reads K1, K2, and
        ' the designer cell takes K3. With no rows the loop is skipped and the designer cell is
        ' left unchanged.
        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1
            If i = dtKhoaHoc.Rows.Count - 1 Then
                lbTieu_de_khoa_hoc.Text = dtKhoaHoc.Rows(i)("Khoa_hoc").ToString
            Else
                Dim _cell = New DevExpress.XtraReports.UI.XRTableCell
                _cell.Text = dtKhoaHoc.Rows(i)("Khoa_hoc").ToString
                XrTableRow5.InsertCell(_cell, lbTieu_de_khoa_hoc.Index)
                _cell.WidthF = inter_w
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the same layout as the header, for the detail row. Each cell is named "KH_" plus the
    ''' intake and bound to the data column of that name, so K2 binds to field "KH_K2".
    ''' </summary>
    Private Sub Draw_Bin(Ten_Cot As DevExpress.XtraReports.UI.XRTableCell)
        Dim inter_w As Decimal = Ten_Cot.WidthF
        Dim num_cot As Integer = dtKhoaHoc.Rows.Count
        If num_cot > 0 Then inter_w = inter_w / num_cot
        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1
            If i = num_cot - 1 Then
                Ten_Cot.Name = "KH_" & dtKhoaHoc.Rows(i)("Khoa_hoc")
                Ten_Cot.DataBindings.Add("Text", Me.DataSource, Ten_Cot.Name)
            Else
                Dim _cell = New DevExpress.XtraReports.UI.XRTableCell
                _cell.Name = "KH_" & dtKhoaHoc.Rows(i)("Khoa_hoc")
                XrTableRow2.InsertCell(_cell, Ten_Cot.Index)
                _cell.DataBindings.Add("Text", Me.DataSource, _cell.Name)
                _cell.WidthF = inter_w
            End If
        Next
    End Sub
    ''' <summary>
    ''' Footer counterpart of Draw_Bin: it uses the same "KH_" bindings, each with a report-wide
    ''' sum, giving per-intake totals under the detail columns.
    ''' </summary>
    Private Sub Draw_Footer(Ten_Cot As DevExpress.XtraReports.UI.XRTableCell)
        Dim inter_w As Decimal = Ten_Cot.WidthF
        Dim num_cot As Integer = dtKhoaHoc.Rows.Count
        If num_cot > 0 Then inter_w = inter_w / num_cot
        For i As Integer = 0 To dtKhoaHoc.Rows.Count - 1
            If i = dtKhoaHoc.Rows.Count - 1 Then
                Ten_Cot.Name = "KH_" & dtKhoaHoc.Rows(i)("Khoa_hoc").ToString
                Ten_Cot.DataBindings.Add("Text", Me.DataSource, Ten_Cot.Name)
                SetFunciton(Ten_Cot)
            Else
                Dim _cell = New DevExpress.XtraReports.UI.XRTableCell
                _cell.Name = "KH_" & dtKhoaHoc.Rows(i)("Khoa_hoc").ToString
                XrTableRow4.InsertCell(_cell, Ten_Cot.Index)
                _cell.WidthF = inter_w
                _cell.DataBindings.Add("Text", Me.DataSource, _cell.Name)
                SetFunciton(_cell)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Replaces any summary on the cell with a Sum that runs across the entire report rather than
    ''' per group, so the cell prints the total of its bound field over all rows.
    ''' </summary>
    Public Sub SetFunciton(ByVal label As DevExpress.XtraReports.UI.XRTableCell)
        Dim functionSum As XRSummary = New XRSummary()
        functionSum.Func = SummaryFunc.Sum
        functionSum.Running = SummaryRunning.Report
        label.Summary = functionSum
    End Sub
End Class
End Namespace
