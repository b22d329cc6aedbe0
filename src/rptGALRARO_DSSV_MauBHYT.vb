' Fills the report by binding each control's Text to a named column of the report's DataSource.
' The constructor runs InitializeComponent, which creates the controls. A caller then assigns
' DataSource and calls Binding.
Namespace TorvoLor
Public Class rptGALRARO_DSSV_MauBHYT
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' InitializeComponent has to run before Binding, because Binding refers to the controls it
    ''' creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each Add call reads DataSource as it is at that moment, so DataSource must be set first.
    ''' Some controls take columns with other names, such as Noi_cap_giay_KS from Noi_sinh and
    ''' So_CMT from CMND.
    ''' </summary>
    Public Sub Binding()
        Phuong_an.DataBindings.Add("Text", DataSource, "Phuong_an")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_so_BHXH.DataBindings.Add("Text", DataSource, "Ma_so_BHXH")
        Ma_the_BHYT.DataBindings.Add("Text", DataSource, "Ma_the_BHYT")
        So_so_BHXH.DataBindings.Add("Text", DataSource, "So_so_BHXH")
        Da_co_so.DataBindings.Add("Text", DataSource, "Da_co_so")
        ' The format puts the day first and keeps the space after the colon, so 5 March 2001
        ' prints as " 05/03/2001".
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh_hs", "{0: dd/MM/yyyy}")
        Chi_co_nam_sinh.DataBindings.Add("Text", DataSource, "Chi_co_nam_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        Quoc_tich.DataBindings.Add("Text", DataSource, "Quoc_tich")
        Noi_cap_giay_KS.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Dia_chi_lien_he.DataBindings.Add("Text", DataSource, "Dia_chi_lien_he")
        Tinh_KCB.DataBindings.Add("Text", DataSource, "Tinh_KCB")
        Benh_vien.DataBindings.Add("Text", DataSource, "Benh_vien")
        Ty_le_dong.DataBindings.Add("Text", DataSource, "Ty_le_dong")
        Thoi_han_the_BHYT_tu_ngay.DataBindings.Add("Text", DataSource, "Thoi_han_the_BHYT_tu_ngay")
        So_thang.DataBindings.Add("Text", DataSource, "So_thang")
        He_so.DataBindings.Add("Text", DataSource, "He_so")
        So_tien_dong.DataBindings.Add("Text", DataSource, "So_tien_dong")
        Muc_tien_dong.DataBindings.Add("Text", DataSource, "Muc_tien_dong")
        So_bien_lai.DataBindings.Add("Text", DataSource, "So_bien_lai")
        ' Uses the same day-first format as Ngay_sinh.
        Ngay_bien_lai.DataBindings.Add("Text", DataSource, "Ngay_bien_lai", "{0: dd/MM/yyyy}")
        Lop_ma_SV.DataBindings.Add("Text", DataSource, "Lop_ma_SV")
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ghi_chu")
        So_CMT.DataBindings.Add("Text", DataSource, "CMND")
        Muc_huong_BHYT.DataBindings.Add("Text", DataSource, "Muc_huong_BHYT")
        So_dien_thoai.DataBindings.Add("Text", DataSource, "So_dien_thoai_ca_nhan")

    End Sub
End Class
End Namespace
