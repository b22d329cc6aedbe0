' Builds a DevExpress report that lists students with academic warnings, grouped by class, one row
' per record of the supplied DataTable. The constructor fills header and signature labels with
' defaults from ReportModel and binds every field through Bindings. It then lets the first row of
' a settings table override the row height, the title, the signature blocks and the print date. At
' print time, each warning-count cell has the consecutive-warning count appended to it.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor

Public Class rptZALTERIA_DanhSachSinhVien_CanhBao_TheoLop
    ''' <summary>
    ''' The order matters. ReportModel defaults are set first, so the settings row can overwrite
    ''' them. DataSource is assigned before Bindings, which reads it. Only row 0 of dtSettingBaoCao
    ''' is consulted, and an empty settings table leaves every default in place.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, ByVal dtSettingBaoCao As DataTable, Optional ByVal Tieu_de_tong_hop As String = "")

        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        ' This is the default print date; it is rebuilt later only when the settings row holds a
        ' valid date in Ngay_in.
        Ngay_in.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate()

        Me.DataSource = dt
        Bindings()

        txtTieu_de.Text = Tieu_de
        ' Tieu_de_tong_hop is optional, so the summary label stays blank when the caller omits it.
        lblTongHop.Text = Tieu_de_tong_hop

        If dtSettingBaoCao.Rows.Count > 0 Then
            ' The height is applied to both the detail table and the Detail band so that rows and
            ' band stay the same size. A value of zero or less keeps the designer height.
            If dtSettingBaoCao.Rows(0)("Chieu_cao_dong") > 0 Then
                XrTable2.HeightF = dtSettingBaoCao.Rows(0)("Chieu_cao_dong")
                Detail.HeightF = dtSettingBaoCao.Rows(0)("Chieu_cao_dong")


            End If

            If dtSettingBaoCao.Rows(0)("Tieu_de").ToString() <> "" Then
                txtTieu_de.Text = dtSettingBaoCao.Rows(0)("Tieu_de").ToString()
            End If

            ' The signer name is copied only when its title column is non-empty, and it is then
            ' copied even if the name itself is blank.
            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh1").ToString() <> "" Then
                Tieu_de_chuc_danh1.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh1").ToString()
                Tieu_de_nguoi_ki1.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki1").ToString()
            End If

            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh2").ToString() <> "" Then
                Tieu_de_chuc_danh2.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh2").ToString()
                Tieu_de_nguoi_ki2.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki2").ToString()
            End If

            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh4").ToString() <> "" Then
                Tieu_de_chuc_danh4.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh4").ToString()
                Tieu_de_nguoi_ki4.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki4").ToString()
            End If

            If IsDate(dtSettingBaoCao.Rows(0)("Ngay_in")) Then
                Ngay_in.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate(dtSettingBaoCao.Rows(0)("Ngay_in"))
            End If


        End If

    End Sub
    ''' <summary>
    ''' Each control's Text is bound to a column name of the DataTable. Tieu_de_ten_lop and Ten_lop
    ''' both show Ten_lop, and Ngay_sinh is formatted as day/month/year.
    ''' </summary>
    Private Sub Bindings()
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Me.Tieu_de_ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")

        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Xep_hang_hoc_ky_truoc.DataBindings.Add("Text", Me.DataSource, "Xep_hang_hoc_ky_truoc")


        Me.So_TCHT_Ky.DataBindings.Add("Text", Me.DataSource, "So_TCHT_Ky")
        Me.TBCHT_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky")
        Me.TBCHT10_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT10_Ky")
        Me.Ket_qua_hoc_ky.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoc_ky")


        Me.So_TCTL.DataBindings.Add("Text", Me.DataSource, "So_TCTL")
        Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL")
        Me.XepHang_Nam_DaoTao.DataBindings.Add("Text", Me.DataSource, "XepHang_Nam_DaoTao")
        Me.Xep_hang_toan_khoa.DataBindings.Add("Text", Me.DataSource, "Xep_hang_toan_khoa")


        Me.Ket_qua_hoc_tap.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoc_ky")

        Me.So_lan_canh_bao_khong_lien_tiep.DataBindings.Add("Text", Me.DataSource, "Lan_canh_bao_khong_lien_tiep")
        Me.So_TC_No.DataBindings.Add("Text", Me.DataSource, "So_TC_No")
        Me.Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        Me.Ket_qua_hoi_dong.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoi_dong")
        Me.Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")
    End Sub

    ''' <summary>
    ''' This runs per row after binding, so the text already holds the non-consecutive count. For
    ''' example, a bound value of 2 with a consecutive count of 1 prints "2/1", while a blank
    ''' consecutive count leaves the bound text unchanged.
    ''' </summary>
    Private Sub So_lan_canh_bao_khong_lien_tiep_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_lan_canh_bao_khong_lien_tiep.BeforePrint

        '// Kiem tra so_lan_canh_bao_lien_tiep neu co gia tri thi noi them vao
        If Me.Report.GetCurrentColumnValue("So_lan_canh_bao_lien_tiep").ToString() <> "" Then
            Me.So_lan_canh_bao_khong_lien_tiep.Text = Me.So_lan_canh_bao_khong_lien_tiep.Text + "/" + Me.Report.GetCurrentColumnValue("So_lan_canh_bao_lien_tiep").ToString()
        End If
    End Sub
End Class
End Namespace
