' Builds a report whose detail controls are bound to the columns of dtMain, with header and signer
' captions filled from ReportModel. The constructor keeps two more tables in fields for later use.
' The first row of dtBaocao may replace the title and the fourth signer captions. When the
' subreport prints, its event builds the nested report from the kept tables.
Imports TorvoLor.ReportModel
Namespace TorvoLor
Public Class rptOBSADEX_BangKetQuaHocTap
    ''' <summary>
    ''' Kept for the subreport event, which passes it to the nested report's constructor.
    ''' </summary>
    Dim mdtbaocao As DataTable
    ''' <summary>
    ''' Data source of the nested report. Its row count is also passed to binding, so it must not be
    ''' Nothing when the subreport prints.
    ''' </summary>
    Dim mdtSub As DataTable
    Public Sub New(ByVal Tieu_de_bao_cao As String, ByVal dtMain As DataTable, ByVal isToanKhoa As Boolean, ByVal dtBaocao As DataTable, ByVal dtSub As DataTable,
                   ByVal isKhongHienThiXepLoaiHocTapRenLuyen As Boolean)
        InitializeComponent()
        mdtbaocao = dtBaocao
        mdtSub = dtSub
        Me.DataSource = dtMain
        ' These are defaults; the title and the fourth signer captions may be replaced below from
        ' dtBaocao.
        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ngay_ky.Text = Tieu_de_noi_ki & GetReportDate()

        Me.txtTieu_de.Text = Tieu_de_bao_cao

        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' Dates print as day/month/year, for example 05/09/2001.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

        Me.Gioi_tinh.DataBindings.Add("Text", Me.DataSource, "Gioi_tinh")
        Me.Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        ' The Ten_tinh control shows the Noi_sinh column.
        Me.Ten_tinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Me.Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")

        Me.TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCTL4")
        Me.TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCTL10")
        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_TC_Tichluy")
        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Me.Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1

        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        ' Only the first row is read. With no rows or an empty cell, the caption set above stays:
        ' the parameter title or the ReportModel value.
        If dtBaocao.Rows.Count > 0 Then
            If (dtBaocao.Rows(0)("Tieu_de").ToString() <> "") Then
                Me.txtTieu_de.Text = dtBaocao.Rows(0)("Tieu_de").ToString()
            End If
            If (dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString() <> "") Then
                Me.Tieu_de_chuc_danh4.Text = dtBaocao.Rows(0)("Nguoi_lap_tpm").ToString()
            End If
            If (dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString() <> "") Then
                Me.Tieu_de_nguoi_ki4.Text = dtBaocao.Rows(0)("Ho_ten_nguoi_lap_tmp").ToString()
            End If
        End If
        Me.Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")

        'Add xếp loại rèn luyện
        Me.Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")

        ' Hides both the labels and the bound values; the bindings stay in place.
        If isKhongHienThiXepLoaiHocTapRenLuyen Then
            Me.lblXepLoai.Visible = False
            Me.Xep_loai.Visible = False
            Me.lblXepLoaiRL.Visible = False
            Me.Xep_loai_rl.Visible = False
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A fresh nested report is built on each print pass from the fields set in the
        ' constructor.
        Dim rpt As New rptOBSADEX_BangKetQuaHocTap_sub(mdtbaocao)
        rpt.DataSource = mdtSub
        rpt.binding(mdtSub.Rows.Count)
        Me.XrSubreport1.ReportSource = rpt
    End Sub
End Class
End Namespace
