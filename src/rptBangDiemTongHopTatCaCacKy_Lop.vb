' Builds a DevExpress class grade report whose term columns are created at run time from the
' academic-year range in the data, with two cells per term (ĐTB L1 and ĐTB) in the header and
' detail rows. Each detail cell is bound to a data column named from the term number and the year,
' with a suffix chosen by the Thang10 flag (10-point or 4-point scale). Rows are grouped by
' Ten_lop, and a page counter is incremented by the page-header handler and reset to 1 by the
' group-header handler.
Namespace TorvoLor
Public Class rptBangDiemTongHopTatCaCacKy_Lop
    Dim Trang As Integer = 0
    Public Sub New(ByVal dt As DataTable, ByVal Thang10 As Boolean)
        InitializeComponent()
        DataSource = dt
        Dim Nien_khoa As String
        ' Only the first row is read, so an empty table fails here; the value is expected in
        ' "start-end" form, such as "2019-2023".
        Nien_khoa = dt.Rows(0).Item("Nien_khoa").ToString
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki3

        'Tim số học kỳ để chia cột Tiêu đề tổng tc ra(4): đối vói tat ca cac ky thi 4*2
        Dim SoCot As Integer
        Dim tach_namhoc() As String = Nien_khoa.Split("-")
        ' The year parts are converted from strings implicitly, so "2019-2023" gives 4.
        SoCot = tach_namhoc(1) - tach_namhoc(0)
        Dim Do_rong_tieu_de_TongTC As Double = Tieu_de_TongTC.WidthF
        ' For example, a header width of 400 with SoCot 4 gives 400 / ((4 + 1.3) * 2) ≈ 37.7 per
        ' term cell.
        Dim chiacot As Double = Do_rong_tieu_de_TongTC / ((SoCot + 1.3) * 2) '+1.3 để ước tính chữ dài cua TB/L1=1.3 lớn hơn TB=1 vì Tb/L1 gồm 2 kí tự, nên để độ dài cột của 
        'TB/L1 hơn 0.3 cột tb 

        Dim ColIndex As Integer = 4
        Dim RowIndex As Integer = 4
        ' Both end years are included, so "2019-2023" runs five years and, with two terms each,
        ' adds ten term columns.
        For i As Integer = Tach_namhoc(0) To Tach_namhoc(1)
            For k As Integer = 1 To 2
                Dim ColandRowInHocKy1 As New DevExpress.XtraReports.UI.XRTableCell
                XrTableRow1.InsertCell(ColandRowInHocKy1, ColIndex)
                ' The caption joins the last two digits of the year and the term number, so year
                ' 2019 term 1 gives "Học kỳ 191".
                ColandRowInHocKy1.Text = "Học kỳ " & i.ToString.Substring(2, 2) & k
                ColandRowInHocKy1.WidthF = chiacot
                'Tạo cột L1 và TB
                Dim TB_L1 As New DevExpress.XtraReports.UI.XRTableCell
                ' RowIndex places two sub-header cells per term, while ColIndex places one term
                ' cell per term.
                XrTableRow2.InsertCell(TB_L1, RowIndex)
                TB_L1.Text = "ĐTB L1"
                TB_L1.WidthF = chiacot / 2
                Dim TB As New DevExpress.XtraReports.UI.XRTableCell
                XrTableRow2.InsertCell(TB, RowIndex + 1)
                TB.Text = "ĐTB"
                TB.WidthF = chiacot / 2

                If Thang10 Then
                    Dim TB_L1_2 As New DevExpress.XtraReports.UI.XRTableCell
                    ' Detail cells go one position further right than the row-two sub-headers.
                    XrTableRow4.InsertCell(TB_L1_2, RowIndex + 1)
                    TB_L1_2.WidthF = chiacot / 2
                    ' For term 1 of 2019 this becomes "12019_L1", and the data table must contain
                    ' a column of that exact name.
                    TB_L1_2.Name = k & i.ToString & "_L1"
                    TB_L1_2.DataBindings.Add("Text", DataSource, TB_L1_2.Name)

                    'Thang 10 
                    Dim TB_2 As New DevExpress.XtraReports.UI.XRTableCell
                    XrTableRow4.InsertCell(TB_2, RowIndex + 2)
                    TB_2.WidthF = chiacot / 2
                    TB_2.Name = k & i.ToString
                    TB_2.DataBindings.Add("Text", DataSource, TB_2.Name)
                Else
                    'thang 4
                    'Tạo cột
                    Dim TBCot4_4 As New DevExpress.XtraReports.UI.XRTableCell
                    XrTableRow4.InsertCell(TBCot4_4, RowIndex + 1)
                    TBCot4_4.WidthF = chiacot / 2
                    ' On the 4-point scale the names carry "_L1_4" and "_4", such as "12019_L1_4"
                    ' and "12019_4".
                    TBCot4_4.Name = k & i.ToString & "_L1_4"
                    TBCot4_4.DataBindings.Add("Text", DataSource, TBCot4_4.Name)
                    'Tạo cột TB(thang 4)
                    Dim TB_4 As New DevExpress.XtraReports.UI.XRTableCell
                    XrTableRow4.InsertCell(TB_4, RowIndex + 2)
                    TB_4.WidthF = chiacot / 2
                    TB_4.Name = k & i.ToString & "_4"
                    TB_4.DataBindings.Add("Text", DataSource, TB_4.Name)
                End If
                ' Both indices advance after each term, keeping the sub-headers and detail cells
                ' under their term header.
                RowIndex = RowIndex + 2
                ColIndex = ColIndex + 1
            Next
        Next
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        TongTC.DataBindings.Add("Text", DataSource, "Tong_so_tc")
        If Thang10 Then
            TongDiem.DataBindings.Add("Text", DataSource, "Tong_diem10")
        Else
            TongDiem.DataBindings.Add("Text", DataSource, "Tong_diem4")
        End If

        ' The bracketed names are filled from the matching data fields when the report prints.
        Ten_lop.Text = "Lớp [Ten_lop] - Khóa [Khoa_hoc] - [Chuyen_nganh]"
        ' Grouping by class makes GroupHeader1 print for each class, and that is where the page
        ' counter is reset.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_lop"))


    End Sub
    Private Sub PageHeader_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        ' Trang keeps its value across pages, so it counts pages since the last reset.
        Trang += 1
        PageInfo.Text = "Trang " & Trang
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' The page header of this page has already been numbered, so this page counts as page 1.
        Trang = 1
    End Sub
End Class
End Namespace
