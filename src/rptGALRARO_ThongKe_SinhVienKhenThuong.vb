' Fills a report's header and signature labels from constructor arguments and fixed text, then
' binds each detail cell and each total cell to a named field of the report's data source. The
' constructor must run InitializeComponent before setting any label text. The caller must assign
' DataSource before calling Binding, because every binding reads Me.DataSource at the moment it is
' added.
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_SinhVienKhenThuong

    Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_he_khoa As String, ByVal Tieu_de_noi_ky As String, ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh3 As String, ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky3 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_trang_in.Text = "THỐNG KÊ HỌC SINH, SINH VIÊN ĐƯỢC KHEN THƯỞNG"
        Me.Tieu_de_thoi_gian.Text = "Tính đến " & Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Me.Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3

    End Sub


    ''' <summary>
    ''' Call this once, after DataSource is set. Each binding links a control's Text to the field
    ''' named by the third argument.
    ''' </summary>
    Public Sub Binding()

        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        TongSV_Nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_Nganh")
        TongSV_KhenThuong.DataBindings.Add("Text", Me.DataSource, "TongSV_KhenThuong")
        TongSV_Nam.DataBindings.Add("Text", Me.DataSource, "TongSV_Nam")
        TongSv_Nu.DataBindings.Add("Text", Me.DataSource, "TongSV_Nu")
        TongSV_DanToc.DataBindings.Add("Text", Me.DataSource, "TongSV_DanToc")
        TongSV_KT_CTruong.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CTruong")
        TongSV_KT_CBo.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CBo")
        TongSV_KT_CQuanHuyen.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuanHuyen")
        TongSV_KT_CThanhPho.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CThanhPho")
        TongSV_KT_CQuocGia.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuocGia")
        TongSV_KT_CQuocGiaTCNN.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuocGiaTCNN")

        ' Each total control binds the same field as its matching detail control above, so both
        ' read the same data values.
        Tong_TongSV_Nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_Nganh")
        Tong_TongSV_KhenThuong.DataBindings.Add("Text", Me.DataSource, "TongSV_KhenThuong")
        Tong_TongSV_Nam.DataBindings.Add("Text", Me.DataSource, "TongSV_Nam")
        Tong_TongSV_Nu.DataBindings.Add("Text", Me.DataSource, "TongSV_Nu")
        Tong_TongSV_DanToc.DataBindings.Add("Text", Me.DataSource, "TongSV_DanToc")
        ' These total control names drop the "KT_" part, but the field names they bind still
        ' include it.
        Tong_TongSV_CTruong.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CTruong")
        Tong_TongSV_CBo.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CBo")
        Tong_TongSV_CQuanHuyen.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuanHuyen")
        Tong_TongSV_CThanhPho.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CThanhPho")
        Tong_TongSV_CQuocGia.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuocGia")
        Tong_TongSV_CQuocGiaTCNN.DataBindings.Add("Text", Me.DataSource, "TongSV_KT_CQuocGiaTCNN")

    End Sub

End Class
End Namespace
