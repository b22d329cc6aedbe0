' Builds a printable DevExpress report of student rows from a DataTable, grouped by ID_nganh. The
' constructor first fills the heading and signer captions from ReportModel. It then binds the data
' and applies the caller's title and summary text. Last, it lets the first row of the settings
' table override the row height, the title and each signer pair. At print time, one cell's bound
' text is extended with a second column value.
Namespace TorvoLor
Public Class rptZALTERIA_DanhSachSinhVien_CanhBao_TheoKhoaHoc
    Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, ByVal dtSettingBaoCao As DataTable, Optional ByVal Tieu_de_tong_hop As String = "")
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        ' DataSource must be assigned before Bindings runs, because every binding there reads
        ' Me.DataSource.
        Me.DataSource = dt
        Bindings()
        ' Set after Bindings; a non-empty Tieu_de in the settings row replaces this text further
        ' down.
        Me.txtTieu_de.Text = Tieu_de

        Me.lblTongHop.Text = Tieu_de_tong_hop

        ' Only the first settings row is read. An empty table keeps the ReportModel captions, the
        ' caller's title and the designer row height.
        If dtSettingBaoCao.Rows.Count > 0 Then
            ' A positive Chieu_cao_dong such as 25 sets both the table and the Detail band to 25,
            ' so the band matches its table. Zero or negative values keep the designer heights.
            If dtSettingBaoCao.Rows(0)("Chieu_cao_dong") > 0 Then
                Me.XrTable2.HeightF = dtSettingBaoCao.Rows(0)("Chieu_cao_dong")
                Me.Detail.HeightF = dtSettingBaoCao.Rows(0)("Chieu_cao_dong")
            End If
            If dtSettingBaoCao.Rows(0)("Tieu_de").ToString() <> "" Then
                Me.txtTieu_de.Text = dtSettingBaoCao.Rows(0)("Tieu_de").ToString()
            End If
            ' Title and signer name are replaced together, and only when the title is non-empty. A
            ' blank title keeps both ReportModel values, even if a name is set.
            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh1").ToString() <> "" Then
                Me.Tieu_de_chuc_danh1.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh1").ToString()
                Me.Tieu_de_nguoi_ki1.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki1").ToString()
            End If
            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh2").ToString() <> "" Then
                Me.Tieu_de_chuc_danh2.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh2").ToString()
                Me.Tieu_de_nguoi_ki2.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki2").ToString()
            End If
            If dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh4").ToString() <> "" Then
                Me.Tieu_de_chuc_danh4.Text = dtSettingBaoCao.Rows(0)("Tieu_de_chuc_danh4").ToString()
                Me.Tieu_de_nguoi_ki4.Text = dtSettingBaoCao.Rows(0)("Tieu_de_nguoi_ki4").ToString()
            End If
        End If

    End Sub
    Private Sub Bindings()
        ' Adds a group on ID_nganh to GroupHeader1, so rows are grouped by that column.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("ID_nganh"))
        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' Formats the bound date as day/month/year, e.g. 05/09/2003.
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
        Me.Ket_qua_hoc_tap.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoc_ky")
        Me.Xep_hang_toan_khoa.DataBindings.Add("Text", Me.DataSource, "Xep_hang_toan_khoa")
        Me.So_lan_canh_bao_khong_lien_tiep.DataBindings.Add("Text", Me.DataSource, "Lan_canh_bao_khong_lien_tiep")
        Me.So_TC_No.DataBindings.Add("Text", Me.DataSource, "So_TC_No")
        Me.Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        Me.Ket_qua_hoi_dong.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoi_dong")
        Me.Ghi_chu.DataBindings.Add("Text", Me.DataSource, "Ghi_chu")
    End Sub
    Private Sub So_lan_canh_bao_khong_lien_tiep_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_lan_canh_bao_khong_lien_tiep.BeforePrint
        ' For a bound value of "2" and a So_lan_canh_bao_lien_tiep of 3, the cell prints "2/3". An
        ' empty second value leaves "2" unchanged.
        If Me.Report.GetCurrentColumnValue("So_lan_canh_bao_lien_tiep").ToString() <> "" Then
            Me.So_lan_canh_bao_khong_lien_tiep.Text = Me.So_lan_canh_bao_khong_lien_tiep.Text & "/" & Me.Report.GetCurrentColumnValue("So_lan_canh_bao_lien_tiep").ToString()
        End If
    End Sub
End Class
End Namespace
