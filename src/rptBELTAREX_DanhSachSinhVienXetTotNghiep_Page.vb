' Builds a printed list of students under graduation review from a DataTable, with one detail row
' per student and summary totals written into labels. The report's own BeforePrint handler zeroes
' a set of shared counters. Each detail band's BeforePrint then adds the current row to those
' counters. The summary labels' BeforePrint handlers format the counters as counts, fractions and
' percentages, so each figure covers only the detail rows printed before that label. Header and
' title text come from ReportModel and from the current row's columns.
Namespace TorvoLor
Public Class rptBELTAREX_DanhSachSinhVienXetTotNghiep_Page
    ''' <summary>
    ''' These counters start again at zero each time the document is built, and only Detail_BeforePrint adds to them.
    ''' </summary>
    Dim mXuat_sac, mGioi, mKha, mTrung_binh, mTong_sv, mTong_sv_dat, mThieuGDTC, mThieuGDQP, mThieuTinHoc, mThieuNN1, mThieuNN2, mThieu_tin_chi As Integer
    ''' <summary>
    ''' Every binding in Bindings is made against DataSource, so DataSource must be assigned before
    ''' Bindings is called.
    ''' </summary>
    Public Sub New(dt As DataTable)
        MyBase.New()
        InitializeComponent()

        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        DataSource = dt
        Bindings()
    End Sub
    Private Sub Bindings()
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print day first as dd/MM/yyyy, and the two grade averages bound below print with
        ' two decimals.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_tin_chi_tl.DataBindings.Add("Text", DataSource, "So_tin_chi_tl")
        So_tin_chi_yeu_cau_CTrDT.DataBindings.Add("Text", DataSource, "So_tin_chi_yeu_cau_CTrDT")
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        TBCHT10.DataBindings.Add("Text", DataSource, "TBCHT10", "{0:n2}")
        Chung_chi_the_chat.DataBindings.Add("Text", DataSource, "Chung_chi_the_chat")
        Chung_chi_quoc_phong.DataBindings.Add("Text", DataSource, "Chung_chi_quoc_phong")
        Chung_chi_ngoai_ngu1.DataBindings.Add("Text", DataSource, "Chung_chi_ngoai_ngu1")
        Chung_chi_ngoai_ngu2.DataBindings.Add("Text", DataSource, "Chung_chi_ngoai_ngu2")
        Chung_chi_tin_hoc.DataBindings.Add("Text", DataSource, "Chung_chi_tin_hoc")
        Ket_qua.DataBindings.Add("Text", DataSource, "Ket_qua")
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        ' The Ghi_chu label shows the Ly_do column, not a column of its own name.
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ly_do")

    End Sub

    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Chuyen_nganh.BeforePrint
        ' The line joins the training type, the major and the specialisation of the current row
        ' into one caption.
        Chuyen_nganh.Text = "Hình thức đào tạo: " & Report.GetCurrentColumnValue("Loai_dao_tao").ToString & " Ngành: " & Report.GetCurrentColumnValue("Ten_nganh").ToString & " Chuyên ngành: " & Report.GetCurrentColumnValue("Chuyen_nganh").ToString
    End Sub

    Private Sub Tieu_de_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Tieu_de.BeforePrint
        Dim ngay_xet As String = Convert.ToString(Report.GetCurrentColumnValue("Ngay_xet"))
        Dim lan_xet As String = Convert.ToString(Report.GetCurrentColumnValue("Lan_xet"))
        Dim nam_nhap_hoc As String = Convert.ToString(Report.GetCurrentColumnValue("Nam_nhap_hoc"))
        ' Convert.ToString turns a null date into an empty string, so the title is rewritten only
        ' when Ngay_xet has a value; otherwise the designer's text stays. Only the year of that
        ' date is printed.
        If ngay_xet <> "" Then Tieu_de.Text = "DANH SÁCH SINH VIÊN KHÓA " & nam_nhap_hoc & " XÉT TỐT NGHIỆP ĐỢT " & lan_xet & " NĂM " & CDate(ngay_xet).ToString("yyyy")
    End Sub

    Private Sub XrLabel5_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblTong_sv.BeforePrint
        ' The label reads mTong_sv as it stands when the label prints, so it counts the detail
        ' rows already processed.
        lblTong_sv.Text = "Danh sách này có " & mTong_sv & " sinh viên, trong đó:"
    End Sub
    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' A null ID_xep_loai becomes 0, which counts as not graduating. Values 1 to 4 pick a rank
        ' counter, and any positive value, including one above 4, counts as graduating at the
        ' check below.
        Dim v As Integer = If(IsDBNull(Report.GetCurrentColumnValue("ID_xep_loai")), 0, Report.GetCurrentColumnValue("ID_xep_loai"))
        Select Case v
            Case 1
                mXuat_sac += 1
            Case 2
                mGioi += 1
            Case 3
                mKha += 1
            Case 4
                mTrung_binh += 1
        End Select
        If v > 0 Then mTong_sv_dat += 1
        mTong_sv += 1

        ' ToString of a null value gives "", so a null or empty certificate counts as missing.
        ' These counts include only rows that are not graduating.
        If v <= 0 AndAlso Report.GetCurrentColumnValue("Chung_chi_the_chat").ToString = "" Then mThieuGDTC += 1
        If v <= 0 AndAlso Report.GetCurrentColumnValue("Chung_chi_quoc_phong").ToString = "" Then mThieuGDQP += 1
        If v <= 0 AndAlso Report.GetCurrentColumnValue("Chung_chi_tin_hoc").ToString = "" Then mThieuTinHoc += 1
        If v <= 0 AndAlso Report.GetCurrentColumnValue("Chung_chi_ngoai_ngu1").ToString = "" Then mThieuNN1 += 1
        If v <= 0 AndAlso Report.GetCurrentColumnValue("Chung_chi_ngoai_ngu2").ToString = "" Then mThieuNN2 += 1
        ' The credit shortfall is checked only when the required credits value is numeric. Unlike
        ' the certificate counts, it is counted for every row, graduating or not; for example, 118
        ' accumulated against 130 required adds one.
        If IsNumeric(Report.GetCurrentColumnValue("So_tin_chi_yeu_cau_CTrDT")) Then
            If CInt(Report.GetCurrentColumnValue("So_tin_chi_tl")) < CInt(Report.GetCurrentColumnValue("So_tin_chi_yeu_cau_CTrDT")) Then
                mThieu_tin_chi += 1
            End If
        End If
    End Sub

    Private Sub rptBELTAREX_DanhSachSinhVienXetTotNghiep_Page_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here, at the start of each build, keeps a repeated preview or print from
        ' adding onto the earlier run's totals.
        mXuat_sac = 0
        mGioi = 0
        mKha = 0
        mTrung_binh = 0
        mTong_sv = 0
        mTong_sv_dat = 0
        mThieuGDTC = 0
        mThieuGDQP = 0
        mThieuTinHoc = 0
        mThieuNN1 = 0
        mThieuNN2 = 0
        mThieu_tin_chi = 0
    End Sub

    Private Sub TLXuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLXuat_sac.BeforePrint
        ' This is the share of graduating students with this rank. "/" yields a Double, so 3 of 8
        ' gives 37.5% and 1 of 3 gives 33.33% after rounding to two places. With no graduating
        ' students the guard prints 0%.
        TLXuat_sac.Text = IIf(mTong_sv_dat = 0, 0, Math.Round(mXuat_sac * 100 / mTong_sv_dat, 2, MidpointRounding.AwayFromZero)) & "%"
    End Sub

    Private Sub TLGioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLGioi.BeforePrint
        ' This uses the same formula as the excellent share, with the good-rank count as
        ' numerator.
        TLGioi.Text = IIf(mTong_sv_dat = 0, 0, Math.Round(mGioi * 100 / mTong_sv_dat, 2, MidpointRounding.AwayFromZero)) & "%"
    End Sub

    Private Sub TLKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLKha.BeforePrint
        TLKha.Text = IIf(mTong_sv_dat = 0, 0, Math.Round(mKha * 100 / mTong_sv_dat, 2, MidpointRounding.AwayFromZero)) & "%"
    End Sub

    Private Sub TLTrung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLTrung_binh.BeforePrint
        TLTrung_binh.Text = IIf(mTong_sv_dat = 0, 0, Math.Round(mTrung_binh * 100 / mTong_sv_dat, 2, MidpointRounding.AwayFromZero)) & "%"
    End Sub

    Private Sub Xuat_sac_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xuat_sac.BeforePrint
        ' The Integer counter is converted to text implicitly when it is assigned.
        Xuat_sac.Text = mXuat_sac
    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        Kha.Text = mKha
    End Sub

    Private Sub Gioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        Gioi.Text = mGioi
    End Sub

    Private Sub Trung_binh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Trung_binh.BeforePrint
        Trung_binh.Text = mTrung_binh
    End Sub
    Private Sub lblDat_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblDat.BeforePrint
        ' For example, 45 graduating out of 50 gives "- 45/50 ... tỉ lệ 90 %". A list with zero
        ' rows prints 0 for the rate instead of dividing.
        lblDat.Text = String.Format("- {0}/{1} sinh viên được tốt nghiệp, tỉ lệ {2} %", mTong_sv_dat, mTong_sv, IIf(mTong_sv = 0, 0, Math.Round(mTong_sv_dat * 100 / mTong_sv, 2, MidpointRounding.AwayFromZero)))
    End Sub

    Private Sub lblKhongDat_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblKhongDat.BeforePrint
        ' The non-graduating count is derived as total minus graduating, for example 50 - 45 = 5.
        ' The shortage labels below use the same difference as their denominator.
        lblKhongDat.Text = String.Format("- {0}/{1} sinh viên không được tốt nghiệp:", mTong_sv - mTong_sv_dat, mTong_sv)
    End Sub

    Private Sub lblThieuGDTC_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieuGDTC.BeforePrint
        ' The numerator counts only non-graduating rows with an empty physical education
        ' certificate, so it never exceeds this denominator.
        lblThieuGDTC.Text = String.Format("+ {0}/{1} thiếu CC GDTC", mThieuGDTC, mTong_sv - mTong_sv_dat)
    End Sub

    Private Sub lblThieuGDQP_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieuGDQP.BeforePrint
        lblThieuGDQP.Text = String.Format("+ {0}/{1} thiếu CC GDQP", mThieuGDQP, mTong_sv - mTong_sv_dat)
    End Sub

    Private Sub lblThieuTinHoc_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieuTinHoc.BeforePrint
        lblThieuTinHoc.Text = String.Format("+ {0}/{1} thiếu CC Tin học", mThieuTinHoc, mTong_sv - mTong_sv_dat)
    End Sub

    Private Sub lblThieuNN1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieuNN1.BeforePrint
        lblThieuNN1.Text = String.Format("+ {0}/{1} thiếu CĐR Ngoại ngữ 1", mThieuNN1, mTong_sv - mTong_sv_dat)
    End Sub

    Private Sub lblThieuNN2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieuNN2.BeforePrint
        lblThieuNN2.Text = String.Format("+ {0}/{1} thiếu CĐR Ngoại ngữ 2", mThieuNN2, mTong_sv - mTong_sv_dat)
    End Sub

    Private Sub lblThieu_tin_chi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles lblThieu_tin_chi.BeforePrint
        ' & binds more loosely than -, so the subtraction is done before the concatenation, giving
        ' text such as "+ 2/5 ...".
        lblThieu_tin_chi.Text = "+ " & mThieu_tin_chi & "/" & mTong_sv - mTong_sv_dat & " thiếu TC tích lũy tối thiểu"
    End Sub
End Class
End Namespace
