Namespace TorvoLor
Public Class rptTongHopKhaoSatSinhVien_ChongDichBenhCovid19
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        ' DataSource must be set before Binding runs, because every binding reads Me.DataSource;
        ' dt is expected to contain each column named there.
        Me.DataSource = dt
        Call Binding()
    End Sub

    ''' <summary>
    ''' Each detail cell takes its Text from the column of the same name.
    ''' </summary>
    Sub Binding()
        Ngaykhai.DataBindings.Add("Text", Me.DataSource, "Ngaykhai") 'Time Stamp
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv") 'Mã sinh viên
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten") 'Họ tên sinh viên
        ' Birth date prints as day/month/year, e.g. 05/09/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}") 'Ngày sinh
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop") 'Mã lớp
        Dienthoai_canhan.DataBindings.Add("Text", Me.DataSource, "Dienthoai_canhan") 'Điện thoại cá nhân
        Dia_chi_tt.DataBindings.Add("Text", Me.DataSource, "Dia_chi_tt") 'Nơi cư trú
        Trieu_chung.DataBindings.Add("Text", Me.DataSource, "Trieu_chung") 'Triệu chứng
        Dia_qua_vung_dich.DataBindings.Add("Text", Me.DataSource, "Dia_qua_vung_dich") 'Đi qua vùng dịch
        Nhiem.DataBindings.Add("Text", Me.DataSource, "Nhiem") 'Tiếp xúc người nhiễm
        Nuoc_ngoai.DataBindings.Add("Text", Me.DataSource, "Nuoc_ngoai") 'Nước ngoài
        Nhan_duoc_tt_phongchong.DataBindings.Add("Text", Me.DataSource, "Nhan_duoc_tt_phongchong") 'Nhận được thông tin phòng chống
        Noi_tru.DataBindings.Add("Text", Me.DataSource, "Noi_tru") 'Nội trú
        Dia_chi_ngoai_tru.DataBindings.Add("Text", Me.DataSource, "Dia_chi_ngoai_tru") 'Ngoại trú
        Email.DataBindings.Add("Text", Me.DataSource, "Email") 'Email
    End Sub
End Class
End Namespace
