' Builds a DevExpress scholarship list report from a DataTable. The constructor sets the table as
' the data source, fills the header text from its arguments and ReportModel, and binds each detail
' and total control to a column of that table. When the table has rows, its first row must hold
' So_qd and a date-convertible Ngay_qd.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptThongKeHocBong_DanhSach_MauTruong
    Public Sub New(dt As DataTable, _Tieu_de1 As String, _Tieu_de2 As String)
        ' This call is required by the designer.
        InitializeComponent()
        Me.DataSource = dt
        ' An empty table leaves QuyetDinh with its designer text. Otherwise only the first row's
        ' decision number and date are used, with a two-digit day and month and a four-digit year.
        If dt.Rows.Count > 0 Then
            QuyetDinh.Text = "(Kèm theo Quyết định số: " & dt.Rows(0)("So_qd") & " / QĐ - HVM, ngày " & CDate(dt.Rows(0)("Ngay_qd")).ToString("dd") & " tháng " & CDate(dt.Rows(0)("Ngay_qd")).ToString("MM") & " năm " & CDate(dt.Rows(0)("Ngay_qd")).ToString("yyyy") & ")"
        End If

        Dim _Ngay_report As String = ReportModel.GetReportDate()

        'Tạo tiêu đề báo cáo
        Tieu_de1.Text = _Tieu_de1
        Tieu_de2.Text = _Tieu_de2

        'Tạo nội dung báo cáo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban

        'DATATABLE
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT")
        TBCRL.DataBindings.Add("Text", DataSource, "TBCRL")
        Ten_xep_loai.DataBindings.Add("Text", DataSource, "Ten_xep_loai")
        ' The n0 format adds group separators and drops decimals, so 1500000 shows as 1,500,000
        ' under an en-US culture.
        HB_HT.DataBindings.Add("Text", DataSource, "HB_HT", "{0:n0}")
        So_tai_khoan.DataBindings.Add("Text", DataSource, "So_tai_khoan")
        Chi_nhanh.DataBindings.Add("Text", DataSource, "Chi_nhanh")
        zHB_HT.DataBindings.Add("Text", DataSource, "Tong_tien", "{0:n0}")
        Sotien_chu.DataBindings.Add("Text", DataSource, "Sotien_chu")
        Tong_sv.DataBindings.Add("Text", DataSource, "Tong_sv")

    End Sub


End Class
End Namespace
