' Fills a DevExpress report from a DataTable, setting heading texts and binding row fields grouped
' by Chuyen_nganh.
Namespace TorvoLor
Public Class rptBELTAREXDanhSachSVTNTheoDot_Page

    Public Sub New(ByVal dt As DataTable, td1 As String, td2 As String, td3 As String)
        InitializeComponent()
        Tieu_de1.Text = td1
        Tieu_de2.Text = td2
        Tieu_de3.Text = td3
        ' The signer heading comes from shared ReportModel state, not from a constructor argument.
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' This must be set before Binding, which passes Me.DataSource to every field binding.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        ' Grouping on Chuyen_nganh places rows with the same value under one GroupHeader1 band.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Chuyen_nganh"))
        ChuyenNganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh")
        TBCH4.DataBindings.Add("Text", Me.DataSource, "TBCHT")
        XepLoai.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        QD.DataBindings.Add("Text", Me.DataSource, "QD")
    End Sub
End Class
End Namespace
