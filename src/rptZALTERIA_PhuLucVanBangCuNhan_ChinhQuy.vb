' Builds the appendix to a bachelor's diploma. The constructor fills the header, graduate and
' result labels from the first row of the main table. A per-report settings object supplies the
' signer titles and the row height, with ReportModel defaults used when a setting is missing. A
' separate DataView, passed in through SetupDatasource, feeds a subreport that is created when it
' prints.
Imports TorvoLor.ReportModel
Imports QuaroRex

Namespace TorvoLor
Public Class rptZALTERIA_PhuLucVanBangCuNhan_ChinhQuy
    ''' <summary>
    ''' Read only in XrSubreport1_BeforePrint, so SetupDatasource has to be called before the report
    ''' prints.
    ''' </summary>
    Dim subdata As DataView

    Public Sub SetupDatasource(ByVal dv As DataView)
        Me.subdata = dv
    End Sub

    Public ID_sv As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so this is already loaded when the
    ''' labels are set. It may be Nothing, and every use checks for that.
    ''' </summary>
    Dim objThietLapIN As LordeLix = ReportModel.GetReportTheoChucNang(CStr(123526))
    ''' <summary>
    ''' Only row 0 of dtMain is read, so the table needs at least one row and every column named
    ''' below.
    ''' </summary>
    Public Sub New(ByVal dtMain As DataTable)
        InitializeComponent()

        '----Load dữ liệu Ngôn ngữ----
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày .... tháng .... năm " & Now.Year
        '-----------------------------
        '-----Thông tin phần văn bằng-----
        Tieu_de1.Text = "Kèm theo bằng Cử nhân số hiệu: " & dtMain.Rows(0)("So_hieu").ToString & ", số vào sổ: " & dtMain.Rows(0)("So_vao_so").ToString
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString
        Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString
        Ngay_sinh.Text = FormatDateTime(dtMain.Rows(0)("Ngay_sinh"), DateFormat.ShortDate)
        Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao").ToString
        Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString
        Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString

        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Dim Chuoi As Date = dtMain.Rows(0)("Ngay_nhap_hoc")
            ' The month is padded to two digits only for January and February. For example, 5 Feb
            ' 2020 gives "05/02/2020", but 5 Mar 2020 gives "05/3/2020".
            Ngay_nhap_hoc.Text = Chuoi.ToString("dd") & "/" & Chuoi.Month.ToString(IIf(Chuoi.Month <= 2, "D2", "")) & "/" & Chuoi.ToString("yyyy")
        Else
            Ngay_nhap_hoc.Text = ""
        End If
        ' When Ngay_xet is empty, the label keeps its designed text. Otherwise only the year of
        ' the date is shown.
        If dtMain.Rows(0)("Ngay_xet").ToString <> "" Then
            Nam_tot_nghiep.Text = CDate(dtMain.Rows(0)("Ngay_xet")).ToString("yyyy")
        End If
        If dtMain.Rows(0)("ThoiGianDaoTao").ToString <> "" Then
            Thoi_gian_dao_tao.Text = dtMain.Rows(0)("ThoiGianDaoTao").ToString & " (Năm)"
        End If
        '---Quyết định------
        If dtMain.Rows(0)("So_QD").ToString <> "" And dtMain.Rows(0)("Ngay_QD").ToString <> "" Then
            ' The string is converted back to a Date by an implicit conversion that uses the
            ' current culture.
            Dim Chuoi_ngay As Date = dtMain.Rows(0)("Ngay_QD").ToString()
            Quyet_dinh.Text = "Tốt nghiệp theo Quyết định số: " & dtMain.Rows(0)("So_QD").ToString & ", ngày " & Chuoi_ngay.ToString("dd") & " tháng " & Chuoi_ngay.Month.ToString(IIf(Chuoi_ngay.Month <= 2, "D2", "")) & " năm " & Chuoi_ngay.ToString("yyyy") & " của Example College"
        Else
            Quyet_dinh.Text = ""
        End If
        '---------------
        TBCHT4.Text = dtMain.Rows(0)("TBCHT").ToString
        TBCHT10.Text = dtMain.Rows(0)("TBCHT10").ToString
        So_tin_chi_tl.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString
        Xep_hang.Text = dtMain.Rows(0)("Xep_loai").ToString
        Tong_diem_rl.Text = dtMain.Rows(0)("Tong_diem_rl").ToString
        Xep_loai_rl.Text = dtMain.Rows(0)("Xep_loai_rl").ToString
        ' A non-empty title from the settings object wins. An empty or missing one falls back to
        ' the ReportModel default.
        If Not objThietLapIN Is Nothing AndAlso objThietLapIN.Tieu_de_chuc_danh4 <> "" Then
            Tieu_de_chuc_danh4.Text = objThietLapIN.Tieu_de_chuc_danh4
        Else
            Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        End If
        If Not objThietLapIN Is Nothing AndAlso objThietLapIN.Tieu_de_chuc_danh3 <> "" Then
            Tieu_de_chuc_danh3.Text = objThietLapIN.Tieu_de_chuc_danh3
        Else
            Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        End If
        If Not objThietLapIN Is Nothing AndAlso objThietLapIN.Tieu_de_nguoi_ki4 <> "" Then
            Tieu_de_nguoi_ky4.Text = objThietLapIN.Tieu_de_nguoi_ki4
        Else
            Tieu_de_nguoi_ky4.Text = ReportModel.Tieu_de_nguoi_ki4
        End If
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built on every print. Its data source must be set before binding() is
        ' called.
        Dim rpt As New rptZALTERIA_PhuLucVanBangCuNhan_sub
        XrSubreport1.ReportSource = rpt
        rpt.DataSource = subdata
        rpt.binding()
        If Not objThietLapIN Is Nothing Then
            ' Zero or negative heights leave the designed row height unchanged.
            If objThietLapIN.Chieu_cao_dong > 0 Then
                rpt.XrTable4.HeightF = objThietLapIN.Chieu_cao_dong
                rpt.Detail.HeightF = objThietLapIN.Chieu_cao_dong
            End If
        End If
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        ' The name is upper-cased at print time, not in the constructor.
        Ho_ten.Text = Ho_ten.Text.ToUpper
    End Sub
End Class
End Namespace
