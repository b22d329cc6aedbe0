' Builds a DevExpress report of students writing a thesis, grouped by class name. The constructor
' takes a DataTable, copies header and signer titles from ReportModel, then binds labels to the
' table's columns. A counter is reset by each group header and incremented per detail row, and it
' feeds the total label.
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Public Class rptIXLAVIO_DanhSachSinhVienLamKhoaLuan
    ''' <summary>
    ''' Rows printed since the last group header; the three BeforePrint handlers share it.
    ''' </summary>
    Dim SoSV As Integer = 0
    Public Sub New(ByVal dt As System.Data.DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        ' Must follow the DataSource assignment, because every binding reads DataSource.
        Binding()
    End Sub
    Private Sub Binding()
        ' Each distinct Ten_lop value starts a group, so the count restarts per class.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_lop"))
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")

        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ten_de_tai.DataBindings.Add("Text", DataSource, "Ten_de_tai")
        Ho_ten_hhhv.DataBindings.Add("Text", DataSource, "Ho_ten_hhhv")

        Dia_diem.DataBindings.Add("Text", DataSource, "Thoi_gian_dia_diem")
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        SoSV += 1
    End Sub

    Private Sub lblTong_sv_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblTong_sv.BeforePrint
        ' Reads the counter at print time, e.g. after 12 detail rows it shows 12.
        lblTong_sv.Text = "Tổng số sinh viên: " & SoSV
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        SoSV = 0
    End Sub
End Class
End Namespace
