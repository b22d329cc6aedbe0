' Builds a report from a DataTable of rows with one column per count. The constructor sets the
' table as the data source and fills the header labels from the caption argument and shared
' ReportModel values. It then calls Binding, which ties each value control's Text to a column of
' that source.
Namespace TorvoLor
Public Class rptTongHopKetQuaHocTapRenLuyen
    Sub New(ByVal dt As DataTable, Tieu_de_1 As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Assigned before Binding runs, because every binding is added against Me.DataSource as it
        ' stands at that moment.
        Me.DataSource = dt

        Me.Tieu_de_1.Text = Tieu_de_1
        Me.Tieu_de_ten_bo.Text = TorvoLor.ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = TorvoLor.ReportModel.Tieu_de_ten_truong
        ' The place text and the report date are joined directly, with no separator added here.
        Me.Tieu_de_ngay.Text = TorvoLor.ReportModel.Tieu_de_noi_ki + TorvoLor.ReportModel.GetReportDate()

        ' Add any initialization after the InitializeComponent() call.
        Binding()
    End Sub

    Sub Binding()
        Me.Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Me.Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        ' Columns are looked up by the literal names "1" to "7", so dt must carry columns with
        ' exactly these names.
        Me.Tong_xuat_sac.DataBindings.Add("Text", Me.DataSource, "1")
        Me.Tong_gioi.DataBindings.Add("Text", Me.DataSource, "2")
        Me.Tong_kha.DataBindings.Add("Text", Me.DataSource, "3")
        Me.Tong_tb_kha.DataBindings.Add("Text", Me.DataSource, "4")
        Me.Tong_trung_binh.DataBindings.Add("Text", Me.DataSource, "5")
        Me.Tong_yeu.DataBindings.Add("Text", Me.DataSource, "6")
        Me.Tong_kem.DataBindings.Add("Text", Me.DataSource, "7")

        ' The Z-prefixed controls bind to the same columns again, so each shows the same values as
        ' its unprefixed counterpart.
        Me.ZTong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        Me.ZTong_xuat_sac.DataBindings.Add("Text", Me.DataSource, "1")
        Me.ZTong_gioi.DataBindings.Add("Text", Me.DataSource, "2")
        Me.ZTong_kha.DataBindings.Add("Text", Me.DataSource, "3")
        Me.ZTong_tb_kha.DataBindings.Add("Text", Me.DataSource, "4")
        Me.ZTong_trung_binh.DataBindings.Add("Text", Me.DataSource, "5")
        Me.ZTong_yeu.DataBindings.Add("Text", Me.DataSource, "6")
        Me.ZTong_kem.DataBindings.Add("Text", Me.DataSource, "7")
    End Sub

End Class
End Namespace
