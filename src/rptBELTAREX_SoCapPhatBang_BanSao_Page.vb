' Prints one page of a report from a DataTable. The constructor sets the table as the data source,
' fills the title, date and signature labels from ReportModel, and then binds each detail label to
' a column. Just before printing, the birthplace label has its place-type words removed.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptBELTAREX_SoCapPhatBang_BanSao_Page
    Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        InitializeComponent()
        DataSource = dt
        Me.Tieu_de.Text = Tieu_de
        Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' Binding must run after DataSource is assigned, because each binding captures the
        ' DataSource value at the moment it is added.
        Binding()
    End Sub
    Private Sub Binding()
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ma_chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The format string renders a birth date of 5 March 2001 as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Huyen_Tinh_NS.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", DataSource, "Quoc_tich")
        ' Only the year of the Ngay_xet column is shown, so a value in 2020 prints as 2020.
        Nam_TN.DataBindings.Add("Text", DataSource, "Ngay_xet", "{0:yyyy}")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        So_hieu.DataBindings.Add("Text", DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", DataSource, "So_vao_so")
    End Sub
    Private Sub Huyen_Tinh_NS_BeforePrint(sender As Object, e As PrintEventArgs) Handles Huyen_Tinh_NS.BeforePrint
        ' Replace is case-sensitive and removes every occurrence anywhere in the text, trailing
        ' space included, so "A, Tỉnh B" becomes "A, B".
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Tỉnh ", "")
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Thành phố ", "")
    End Sub
End Class
End Namespace
