' Builds an enrollment statistics report grouped by major. The constructor takes a DataView as its
' data source, fills the header and signature labels from shared ReportModel values plus a
' timestamp, and then calls Binding to attach each field label to a column of that view.
Namespace TorvoLor
Public Class rptThongKeNhapHocTheoNganh
    Public Sub New(ByVal dt As System.Data.DataView)
        InitializeComponent()
        ' Binding reads DataSource, so it must be assigned before Binding runs at the end of the
        ' constructor.
        DataSource = dt
        Tieu_de_ten_bo.Text = TorvoLor.ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = TorvoLor.ReportModel.Tieu_de_ten_truong
        ' The time uses the h:mm:ss tt pattern, an hour without leading zero followed by the
        ' current culture's AM/PM designator; day and month are two digits and the year is printed
        ' in full.
        Ngay.Text = "Tính đến: " & DateTime.Now.ToString("h:mm:ss tt") & " ngày " & DateTime.Now.ToString("dd") & " tháng " & DateTime.Now.ToString("MM") & " năm " & DateTime.Now.Year

        Tieu_de_chuc_danh.Text = TorvoLor.ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ky1.Text = TorvoLor.ReportModel.Tieu_de_nguoi_ki1

        Binding()
    End Sub

    Private Sub Binding()
        Ma_nganh.DataBindings.Add("Text", DataSource, "Ma_nganh")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Tong_so.DataBindings.Add("Text", DataSource, "Tong_so")
        Da_nhap_hoc.DataBindings.Add("Text", DataSource, "Da_nhap_hoc")
        Nhap_hoc_online.DataBindings.Add("Text", DataSource, "Nhap_hoc_online")
        Nhap_hoc_offline.DataBindings.Add("Text", DataSource, "Nhap_hoc_offline")

        ' The z-prefixed controls bind to the same columns as the fields above, so each of these
        ' columns feeds two controls.
        zTong_so.DataBindings.Add("Text", DataSource, "Tong_so")
        zDa_nhap_hoc.DataBindings.Add("Text", DataSource, "Da_nhap_hoc")
        zNhap_hoc_online.DataBindings.Add("Text", DataSource, "Nhap_hoc_online")
        zNhap_hoc_offline.DataBindings.Add("Text", DataSource, "Nhap_hoc_offline")

        Nhap_hoc_cs1.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs1")
        Nhap_hoc_cs2.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs2")
        Nhap_hoc_cs3.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs3")

        zNhap_hoc_cs1.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs1")
        zNhap_hoc_cs2.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs2")
        zNhap_hoc_cs3.DataBindings.Add("Text", DataSource, "Nhap_hoc_cs3")

    End Sub
End Class
End Namespace
