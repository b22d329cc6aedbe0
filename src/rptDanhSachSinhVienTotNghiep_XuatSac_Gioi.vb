' Builds a printable list of graduating students from a DataTable, grouped by faculty and then by
' class, with title, signer and footer texts filled from ReportModel. The constructor sets the
' data source and fixed texts, then calls Binding to attach group fields and row bindings. While
' printing, the BeforePrint handlers share two counters: each faculty is numbered in Roman form,
' and classes are numbered from 1 again within each faculty.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UI.XRChart
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraCharts
Imports ESS.Bussines
Imports ESS.Objects
Namespace TorvoLor
Public Class rptDanhSachSinhVienTotNghiep_XuatSac_Gioi
    Sub New(ByVal dt As DataTable, ByVal _Tieu_de As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de.Text = _Tieu_de
        ' The count covers every row of dt, not each group.
        Tieu_de_footer.Text = "Ẩn đinh danh sách trên có " & dt.Rows.Count & " sinh viên."
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Binding()
    End Sub
    Private Sub Binding()
        GroupHeader2.GroupFields.Add(New GroupField("Ten_khoa"))
        GroupHeader1.GroupFields.Add(New GroupField("Ten_lop"))


        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        ' The bracketed names are field placeholders that the report fills from each row when it
        ' prints.
        Ten_lop.Text = "Lớp [Ten_lop] [Chuyen_nganh] ([Nien_khoa])"
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")

        TC.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT")
        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
    End Sub
    Dim STT_Khoa As Integer = 0
    Dim STT_Lop As Integer = 0
    Private Sub rptDanhSachSinhVienTotNghiep_XuatSac_Gioi_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here makes each new rendering of the report start faculty numbering at 1.
        STT_Khoa = 0
    End Sub
    Private Sub XrTableCell21_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrTableCell21.BeforePrint
        ' CInt throws on non-numeric text, so this needs XrTable4's handler to have written the
        ' counter into the cell first.
        XrTableCell21.Text = ReportModel.ToRoman(CInt(XrTableCell21.Text)) & ". "
    End Sub

    Private Sub XrTable4_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrTable4.BeforePrint
        STT_Khoa += 1
        XrTableCell21.Text = STT_Khoa
        ' Class numbering restarts for each faculty, so the third class of any faculty gets "3. ".
        STT_Lop = 0
    End Sub

    Private Sub XrTableCell22_BeforePrint(sender As Object, e As PrintEventArgs) Handles XrTableCell22.BeforePrint
        STT_Lop += 1
        XrTableCell22.Text = STT_Lop & ". "
    End Sub
End Class
End Namespace
