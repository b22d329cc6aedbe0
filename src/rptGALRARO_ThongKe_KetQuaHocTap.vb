Namespace TorvoLor
Public Class rptGALRARO_ThongKe_KetQuaHocTap
    ''' <summary>
    ''' Fills the report's heading and signature labels from the caller's strings.
    ''' InitializeComponent must run first because it creates the labels that the assignments below
    ''' write to.
    ''' </summary>
    Sub New(ByVal Tieu_de_ten_bo As String, _
            ByVal Tieu_de_ten_truong As String, _
            ByVal Tieu_de_he_khoa As String, _
            ByVal Tieu_de_noi_ky As String, _
            ByVal Tieu_de_chuc_danh1 As String, _
            ByVal Tieu_de_chuc_danh3 As String, _
            ByVal Tieu_de_nguoi_ky1 As String, _
            ByVal Tieu_de_nguoi_ky3 As String)

        InitializeComponent()
        ' Each parameter has the same name as a label, so Me. is needed to reach the label rather
        ' than the string argument.
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_trang_in.Text = "THỐNG KÊ KẾT QUẢ HỌC TẬP CỦA HỌC SINH, SINH VIÊN"
        ' GetReportDate is called here and again for the signing date. Only this copy has its
        ' commas stripped, so the two labels can show differently punctuated date text.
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
    ''' Reads Me.DataSource at the moment it is called, so it must be called after the data source
    ''' has been assigned.
    ''' </summary>
    Public Sub Binding()
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.TongSV_nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_nganh")
        Me.TongSV_XS.DataBindings.Add("Text", Me.DataSource, "TongSV_XS")
        Me.TongSV_Gioi.DataBindings.Add("Text", Me.DataSource, "TongSV_Gioi")
        Me.TongSV_Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_Kha")
        Me.TongSV_TBK.DataBindings.Add("Text", Me.DataSource, "TongSV_TBK")
        Me.TongSV_TB.DataBindings.Add("Text", Me.DataSource, "TongSV_TB")
        Me.TongSV_Yeu.DataBindings.Add("Text", Me.DataSource, "TongSV_Yeu")
        Me.TongSV_Kem.DataBindings.Add("Text", Me.DataSource, "TongSV_Kem")

        ' These total controls bind to the same columns as the row fields above. Any summing comes
        ' from the controls' own settings, not from this method.
        Me.Tong_TongSV_nganh.DataBindings.Add("Text", Me.DataSource, "TongSV_nganh")
        Me.Tong_TongSV_XS.DataBindings.Add("Text", Me.DataSource, "TongSV_XS")
        Me.Tong_TongSV_Gioi.DataBindings.Add("Text", Me.DataSource, "TongSV_Gioi")
        Me.Tong_TongSV_Kha.DataBindings.Add("Text", Me.DataSource, "TongSV_Kha")
        Me.Tong_TongSV_TBK.DataBindings.Add("Text", Me.DataSource, "TongSV_TBK")
        Me.Tong_TongSV_TB.DataBindings.Add("Text", Me.DataSource, "TongSV_TB")
        Me.Tong_TongSV_Yeu.DataBindings.Add("Text", Me.DataSource, "TongSV_Yeu")
        Me.Tong_TongSV_Kem.DataBindings.Add("Text", Me.DataSource, "TongSV_Kem")

    End Sub
End Class
End Namespace
