' Builds a DevExpress student study-results report from the constructor's tables. Detail controls
' are bound to columns of dtMain, and the headers and signers come from ReportModel. The first row
' of dtBaocao can then override the title and the fourth signer. The settings and sub tables are
' kept in fields for the subreport, which is built only when it prints.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptBangKetQuaHocTap_ToanKhoa_QUABETRO
    Private mdtbaocao As DataTable
    Private mdtSub As DataTable

    Public Sub New(ByVal Tieu_de_bao_cao As String, ByVal dtMain As DataTable, isToanKhoa As Boolean, ByVal dtBaocao As DataTable, dtSub As DataTable,
                   ByVal isKhongHienThiXepLoaiHocTapRenLuyen As Boolean)
        InitializeComponent()
        ' Both tables are kept in fields because the subreport handler runs at print time, after
        ' the constructor has returned.
        mdtbaocao = dtBaocao
        mdtSub = dtSub
        ' DataSource must be set before the bindings below, because they read it. Each bound field
        ' name must be a column of dtMain.
        DataSource = dtMain
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        txtTieu_de.Text = Tieu_de_bao_cao
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Khoa_hoc")
        Ten_tinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        TBCHT.DataBindings.Add("Text", DataSource, "TBCTL4")
        TBCHT10.DataBindings.Add("Text", DataSource, "TBCTL10")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_TC_Tichluy")
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1

        ' Only row 0 of dtBaocao is read. A value that is empty, or DBNull (its ToString gives
        ' ""), keeps the earlier default. For example, an empty Tieu_de keeps the Tieu_de_bao_cao
        ' passed in.
        If dtBaocao.Rows.Count() > 0 Then
            If Not dtBaocao.Rows(0)("Tieu_de").ToString() = "" Then txtTieu_de.Text = dtBaocao.Rows(0)("Tieu_de").ToString()
            If Not dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString() = "" Then Tieu_de_chuc_danh4.Text = dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString()
            If Not dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString() = "" Then Tieu_de_nguoi_ki4.Text = dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString()
        End If
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")
        Xep_loai_rl.DataBindings.Add("Text", DataSource, "Xep_loai_rl")

        ' This hides both the labels and the values of both ratings, but their bindings stay in
        ' place.
        If isKhongHienThiXepLoaiHocTapRenLuyen = True Then
            lblXepLoai.Visible = False
            Xep_loai.Visible = False

            lblXepLoaiRL.Visible = False
            Xep_loai_rl.Visible = False
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on every print of XrSubreport1. It gets the stored settings
        ' table and mdtSub's row count.
        Dim reportsub As New rptBangKetQuaHocTap_ToanKhoa_QUABETRO_sub(mdtbaocao)
        reportsub.DataSource = mdtSub
        reportsub.binding(mdtSub.Rows.Count())
        XrSubreport1.ReportSource = reportsub
    End Sub

End Class
End Namespace
