' Lists the rows of one DataTable as report labels, with heading texts from ReportModel and a
' title from the caller. A second DataTable is kept until the subreport prints and is then passed
' to a new subreport. The constructor sets DataSource before calling Binding, which reads it.
Imports System.Data.SqlClient
Namespace TorvoLor
Public Class rptIXLAVIO_DanhSachSinhVienThieuDiem
    Dim _dtTongHop As DataTable
    Public Sub New(dt As DataTable, dtTongHop As DataTable,
                   Tieu_de As String)
        InitializeComponent()

        Me.DataSource = dt
        ' Kept in a field because the subreport is built only at print time.
        _dtTongHop = dtTongHop
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Me.Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de.Text = Tieu_de
        ' Must follow the DataSource assignment, since every binding reads Me.DataSource.
        Call Binding()
    End Sub
    Private Sub Binding()
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Me.Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ky_hieu.DataBindings.Add("Text", Me.DataSource, "Ky_hieu")
        Me.Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        ' Here and in the next two bindings, the column names differ from the label names.
        Me.Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu_no")
        Me.Hoc_ky_thi.DataBindings.Add("Text", Me.DataSource, "Hoc_ky_Max")
        Me.Nam_hoc_thi.DataBindings.Add("Text", Me.DataSource, "Nam_hoc_Max")
        Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Me.Trang_thai_hoc.DataBindings.Add("Text", Me.DataSource, "Trang_thai_hoc")
    End Sub
    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A fresh subreport is created on each BeforePrint, always from the same stored table.
        Dim rpt = New rptIXLAVIO_DanhSachSinhVienThieuDiem_sub(_dtTongHop)
        XrSubreport1.ReportSource = rpt
    End Sub
End Class
End Namespace
