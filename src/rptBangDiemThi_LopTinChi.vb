' Builds a DevExpress exam-score report for a credit class from a DataTable: the constructor sets
' the table as data source, fills header captions from ReportModel, then binds row fields to its
' columns, grouped by Ten_lop.
Imports ESS.Utils

Namespace TorvoLor
Public Class rptBangDiemThi_LopTinChi
    Public Sub New(dt As DataTable)
        InitializeComponent()
        DataSource = dt

        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban

        ' Must run after DataSource is assigned, since each binding below captures DataSource when
        ' added.
        Bindings()

        Ngay_in.Text = ReportModel.Ngay_in()
    End Sub
#Region "Bindings"
    Private Sub Bindings()
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_lop"))

        ' Bracketed names are field placeholders filled from the current row.
        HocKy_NamHoc.Text = "Học kỳ [Hoc_ky] - Năm học [Nam_hoc]"
        Ten_mon.Text = "[Ten_mon] ([Ky_hieu]) - [Ten_lop_hp]"
        So_tin_chi.Text = "Số tín chỉ: [So_tin_chi]"

        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        ' Prints dates with a two-digit year.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")

        TBCTP.DataBindings.Add("Text", DataSource, "TBCTP")
        Diem_thi.DataBindings.Add("Text", DataSource, "Diem_thi")
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ghi_chu")
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
    End Sub
#End Region
End Class
End Namespace
