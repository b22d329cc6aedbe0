' Fills the report's header and signature labels from shared ReportModel values plus the two
' titles passed in, then calls binding to link detail cells to data fields and group rows by Buoi
' and Ngay. Two BeforePrint handlers then replace the bound text of two cells at print time,
' turning a literal backslash-n sequence into a real line break.
Namespace TorvoLor
Public Class rpt_MarkPhanBoLich
    Public Sub New(ByVal tieuDe1 As String, ByVal tieuDe2 As String)
        InitializeComponent()
        'Tên bộ
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        'Tên trường
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        'Tiêu đề 1
        Me.Tieu_de1.Text = tieuDe1
        'Tiêu đề 2
        Me.Tieu_de2.Text = tieuDe2
        'Tiêu đề người ký 1
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh3.ToUpper
        'Tiêu đề chức vụ
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4.ToUpper
        'Tiêu đề tên người ký 1
        Me.Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        'Tiêu đề ngày ký
        Me.Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & GetReportDate()
        ' binding adds bindings and group fields on every call, so calling it a second time would
        ' add them again.
        binding()
    End Sub
    Public Sub binding()
        Me.Gio_bat_dau.DataBindings.Add("Text", Me.DataSource, "Gio_bat_dau")
        Me.HoTen_MaSV.DataBindings.Add("Text", Me.DataSource, "HoTen_MaSV")
        Me.Lop.DataBindings.Add("Text", Me.DataSource, "Lop")
        Me.Ten_de_tai.DataBindings.Add("Text", Me.DataSource, "Ten_de_tai")
        Me.Can_bo_HD.DataBindings.Add("Text", Me.DataSource, "Can_bo_HD")
        Me.Hoi_dong_cham.DataBindings.Add("Text", Me.DataSource, "Hoi_dong_cham")

        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Buoi"))
        Me.Buoi.DataBindings.Add("Text", Me.DataSource, "Buoi")
        Me.GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ngay"))
        Me.Ngay.DataBindings.Add("Text", Me.DataSource, "Ngay")
    End Sub
    'Xử lý xuống dòng trong báo cáo
    Private Sub Hoi_dong_cham_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Hoi_dong_cham.BeforePrint
        Dim text As String = GetCurrentColumnValue("Hoi_dong_cham").ToString
        ' VB string literals have no escapes, so "\n" matches a backslash followed by n; for
        ' example, "A\nB" prints as A and B on separate lines.
        DirectCast(sender, DevExpress.XtraReports.UI.XRTableCell).Text = text.Replace("\n", System.Environment.NewLine)
    End Sub
    Private Sub HoTen_MaSV_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles HoTen_MaSV.BeforePrint
        ' Same line-break conversion as the council cell, applied to the name and student-code
        ' cell.
        Dim text As String = GetCurrentColumnValue("HoTen_MaSV").ToString
        DirectCast(sender, DevExpress.XtraReports.UI.XRTableCell).Text = text.Replace("\n", System.Environment.NewLine)
    End Sub
End Class
End Namespace
