' Initializes the designer components, fills three header labels from ReportModel, then binds the
' given DataTable as the data source.
Namespace TorvoLor
Public Class rptThacSy_KetLuanHoiDongChamLuanVan
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' Tieu_de_noi_ki and GetReportDate are joined with no separator between them.
        Me.Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.DataSource = dt
    End Sub

End Class
End Namespace
