' Report that fills three header labels from shared ReportModel values, takes the given table as
' its data source and binds each detail label's Text to one column of it.
Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeSoLieuTuyenSinhLienThong
    Public Sub New(ByVal dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh2222.Text = ReportModel.Tieu_de_chuc_danh4
        If dt.Rows.Count > 0 Then

        End If

        ' Add any initialization after the InitializeComponent() call.
        DataSource = dt
        ' Binding must follow the DataSource assignment, since each binding is built against the
        ' current DataSource.
        Binding()
    End Sub

    Private Sub Binding()
        Lop.DataBindings.Add("Text", DataSource, "Ma_sv")


        So_sv_cuoi_khoa.DataBindings.Add("Text", DataSource, "Ho_dem")
        So_sv_tot_nghiep.DataBindings.Add("Text", DataSource, "Ten")
        Xs.DataBindings.Add("Text", DataSource, "CMND")
        Ty_le_xs.DataBindings.Add("Text", DataSource, "Ten_lop")
        Gioi.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Ty_le_gioi.DataBindings.Add("Text", DataSource, "Nien_khoa")
        ' Only these two average columns use n2, so 7.456 shows as 7.46.
        Kha.DataBindings.Add("Text", DataSource, "TBCHT_Ky", "{0:n2}")
        Ty_le_kha.DataBindings.Add("Text", DataSource, "TBCHT10_Ky", "{0:n2}")
    End Sub
End Class
End Namespace
