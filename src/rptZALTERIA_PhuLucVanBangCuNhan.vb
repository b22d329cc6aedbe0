' Fills a diploma-appendix report: the constructor copies student, degree and grade fields from
' the first row of the given table into labels, and takes signer titles from the print settings
' when they are non-empty, else from ReportModel defaults. The course list prints through a
' subreport whose data is the DataView passed to SetupDatasource, so that call must come before
' printing. Each time the subreport prints, a fresh subreport instance is created and bound. A
' positive row height from the print settings is then applied to it.
Imports TELVILIO.Core

Namespace TorvoLor
Public Class rptZALTERIA_PhuLucVanBangCuNhan
    Dim subdata As DataView
    ''' <summary>
    ''' Print settings loaded once per report instance; may be Nothing, so every use checks for it
    ''' first.
    ''' </summary>
    Private objThietLapIN = ReportModel.GetReportTheoChucNang(123526)
    Public Sub SetupDatasource(dv As DataView)
        subdata = dv
    End Sub
    Public ID_sv As String
    ''' <summary>
    ''' Only row 0 is read, so dtMain needs at least one row, or Rows(0) throws.
    ''' </summary>
    Public Sub New(dtMain As DataTable)
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày .... tháng .... năm " & Now.Year
        '' Thêm thông số số hiệu và sổ vào sổ
        Tieu_de1.Text = "Kèm theo bằng Cử nhân số hiệu: " & dtMain.Rows(0)("So_hieu").ToString() & ", số vào sổ: " & dtMain.Rows(0)("So_vao_so").ToString()
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString()
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh").ToString()
        Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString()
        Ngay_sinh.Text = FormatDateTime(dtMain.Rows(0)("Ngay_sinh"), DateFormat.ShortDate)
        '' Thêm dữ liệu ngôn ngữ đào tạo, tên bậc đào tạo, mã sv, ngày nhập học, năm tốt nghiẹp, thời gian đào tạo
        Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao").ToString()
        Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString()
        Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString()
        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Dim ngaynhaphoc = CDate(dtMain.Rows(0)("Ngay_nhap_hoc"))
            ' The day is always two digits, but the month is zero-padded only for January and
            ' February: 5 Jan 2020 gives "05/01/2020", while 5 Mar 2020 gives "05/3/2020".
            Ngay_nhap_hoc.Text = ngaynhaphoc.ToString("dd") & "/" & ngaynhaphoc.Month.ToString(IIf(ngaynhaphoc.Month <= 2, "D2", "")) & "/" & ngaynhaphoc.ToString("yyyy")
        Else
            Ngay_nhap_hoc.Text = ""
        End If

        ' When Ngay_xet or ThoiGianDaoTao is empty, the label keeps its designer text; a non-empty
        ' value that is not a date makes CDate throw.
        If dtMain.Rows(0)("Ngay_xet").ToString() <> "" Then Nam_tot_nghiep.Text = CDate(dtMain.Rows(0)("Ngay_xet")).ToString("yyyy")
        If dtMain.Rows(0)("ThoiGianDaoTao").ToString() <> "" Then Thoi_gian_dao_tao.Text = dtMain.Rows(0)("ThoiGianDaoTao").ToString() & " (Năm)"

        ' The decision line appears only when both the number and the date are present; otherwise
        ' it is blanked.
        If dtMain.Rows(0)("So_QD").ToString() <> "" And dtMain.Rows(0)("Ngay_QD").ToString() <> "" Then
            Dim ngayqd = CDate(dtMain.Rows(0)("Ngay_QD").ToString())

            Quyet_dinh.Text = "Tốt nghiệp theo Quyết định số: " & dtMain.Rows(0)("So_QD").ToString() & ", ngày " & ngayqd.ToString("dd") & " tháng " & ngayqd.Month.ToString(IIf(ngayqd.Month <= 2, "D2", "")) & " năm " & ngayqd.ToString("yyyy") & " của Viện Minh Họa"
        Else
            Quyet_dinh.Text = ""
        End If

        TBCHT4.Text = dtMain.Rows(0)("TBCHT").ToString()
        TBCHT10.Text = dtMain.Rows(0)("TBCHT10").ToString()
        So_tin_chi_tl.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString()
        Xep_hang.Text = dtMain.Rows(0)("Xep_loai").ToString()

        ' A non-empty title from the print settings overrides the ReportModel default; the same
        ' rule applies to the next two titles.
        If objThietLapIN IsNot Nothing AndAlso objThietLapIN.Tieu_de_chuc_danh4 <> "" Then
            Tieu_de_chuc_danh4.Text = objThietLapIN.Tieu_de_chuc_danh4
        Else
            Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        End If

        If objThietLapIN IsNot Nothing AndAlso objThietLapIN.Tieu_de_chuc_danh3 <> "" Then
            Tieu_de_chuc_danh3.Text = objThietLapIN.Tieu_de_chuc_danh3
        Else
            Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        End If

        If objThietLapIN IsNot Nothing AndAlso objThietLapIN.Tieu_de_nguoi_ki4 <> "" Then
            Tieu_de_nguoi_ky4.Text = objThietLapIN.Tieu_de_nguoi_ki4
        Else
            Tieu_de_nguoi_ky4.Text = ReportModel.Tieu_de_nguoi_ki4
        End If

    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        Dim subRPT = New rptZALTERIA_PhuLucVanBangCuNhan_sub
        XrSubreport1.ReportSource = subRPT
        subRPT.DataSource = subdata
        subRPT.binding()

        If objThietLapIN IsNot Nothing Then
            ' Only heights above zero are applied; the table and the detail band get the same
            ' value, so each course row takes that height.
            If objThietLapIN.Chieu_cao_dong > 0 Then
                subRPT.XrTable4.HeightF = objThietLapIN.Chieu_cao_dong
                subRPT.Detail.HeightF = objThietLapIN.Chieu_cao_dong
            End If
        End If
    End Sub

    Private Sub Quyet_dinh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Quyet_dinh.BeforePrint
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        ' The name is uppercased at print time, so the constructor stores it unchanged.
        Ho_ten.Text = Ho_ten.Text.ToUpper()
    End Sub

End Class
End Namespace
