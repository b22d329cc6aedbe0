' Builds a graduation statistics report from a caller-supplied DataTable. The constructor fills
' header and signature labels from shared ReportModel values, sets the title and a place-and-date
' line, and assigns the table as the data source before binding the detail fields.
Namespace TorvoLor
Public Class rptBELTAREXThongKeTotNghiep
    Sub New(ByVal dt As DataTable, ByVal tieu_de As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong

        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de2.Text = tieu_de
        DataSource = dt

        ' The date comes from the clock at construction time, and day and month are not
        ' zero-padded, so day 5 prints as "5".
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + Date.Now.Day.ToString + " tháng " + Date.Now.Month.ToString + " năm " + Date.Now.Year.ToString


        ' Binding reads DataSource as it stands, so this call must come after DataSource is
        ' assigned.
        Binding()
    End Sub
    ''' <summary>
    ''' Each control is bound to the column of the same name, so dt must contain all twelve of these
    ''' columns.
    ''' </summary>
    Private Sub Binding()
        Ten_bac_hoc.DataBindings.Add("Text", DataSource, "Ten_bac_hoc")
        Loai_dao_tao.DataBindings.Add("Text", DataSource, "Loai_dao_tao")
        Tong_sv_tn.DataBindings.Add("Text", DataSource, "Tong_sv_tn")
        Tong_sv_nu_tn.DataBindings.Add("Text", DataSource, "Tong_sv_nu_tn")
        Xuat_sac.DataBindings.Add("Text", DataSource, "Xuat_sac")
        Nu_xuat_sac.DataBindings.Add("Text", DataSource, "Nu_xuat_sac")
        Gioi.DataBindings.Add("Text", DataSource, "Gioi")
        Nu_gioi.DataBindings.Add("Text", DataSource, "Nu_gioi")
        Kha.DataBindings.Add("Text", DataSource, "Kha")
        Nu_kha.DataBindings.Add("Text", DataSource, "Nu_kha")
        TBK_TB.DataBindings.Add("Text", DataSource, "TBK_TB")
        Nu_TBK_TB.DataBindings.Add("Text", DataSource, "Nu_TBK_TB")
    End Sub
End Class
End Namespace
