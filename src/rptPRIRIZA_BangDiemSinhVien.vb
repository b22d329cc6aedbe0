' Builds a DevExpress student transcript report whose detail rows come from dtMain, with header
' and signature text taken from ReportModel. The constructor binds labels to dtMain columns, then
' lets the first row of dtBaocao override the title and the fourth signer. The other two tables
' wait in fields until the subreport is about to print.
Imports DevExpress.XtraReports.UI
Imports ESS.Objects
Imports DevExpress.XtraPrinting

Namespace TorvoLor
Public Class rptPRIRIZA_BangDiemSinhVien
    ''' <summary>
    ''' Handed to the subreport built in XrSubreport1_BeforePrint.
    ''' </summary>
    Dim mdtbaocao As DataTable
    Dim mdtSub As DataTable

    Public Sub New(ByVal Tieu_de_bao_cao As String, ByVal dtMain As DataTable, _
                   ByVal isToanKhoa As Boolean, ByVal dtBaocao As DataTable, _
                   ByVal dtSub As DataTable, ByVal isKhongHienThiXepLoaiHocTapRenLuyen As Boolean)

        InitializeComponent()
        Me.mdtbaocao = dtBaocao
        Me.mdtSub = dtSub
        Me.DataSource = dtMain

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate

        ' This is only a default, replaced below when dtBaocao's first row has a non-empty
        ' Tieu_de.
        txtTieu_de.Text = Tieu_de_bao_cao

        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' A birth date of 5 March 2001 prints as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        ' Ten_tinh shows the Noi_sinh column.
        Ten_tinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCTL4")
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCTL10")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_TC_Tichluy")

        'Ky ten
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' With no rows, the title and fourth signer keep the values set above; only row 0 is ever
        ' read.
        If dtBaocao.Rows.Count > 0 Then
            If dtBaocao.Rows(0)("Tieu_de").ToString <> "" Then
                txtTieu_de.Text = dtBaocao.Rows(0)("Tieu_de").ToString
            End If
            If dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString <> "" Then
                Tieu_de_chuc_danh4.Text = dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString
            End If
            If dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString <> "" Then
                Tieu_de_nguoi_ki4.Text = dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString
            End If
        End If

        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
        Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
        ' The bindings are added either way, so the flag changes only visibility.
        If isKhongHienThiXepLoaiHocTapRenLuyen Then
            lblXepLoai.Visible = False
            Xep_loai.Visible = False
            lblXepLoaiRL.Visible = False
            Xep_loai_rl.Visible = False
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on each BeforePrint, bound to mdtSub and told its row count.
        Dim report As New rptPRIRIZA_BangDiemSinhVien_sub(mdtbaocao)
        report.DataSource = mdtSub
        report.binding(mdtSub.Rows.Count)
        XrSubreport1.ReportSource = report
    End Sub
End Class
End Namespace
