' Report whose constructor fills three header captions from ReportModel, sets the given table as
' its data source, then binds detail cells to that table's columns.
Namespace TorvoLor
Public Class rptIXLAVIO_BangSoSanhKQTNCacNam
    Public Sub New(dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh2222.Text = ReportModel.Tieu_de_chuc_danh4

        If dt.Rows.Count > 0 Then
        End If
        ' Set before Binding, which passes DataSource to every binding it adds.
        DataSource = dt
        Binding()
    End Sub
    Private Sub Binding()
        Nganh.DataBindings.Add("Text", DataSource, "Ma_sv")
        rowDetail_XS.DataBindings.Add("Text", DataSource, "Ho_dem")
        rowDetail_Gioi.DataBindings.Add("Text", DataSource, "Ten")
        rowDetail_Kha.DataBindings.Add("Text", DataSource, "CMND")
        rowDetail_TBK.DataBindings.Add("Text", DataSource, "Ten_lop")
        rowDetail_TB.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        rowDetail_Truot.DataBindings.Add("Text", DataSource, "Nien_khoa")
        ' The "{0:n2}" format shows two decimals, so 7.456 appears as 7.46.
        rowDetail_SLTN.DataBindings.Add("Text", DataSource, "TBCHT_Ky", "{0:n2}")
        Ghi_chu.DataBindings.Add("Text", DataSource, "TBCHT10_Ky", "{0:n2}")
    End Sub

End Class
End Namespace
