' Fills a report's header and signature labels from constructor arguments and binds its value
' labels to columns of the report's DataSource. The constructor sets fixed title text and two date
' lines from GetReportDate, then copies each argument into the label of the same name. Binding is
' separate, so the caller must run it once DataSource holds the data, because each binding takes
' the DataSource value current at that moment.
Namespace TorvoLor
Public Class rptGALRARO_ThongKe_SinhVienKyLuat
    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_he_khoa As String,
                   ByVal Tieu_de_noi_ky As String,
                   ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh3 As String, ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky3 As String)
        InitializeComponent()
        '******************Đoạn code in tự động************************************************
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Tieu_de_trang_in.Text = "THỐNG KÊ HỌC SINH, SINH VIÊN BỊ KỶ LUẬT"
        ' Commas are stripped only here, so a date text like "x, y" becomes "x y" after "Tính đến
        ' ". The signature date set later keeps the text unchanged.
        Tieu_de_thoi_gian.Text = "Tính đến " & Replace(GetReportDate(), ",", "")
        Me.Tieu_de_he_khoa.Text = Tieu_de_he_khoa

        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        Tieu_de_ngay_ky.Text = GetReportDate()
        Me.Tieu_de_chuc_danh1.Text = Tieu_de_chuc_danh1
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ky1.Text = Tieu_de_nguoi_ky1
        Me.Tieu_de_nguoi_ky3.Text = Tieu_de_nguoi_ky3
    End Sub
    ''' <summary>
    ''' Binds each label's Text to a named column, using whatever DataSource holds when called.
    ''' </summary>
    Sub Binding()
        Hinh_thuc_xu_ly.DataBindings.Add("Text", DataSource, "Hinh_thuc_xu_ly")
        Tong_so_vi_pham.DataBindings.Add("Text", DataSource, "Tong_SV_vi_pham")
        Matuy_Lienquan.DataBindings.Add("Text", DataSource, "Tong_LienQuan_MT")
        Matuy_Sudung.DataBindings.Add("Text", DataSource, "Tong_SuDung_MT")
        Cuopcua_Gietnguoi.DataBindings.Add("Text", DataSource, "Tong_CuopCua_GN")
        Luadao_Tranlot.DataBindings.Add("Text", DataSource, "Tong_LD_TL")
        Danhnhau_Tromcap.DataBindings.Add("Text", DataSource, "Tong_DNTC_BBHQC")
        Lam_gia_giay_to.DataBindings.Add("Text", DataSource, "Tong_LGTG")
        Dua_xe_trai_phep.DataBindings.Add("Text", DataSource, "Tong_DuaXe")
        Maidam_Thamgia.DataBindings.Add("Text", DataSource, "Tong_ThamGiaMD")
        Maidam_Dandat.DataBindings.Add("Text", DataSource, "Tong_DDMD")
        Vi_pham_khac.DataBindings.Add("Text", DataSource, "Tong_ViPham_Khac")

        ' These are the same eleven columns as above, bound again to the Tong_ labels. A column
        ' renamed above must be renamed here too.
        Tong_SV_vi_pham.DataBindings.Add("Text", DataSource, "Tong_SV_vi_pham")
        Tong_Lienquan_MT.DataBindings.Add("Text", DataSource, "Tong_LienQuan_MT")
        Tong_Sudung_MT.DataBindings.Add("Text", DataSource, "Tong_SuDung_MT")
        Tong_Cuopcua_GN.DataBindings.Add("Text", DataSource, "Tong_CuopCua_GN")
        Tong_Luadao_Tranlot.DataBindings.Add("Text", DataSource, "Tong_LD_TL")
        Tong_Danhnhau_Tromcap.DataBindings.Add("Text", DataSource, "Tong_DNTC_BBHQC")
        Tong_lam_gia_giay_to.DataBindings.Add("Text", DataSource, "Tong_LGTG")
        Tong_dua_xe_trai_phep.DataBindings.Add("Text", DataSource, "Tong_DuaXe")
        Tong_Thamgia_MD.DataBindings.Add("Text", DataSource, "Tong_ThamGiaMD")
        Tong_Dandat_MD.DataBindings.Add("Text", DataSource, "Tong_DDMD")
        Tong_vi_pham_khac.DataBindings.Add("Text", DataSource, "Tong_ViPham_Khac")

    End Sub
End Class
End Namespace
