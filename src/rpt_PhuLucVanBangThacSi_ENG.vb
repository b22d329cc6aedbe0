' Builds an English-language report from two tables. The first row of dtMain fills the header and
' footer labels, and all of dtMain feeds the detail rows through data bindings. dtLuanAn is kept
' in a field so the subreport can be built from it at print time. The constructor must set
' DataSource before calling Binding, because every binding reads Me.DataSource.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rpt_PhuLucVanBangThacSi_ENG
    ''' <summary>
    ''' Holds the thesis table passed to the constructor; it is read only when the subreport prints.
    ''' </summary>
    Dim mdtLuanVan As DataTable
    Public Sub New(ByVal dtMain As DataTable, ByVal dtLuanAn As DataTable)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_noi_ky.Text = ChuyenSangKhongDau(ReportModel.Tieu_de_noi_ki) & "," & Date.Now.ToString("MMMM", System.Globalization.CultureInfo.InvariantCulture) & " " & Date.Now.ToString("dd") & ", " & Date.Now.Year

        'Thông tin chung
        Ho_ten.Text = dtMain.Rows(0)("Ho_ten_EN").ToString
        Ngay_sinh.Text = FormatDateTime(dtMain.Rows(0)("Ngay_sinh"), DateFormat.ShortDate)
        Gioi_tinh.Text = dtMain.Rows(0)("Gioi_tinh_EN").ToString
        Ma_nganh.Text = dtMain.Rows(0)("Ma_nganh").ToString
        Ten_nganh.Text = dtMain.Rows(0)("Ten_nganh_En").ToString
        ' The enrolment date is checked with IsDate, so a missing or non-date value leaves the
        ' label empty instead of being formatted.
        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Ngay_nhap_hoc.Text = FormatDateTime(dtMain.Rows(0)("Ngay_nhap_hoc"), DateFormat.ShortDate)
        Else
            Ngay_nhap_hoc.Text = ""
        End If
        Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString
        Nien_khoa.Text = dtMain.Rows(0)("Nien_khoa").ToString
        mdtLuanVan = dtLuanAn
        ' An empty thesis table leaves the title label at its designer text, and only the first
        ' row is used.
        If dtLuanAn.Rows.Count > 0 Then
            Ten_de_tai.Text = dtLuanAn.Rows(0)("Ten_de_tai_en").ToString
        End If

        'Footer
        TBCHT4.Text = String.Format("{0:n2}", dtMain.Rows(0)("TBCHT"))
        ' "{0:n2}" gives two decimals with group separators, so 3.456 shows as 3.46.
        TBCHT10.Text = String.Format("{0:n2}", dtMain.Rows(0)("TBCHT10"))
        So_tin_chi_tl.Text = dtMain.Rows(0)("So_tin_chi_tl").ToString
        Tieu_de_nguoi_ky3.Text = ChuyenSangKhongDau(ReportModel.Tieu_de_nguoi_ki4)
        Me.DataSource = dtMain
        Binding()

    End Sub

    Private Sub Binding()
        'detail
        Ten_tieng_anh.DataBindings.Add("Text", Me.DataSource, "Ten_tieng_anh")
        So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' Only the first-attempt average gets a format, one decimal, so 7.66 shows as 7.7.
        TBCMH_Lan1.DataBindings.Add("Text", Me.DataSource, "TBCMH_Lan1", "{0:n1}")
        DiemSo_Lan1.DataBindings.Add("Text", Me.DataSource, "DiemSo_Lan1")
        DiemChu_Lan1.DataBindings.Add("Text", Me.DataSource, "DiemChu_Lan1")
        TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat")
        DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat")
        DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")


    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' A new subreport is built from the stored thesis table each time this event fires.
        Dim rpt As New rpt_PhuLucVanBangThacSi_sub_ENG(mdtLuanVan)
        XrSubreport1.ReportSource = rpt
    End Sub
End Class
End Namespace
