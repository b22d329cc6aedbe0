' Fills a certificate-register report from a DataTable: the constructor sets the data source and
' header texts, then calls Binding to tie labels to table columns.
Namespace TorvoLor
Public Class rptSoGocCapChungChi

    Public Sub New(dt As DataTable, Optional _Tieu_de1 As String = "", Optional _Tieu_de2 As String = "", Optional _Tieu_de3 As String = "")
        InitializeComponent()
        DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' Binding reads DataSource when it runs, so it must come after DataSource is assigned.
        Binding()
        Tieu_de1.Text = _Tieu_de1
        Tieu_de2.Text = _Tieu_de2
        Tieu_de3.Text = _Tieu_de3
        ' Day and month are written without zero padding, so single digits stay one character.
        Ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString() & " tháng " & Date.Now.Month.ToString() & " năm " & Date.Now.Year
    End Sub

    Public Sub Binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        ' Unlike the other labels, this gets literal text with bracketed field names instead of a
        ' data binding.
        Xeploai_Diem.Text = "[Xep_hang]/[TBCHT]"
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub
End Class
End Namespace
