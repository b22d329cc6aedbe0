' Builds a DevExpress report from a caller-supplied DataTable that shows a count for each
' specialization, course and faculty, grouped by faculty ID. The constructor assigns the table as
' the data source, fills the heading and signature labels from ReportModel for the
' graduation-review function, and then calls Bindings. Bindings must run after the data source is
' set, because every binding reads Me.DataSource.
Imports ESS.Bussines.NThongKe
Imports ESS.Bussines
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptLANNERIA_ThongKeSinhVienChuaTotNghiep
    Dim mTong_khoa As Integer = 0
    Dim Nhom_khoa As Integer = 0
    Dim mID_khoa As Integer = 0

    Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong()
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3(EnumNConst.ChucNang.XetTotNghiep)
        ' The designer's default title stays when ReportModel returns an empty string; otherwise
        ' the returned text replaces it.
        If ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep) <> "" Then Tieu_de.Text = ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep)
        Bindings()
    End Sub

    Private Sub Bindings()
        ' Rows that share an ID_khoa value are gathered under one GroupHeader1 section.
        GroupHeader1.GroupFields.Add(New GroupField("ID_khoa"))
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        So_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        ' sKhoa holds the faculty ID in Tag, while its Text shows the count bound further down.
        sKhoa.DataBindings.Add("Tag", Me.DataSource, "ID_khoa")
        zSo_luong.DataBindings.Add("Text", Me.DataSource, "So_luong")
        sKhoa.DataBindings.Add("Text", Me.DataSource, "So_luong")
        zKhoa.DataBindings.Add("Text", Me.DataSource, "So_luong")
    End Sub


    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub


End Class
End Namespace
