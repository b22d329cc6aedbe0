' Builds a printed report from a DataTable and a period name. The constructor copies shared header
' and signer titles from ReportModel into fixed labels, then binds each row control to a column.
' Two BeforePrint handlers adjust the bound text just before each control prints.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptBELTAREX_SoCapPhatPhuLuc_Bang2VLVH
    ''' <summary>
    ''' Binding runs last because it passes the Me.DataSource assigned here to every binding.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Ten_dot As String)
        InitializeComponent()
        Me.DataSource = dt
        Me.Ten_dot.Text = Ten_dot
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Binding()
    End Sub
    Private Sub Binding()
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        ThoiGianDaoTao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")
        Loai_dao_dao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        ' Only the year part of Ngay_xet is shown.
        Nam_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Ngay_xet", "{0:yyyy}")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Huyen_Tinh_NS.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        ' Formats two decimals with group separators, so 3.456 prints as 3.46.
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao_cn")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
    End Sub

    Private Sub ThoiGianDaoTao_BeforePrint(sender As Object, e As PrintEventArgs) Handles ThoiGianDaoTao.BeforePrint
        ' Runs after the bound value is set, so a value of 4 prints as "4 năm".
        ThoiGianDaoTao.Text += " năm"
    End Sub

    Private Sub Huyen_Tinh_NS_BeforePrint(sender As Object, e As PrintEventArgs) Handles Huyen_Tinh_NS.BeforePrint
        ' Replace strips the prefix anywhere in the text, so "Tỉnh A" becomes "A".
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Tỉnh ", "")
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Thành phố ", "")
    End Sub
End Class
End Namespace
