' Fills a bachelor's-degree transcript appendix from the first row of dtMain, and builds a
' sub-report over dtSub whenever the subreport prints. The constructor keeps dtSub and the
' student-code list, then attaches a handler that names each Excel sheet on export.
Imports DevExpress.XtraPrinting
Imports ESS.Data.CoreCls

Namespace TorvoLor
Public Class rptBangDiem_PhuLucBangCuNhan_QUABETRO
    Dim _dtSub As DataTable
    Private mlistMa_sv As ArrayList = Nothing
    Public Sub New(ByVal dtMain As DataTable, ByVal dtSub As DataTable, Tieu_de As String, ByVal listMa_sv As ArrayList)
        InitializeComponent()
        _dtSub = dtSub
        txtTieu_de.Text = Tieu_de
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The date is taken from the clock when the report is built, with a two-digit day and
        ' month.
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.ToString("dd") + " tháng " + DateTime.Now.ToString("MM") +
                    " năm " + DateTime.Now.ToString("yyyy")
        ' Only row 0 is read, so an empty dtMain fails here.
        Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString()
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString()
        ' A DBNull birth date shows as blank text.
        Ngay_sinh.Text = If(IsDBNull(dtMain.Rows(0)("Ngay_sinh")), "", CStr(dtMain.Rows(0)("Ngay_sinh")))
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString
        Chuyen_nganh.Text = dtMain.Rows(0)("Chuyen_nganh").ToString()
        ' Values that are not dates are left blank, so FormatDateTime never receives them.
        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Ngay_nhap_hoc.Text = FormatDateTime(dtMain.Rows(0)("Ngay_nhap_hoc"), DateFormat.ShortDate)
        Else
            Ngay_nhap_hoc.Text = ""
        End If
        Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString()
        Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString
        Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao").ToString
        Nien_khoa.Text = dtMain.Rows(0)("Nien_khoa").ToString
        ' The TBCHT label shows column TBCHT10, while the TBCHT4 label shows column TBCHT.
        TBCHT.Text = dtMain.Rows(0)("TBCHT10").ToString()
        TBCHT4.Text = dtMain.Rows(0)("TBCHT").ToString()
        Xep_loai_HT.Text = dtMain.Rows(0)("Xep_loai").ToString()
        ' An empty So_hieu leaves the control's existing text in place.
        If dtMain.Rows(0)("So_hieu").ToString() <> "" Then
            So_hieu_van_bang.Text = dtMain.Rows(0)("So_hieu").ToString()
        End If
        Tong_so_tin_chi.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString
        Xep_loai_ren_luyen.Text = dtMain.Rows(0)("Xep_loai_rl").ToString()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        mlistMa_sv = listMa_sv
        AddHandler Me.PrintingSystem.XlSheetCreated, AddressOf event_XlSheetCreated
    End Sub

    Private Sub XrSubreport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new sub-report is built on each print pass and is told how many dtSub rows it binds.
        Dim rpt As New rptBangDiem_PhuLucBangCuNhan_QUABETRO_sub
        rpt.DataSource = _dtSub
        rpt.binding(_dtSub.Rows.Count)
        XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub rptBangDiem_PhuLucBangCuNhan_QUABETRO_PrintProgress(sender As Object, e As PrintProgressEventArgs) Handles Me.PrintProgress

    End Sub

    Private Sub rptBangDiem_PhuLucBangCuNhan_QUABETRO_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Me.BeforePrint

    End Sub
    Public Sub event_XlSheetCreated(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.XlSheetCreatedEventArgs)

        Try
            If mlistMa_sv IsNot Nothing Then
                ' Sheet N takes list entry N. If the lookup fails, for example when the index is
                ' past the end of the list, the sheet is named from its index, so index 3 becomes
                ' "Sheet3".
                e.SheetName = mlistMa_sv(e.Index)
            End If

        Catch ex As Exception
            e.SheetName = "Sheet" & e.Index
        End Try
    End Sub
End Class
End Namespace
