Namespace TorvoLor
Public Class rptIXLAVIO_PhuLucVanBangCuNhan_PCQ
    Dim mdtSub, mdtChungChi As DataTable
    Dim mHeightRowDiem As Double = 0
    Sub New(ByVal dt As DataTable,
            ByVal dtSub As DataTable,
            ByVal dtChungChi As DataTable,     'Thông tin chứng chỉ
            ByVal dtBaoCao As DataTable,
            ByVal Tieu_de As String)
        InitializeComponent()
        ' Only months 1 and 2 are zero-padded. January gives "tháng 01" and March gives "tháng 3".
        ' This date line is overwritten below when Ngay_in parses as a date.
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.ToString("dd") & " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & Date.Now.ToString("yyyy")
        txtTieu_de.Text = Tieu_de

        ' If dtBaoCao has no rows, the signing date stays as today and the row height stays 0.
        If dtBaoCao.Rows.Count > 0 Then
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString) Then
                Dim mDay = CDate(dtBaoCao.Rows(0)("Ngay_in").ToString)
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & mDay.ToString("dd") & " tháng " & mDay.Month.ToString(IIf(mDay.Month <= 2, "D2", "")) & " năm " & mDay.ToString("yyyy")
            End If

            ' The empty-string check runs first, so a null height never reaches the numeric
            ' comparison. If the height is missing or not positive, mHeightRowDiem stays 0.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso
                dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString()
            End If
        End If

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        Me.DataSource = dt
        mdtSub = dtSub
        mdtChungChi = dtChungChi

        ' Regulation "08" prints the averages with one decimal and every other regulation prints
        ' two. For example, 3.256 becomes 3.3 or 3.26.
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("ThongTu_QuyChe").ToString = "08" Then
            TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n1}")
            TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n1}")
        Else
            TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
            TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        End If
        ' This reads the first row directly, so dt must contain at least one row.
        lblThongTin.Text = dt.Rows(0)("Ho_ten").ToString & " - Mã SV: " & dt.Rows(0)("Ma_sv").ToString
        Call Binding()
    End Sub

    Private Sub Binding()
        ' This placeholder is replaced with the real text in Tieu_de_chuyen_nganh_BeforePrint.
        Tieu_de_chuyen_nganh.Text = "NGÀNH [Ten_nganh], CHUYÊN NGÀNH [Chuyen_nganh]"
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Thoi_gian_dao_tao.DataBindings.Add("Text", Me.DataSource, "ThoiGianDaoTao")

        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")

        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
    End Sub


    Private Sub Tieu_de_chuyen_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de_chuyen_nganh.BeforePrint

        Dim mTen_nganh As String = Report.GetCurrentColumnValue("Ten_nganh").ToString()
        Dim mChuyen_nganh As String = Report.GetCurrentColumnValue("Chuyen_nganh").ToString()
        ' When the major and the specialization match, only the major is named.
        If mTen_nganh = mChuyen_nganh Then
            Tieu_de_chuyen_nganh.Text = "NGÀNH " & mTen_nganh.ToUpper()
        Else
            Tieu_de_chuyen_nganh.Text = "NGÀNH " & mTen_nganh.ToUpper() & ", CHUYÊN NGÀNH " & mChuyen_nganh.ToUpper()
        End If


    End Sub

    Private Sub Thoi_gian_dao_tao_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Thoi_gian_dao_tao.BeforePrint
        ' Whole numbers are padded to two digits and fractions are kept as they are. For example,
        ' 4 prints "04 năm" and 4.5 prints "4.5 năm". Non-numeric text throws in CDbl.
        If CDbl(Thoi_gian_dao_tao.Text) = Math.Floor(CDbl(Thoi_gian_dao_tao.Text)) Then
            Thoi_gian_dao_tao.Text = CInt(Thoi_gian_dao_tao.Text).ToString("D2") & " năm"
        Else
            Thoi_gian_dao_tao.Text = Thoi_gian_dao_tao.Text & " năm"
        End If
    End Sub

    Private Sub Xep_hang_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_hang.BeforePrint
        Xep_hang.Text = Xep_hang.Text.ToUpper()
    End Sub

    Private Sub Xep_loai_rl_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xep_loai_rl.BeforePrint
        Xep_loai_rl.Text = Xep_loai_rl.Text.ToUpper()
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' The row height passed to the subreport is 0 unless the report settings supply a positive
        ' value.
        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub(mdtSub, True, mHeightRowDiem)
        XrSubreport1.ReportSource = rpt
    End Sub

    Private Sub XrSubreport2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport2.BeforePrint
        Dim ThongTu_QuyChe As String = Report.GetCurrentColumnValue("ThongTu_QuyChe").ToString()

        Dim rpt As New rptIXLAVIO_PhuLucVanBangCuNhan_Sub_ChungChi(mdtChungChi, False)
        XrSubreport2.ReportSource = rpt
    End Sub


    Private Sub ReportHeader_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles ReportHeader.BeforePrint
        Dim mTen_nganh As String = Report.GetCurrentColumnValue("Ten_nganh").ToString()
        Dim mChuyen_nganh As String = Report.GetCurrentColumnValue("Chuyen_nganh").ToString()
        ' When the major and the specialization match, the specialization row is hidden so it does
        ' not repeat the major.
        If mTen_nganh = mChuyen_nganh Then
            lblChuyen_nganh.Visible = False
            lblChuyen_nganh2.Visible = False
            Chuyen_nganh.Visible = False

        Else
            lblChuyen_nganh.Visible = True
            lblChuyen_nganh2.Visible = True
            Chuyen_nganh.Visible = True

        End If
    End Sub

    Private Sub XrLabel24_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel24.BeforePrint
        Dim ThongTu_QuyChe As String = Report.GetCurrentColumnValue("ThongTu_QuyChe").ToString()
        If CStr(ThongTu_QuyChe) = "08" Then
            XrLabel24.Text = "ĐIỂM TRUNG BÌNH TÍCH LŨY TOÀN KHOÁ:"
        End If
    End Sub

    Private Sub TBCTL10_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL10.BeforePrint
        ' This assumes the formatted number uses "." as its decimal separator. For example, 3.26
        ' prints as "3,26".
        TBCTL10.Text = TBCTL10.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub TBCTL_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TBCTL.BeforePrint
        TBCTL.Text = TBCTL.Text.ToString().Replace(".", ",")
    End Sub

    Private Sub Nien_khoa_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' The text must hold at least nine characters, with one year at positions 0–3 and another
        ' at 5–8. For example, "2016-2022" becomes "2016 - 2022". Shorter text throws.
        Nien_khoa.Text = Nien_khoa.Text.Substring(0, 4) & " - " & Nien_khoa.Text.Substring(5, 4)
    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles So_tin_chi_tl.BeforePrint
        ' When exempted credits exist, the printed total includes them. For example, 120 + 10
        ' prints 130 with "(Số tín chỉ miễn học: 10)". The cells are also resized to fit the note.
        Dim mSo_tin_chi_mien_hoc As Integer = Report.GetCurrentColumnValue("So_tin_chi_mien_hoc")
        Dim mSo_tin_chi_tl As Double = Report.GetCurrentColumnValue("So_tin_chi_tl")
        If mSo_tin_chi_mien_hoc > 0 Then
            So_tin_chi_tl.Text = mSo_tin_chi_tl + mSo_tin_chi_mien_hoc
            So_tin_chi_mien_hoc.Text = "(Số tín chỉ miễn học: " & mSo_tin_chi_mien_hoc.ToString("D2") & ")"
        End If
        If mSo_tin_chi_mien_hoc > 0 Then
            cellLableSoTinChi.WidthF = 394.24F
            So_tin_chi_tl.WidthF = 31

        End If
    End Sub
End Class
End Namespace
