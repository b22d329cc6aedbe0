' Builds a report from a caller-supplied DataTable: it fills the header labels from ReportModel's
' shared titles, makes the table the data source, and binds each detail control's Text to one
' column by name.
Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeSoLieuTuyenSinhChinhQuy
    Public Sub New(ByVal dt As DataTable, ByVal Nam As String)
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Me.Tieu_de_chuc_danh2222.Text = ReportModel.Tieu_de_chuc_danh4
        If dt.Rows.Count > 0 Then

        End If
        ' Binding reads Me.DataSource, so the table must be assigned before Binding is called.
        Me.DataSource = dt
        Binding()
    End Sub

    Private Sub Binding()
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.CTTS_TheoKQTN.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Me.CTTS_DuBiDaiHoc.DataBindings.Add("Text", Me.DataSource, "Ten")
        Me.CTTS_XetTuyenThang.DataBindings.Add("Text", Me.DataSource, "CMND")
        Me.CTTS_Tong.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.XetTuyenTHPT_SLDK.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Me.XetTuyenTHPT_SLTrungTuyen.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        ' The {0:n2} format shows this column and the next with two decimals, so 7.456 displays as
        ' 7.46, using the current culture's separators.
        Me.XetTuyenTHPT_NguongDamBao.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky", "{0:n2}")
        Me.XetTuyenTHPT_DiemTrungTuyen.DataBindings.Add("Text", Me.DataSource, "TBCHT10_Ky", "{0:n2}")
    End Sub
End Class
End Namespace
