' Prints a per-student degree appendix as a DevExpress report, with one detail row per subject
' under header fields such as name, birth and graduation data. The constructor fills the signing
' line and title labels from ReportModel. It may then override the date and the detail row height
' from the first row of a settings table, set the main table as data source and call Binding.
' Binding ties each label to a column and groups rows by Mon_tot_nghiep. BeforePrint handlers
' count group headers so that rows from the second group onward print bold, and they blank the
' note cell unless it holds CD or R.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Partial Public Class rptPriteLix_PhuLucVanBang_KhoaLuan
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblChuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Noi_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_tot_nghiep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_vao_so As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents CQ_Congtac_Chu_tich_hoi_dong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CQ_Congtac_Thu_ky_hoi_dong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CQ_Congtac_Phan_bien1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Phan_bien1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thu_ky_hoi_dong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chu_tich_hoi_dong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Quyet_dinh_bao_ve As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_luan_van As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents Tieu_de_ngay_ki As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Counts the group headers printed so far. It is shared by the GroupHeader1 and TableDetail
    ''' BeforePrint handlers, and the shown code never resets it.
    ''' </summary>
    Dim sttNhom As Integer = 0
    ''' <summary>
    ''' Holds the detail row height read from settings. It stays 0 when the setting is empty or not
    ''' positive, and the designed heights are then kept.
    ''' </summary>
    Dim mHeightRowDiem As Double = 0
    Public Sub New(dt As DataTable, dtBaoCao As DataTable)
        InitializeComponent()
        ' The default signing line uses today's date. The day is always two digits, but the month
        ' is padded only for January and February (D2), so February prints "02" while March prints
        ' "3".
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & DateTime.Now.ToString("dd") & " tháng " & Now.Month.ToString(IIf(Now.Month <= 2, "D2", "")) & " năm " & DateTime.Now.ToString("yyyy")
        ' Settings are read only from the first row of dtBaoCao; a null or empty table leaves the
        ' defaults above in place.
        If Not dtBaoCao Is Nothing AndAlso dtBaoCao.Rows.Count > 0 Then
            ' Ngay_in replaces today's date only when its text parses as a date; an empty or
            ' invalid value keeps the default line.
            If IsDate(dtBaoCao.Rows(0)("Ngay_in").ToString()) Then
                Dim ngay_in As Date = dtBaoCao.Rows(0)("Ngay_in").ToString()
                Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & ngay_in.ToString("dd") & " tháng " & ngay_in.Month.ToString(IIf(ngay_in.Month <= 2, "D2", "")) & " năm " & ngay_in.ToString("yyyy")
            End If
            ' The empty-text test runs first, and AndAlso skips the numeric comparison for an
            ' empty cell. For example, a value of 25 sets both TableDetail and the Detail band to
            ' height 25.
            If Not dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString() = "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                mHeightRowDiem = dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString()
                TableDetail.HeightF = mHeightRowDiem
                Detail.HeightF = mHeightRowDiem
            End If
        End If
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong


        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' DataSource must be assigned before Binding runs, because every binding there passes
        ' Me.DataSource.
        Me.DataSource = dt
        Binding()
    End Sub
    Private Sub Binding()
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        ' Dates are shown as day/month/year, for example 05/09/2001.
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", Me.DataSource, "Noi_sinh")
        Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        ' This label shows the Ngay_QD column, not a column matching its own name.
        Ngay_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Ngay_QD", "{0:dd/MM/yyyy}")
        Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao")
        So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        So_vao_so.DataBindings.Add("Text", Me.DataSource, "So_vao_so")

        ' GroupHeader1 prints once per Mon_tot_nghiep group, and each print advances sttNhom.
        GroupHeader1.GroupFields.Add(New GroupField("Mon_tot_nghiep"))
        Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' n2 gives two decimals, so 7.456 prints as 7.46; TBCMH_CaoNhat below uses n1, so 8.26
        ' prints as 8.3.
        DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat", "{0:n2}")
        TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n1}")
        DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
        Ghi_chu_cao_nhat.DataBindings.Add("Text", Me.DataSource, "Ghi_chu_cao_nhat")
        So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        Diem_chu_TBCHT.DataBindings.Add("Text", Me.DataSource, "Diem_chu_TBCHT")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        Tong_diem_rl.DataBindings.Add("Text", Me.DataSource, "Tong_diem_rl")
        Xep_loai_rl.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
    End Sub

    Private Sub XrTable3_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TableDetail.BeforePrint
        ' Only once the second group header has printed (sttNhom of 2 or more) does the detail
        ' table switch to bold 11-point Times New Roman. Rows of the first group keep the designed
        ' font, and nothing here switches it back.
        If sttNhom > 1 Then
            Me.TableDetail.Font = New Font("Times New Roman", 11, FontStyle.Bold)
        End If

    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' This runs before the group's detail rows, so the count is already updated when the
        ' TableDetail handler checks it.
        sttNhom += 1
    End Sub

    Private Sub Ghi_chu_cao_nhat_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ghi_chu_cao_nhat.BeforePrint
        ' Only the exact texts "CD" and "R" are kept; any other bound value, including lowercase
        ' forms, prints blank.
        If Ghi_chu_cao_nhat.Text <> "CD" And Ghi_chu_cao_nhat.Text <> "R" Then
            Ghi_chu_cao_nhat.Text = ""
        End If
    End Sub

End Class
End Namespace
