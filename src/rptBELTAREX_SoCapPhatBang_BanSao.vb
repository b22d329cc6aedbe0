' Builds a DevExpress report from a DataTable. The constructor sets the data source and the header
' and signature texts from ReportModel, then Binding ties each field label to a column, and a
' BeforePrint handler shortens the printed birthplace.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBELTAREX_SoCapPhatBang_BanSao

    Sub New(ByVal dt As DataTable, ByVal Tieu_de As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Me.Tieu_de.Text = Tieu_de
        Me.Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong 'Tên trường
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo 'Tên bộ
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1 'Tên chức danh
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1 'Tên người được ủy quyền ký

        Call Binding()
    End Sub
#Region "Binding"
    Private Sub Binding()
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' The date is shown as day/month/year, so 5 March 2001 prints as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Huyen_Tinh_NS.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", Me.DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", Me.DataSource, "Quoc_tich")
        ' Only the year of Ngay_xet is shown, so 15/06/2020 prints as 2020.
        Nam_TN.DataBindings.Add("Text", Me.DataSource, "Ngay_xet", "{0:yyyy}")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")

    End Sub
    Private Sub Huyen_Tinh_NS_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Huyen_Tinh_NS.BeforePrint


        ' Each occurrence of the text is removed with a case-sensitive match, so "Huyện A, Tỉnh B"
        ' prints as "Huyện A, B".
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Tỉnh ", "")
        Huyen_Tinh_NS.Text = Huyen_Tinh_NS.Text.Replace("Thành phố ", "")
    End Sub



#End Region

End Class
End Namespace
