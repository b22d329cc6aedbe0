' Fills a DevExpress report about one student's graduation from the first row of a main table and
' from ReportModel values, then shows per-year rows in a subreport. The constructor sets every
' header label and stores the second table in subdata. It then binds the Nam_hoc label to the
' report's data source. Each time the subreport is about to print, XrSubreport1_BeforePrint reads
' that label's current text, filters subdata to matching rows and gives a copy of them to a new
' sub-report instance.
Namespace TorvoLor
Partial Public Class rptPRIRIZA_PhuLucVanBang
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ky4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_noi_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Khoa_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_bac_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gioi_tinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Nam_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_loai_HT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thong_tin_QD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblThong_tin_vb As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Loai_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngon_ngu_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Thoi_gian_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_nhap_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_de_tai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Rows for the subreport, kept from the constructor so that each BeforePrint can filter them
    ''' again by the current year.
    ''' </summary>
    Dim subdata As DataTable

    ''' <summary>
    ''' Every header value comes from dtMain.Rows(0) only, so an empty dtMain or a missing column
    ''' throws here.
    ''' </summary>
    Public Sub New(ByVal dtMain As DataTable, ByVal subdata As DataTable)
        InitializeComponent()
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        '---- Khai báo các giá trị của Report ----- ''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''
        Me.Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()

        Me.subdata = subdata

        Me.Ma_sv.Text = dtMain.Rows(0)("Ma_sv").ToString()
        Me.Ho_ten.Text = dtMain.Rows(0)("Ho_ten").ToString()
        ' Builds dd/MM/yyyy by hand, padding day and month below 10 with a leading zero, so 5
        ' March 2001 becomes 05/03/2001; CDate throws if Ngay_sinh is DBNull or not a date.
        Me.Ngay_sinh.Text = IIf(CDate(dtMain.Rows(0)("Ngay_sinh")).Day < 10, "0" & CDate(dtMain.Rows(0)("Ngay_sinh")).Day, CDate(dtMain.Rows(0)("Ngay_sinh")).Day.ToString()) & "/" & IIf(CDate(dtMain.Rows(0)("Ngay_sinh")).Month < 10, "0" & CDate(dtMain.Rows(0)("Ngay_sinh")).Month.ToString(), CDate(dtMain.Rows(0)("Ngay_sinh")).Month.ToString()) & "/" & CDate(dtMain.Rows(0)("Ngay_sinh")).Year.ToString()
        Me.Gioi_tinh.Text = dtMain.Rows(0)("Gioi_tinh").ToString()
        Me.Khoa_hoc.Text = dtMain.Rows(0)("Khoa_hoc").ToString() & " (" & dtMain.Rows(0)("Nien_khoa").ToString() & ")"
        Me.Ten_lop.Text = dtMain.Rows(0)("Ten_lop").ToString()
        Me.Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_he").ToString()
        Me.Chuyen_nganh.Text = dtMain.Rows(0)("Chuyen_nganh").ToString()
        ' Both averages are shown exactly as the column's ToString gives them, with no rounding or
        ' formatting here.
        Me.TBCHT.Text = "Điểm trung bình chung tích lũy toàn khóa hệ điểm 10: " & dtMain.Rows(0)("TBCHT10").ToString()
        Me.TBCHT4.Text = "Điểm trung bình chung tích lũy toàn khóa hệ điểm 04: " & dtMain.Rows(0)("TBCHT").ToString()
        Me.Xep_loai_HT.Text = "Xếp hạng tốt nghiệp : " & dtMain.Rows(0)("Xep_loai").ToString()

        ' VB's And evaluates both sides; the filled sentence is used only when both the decision
        ' number and its date are non-empty, otherwise a template with blank gaps is printed.
        If dtMain.Rows(0)("So_QD").ToString() <> "" And dtMain.Rows(0)("Ngay_QD").ToString() <> "" Then
            Me.Thong_tin_QD.Text = "Đã được công nhận tốt nghiệp theo Quyết định số " & dtMain.Rows(0)("So_QD").ToString() & " ngày " & IIf(CDate(dtMain.Rows(0)("Ngay_QD")).Day < 10, "0" & CDate(dtMain.Rows(0)("Ngay_QD")).Day, CDate(dtMain.Rows(0)("Ngay_QD")).Day.ToString()) & " tháng " & IIf(CDate(dtMain.Rows(0)("Ngay_QD")).Month < 10, "0" & CDate(dtMain.Rows(0)("Ngay_QD")).Month.ToString(), CDate(dtMain.Rows(0)("Ngay_QD")).Month.ToString()) & " năm " & CDate(dtMain.Rows(0)("Ngay_QD")).Year.ToString() & " của Giám đốc Trường Sao Mai."
        Else
            Me.Thong_tin_QD.Text = "Đã được công nhận tốt nghiệp theo Quyết định số        /QĐ-ZALBEVIA ngày    tháng    năm 20   của Giám đốc Trường Sao Mai."
        End If
        ' Overwrites the value set from Ten_he above, so the Ten_bac_hoc column is what the label
        ' finally shows.
        Me.Ten_bac_hoc.Text = dtMain.Rows(0)("Ten_bac_hoc").ToString()
        Me.Loai_dao_tao.Text = dtMain.Rows(0)("Loai_dao_tao").ToString()
        Me.Ngon_ngu_dao_tao.Text = dtMain.Rows(0)("Ngon_ngu_dao_tao").ToString()

        ' Unlike the birth date, the intake date is guarded by IsDate, so a missing or unparseable
        ' value leaves the label blank instead of throwing.
        If IsDate(dtMain.Rows(0)("Ngay_nhap_hoc")) Then
            Me.Ngay_nhap_hoc.Text = IIf(CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Day < 10, "0" & CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Day, CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Day.ToString()) & "/" & IIf(CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Month < 10, "0" & CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Month.ToString(), CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Month.ToString()) & "/" & CDate(dtMain.Rows(0)("Ngay_nhap_hoc")).Year.ToString()
        Else
            Me.Ngay_nhap_hoc.Text = ""
        End If
        Dim tenbac As String = ""

        ' The column value is compared with integer literals: IDs 88 and 93 give one title, 92
        ' another, and any other ID, including an unmatched type, falls to the default.
        Select Case dtMain.Rows(0)("ID_chuyen_nganh")
            Case 88
                tenbac = "Bác sĩ"
            Case 93
                tenbac = "Bác sĩ"
            Case 92
                tenbac = "Dược sĩ"
            Case Else
                tenbac = "Cử nhân"
        End Select

        ' With an empty So_hieu the sentence still prints, ending after the label with no number.
        If dtMain.Rows(0)("So_hieu").ToString() <> "" Then
            Me.lblThong_tin_vb.Text = "Kèm theo bằng " & tenbac & " số hiệu: " & dtMain.Rows(0)("So_hieu").ToString()
        Else
            Me.lblThong_tin_vb.Text = "Kèm theo bằng " & tenbac & " số hiệu: "
        End If
        ' Only whether Thoi_gian_dao_tao is empty is checked; its value is never used. The
        ' duration comes from Nien_khoa, read as start year at characters 0–3 and end year at 5–8,
        ' so "2015-2021" gives 2021 − 2015 = 6 years. A shorter or non-numeric Nien_khoa throws,
        ' and an empty Thoi_gian_dao_tao falls back to a fixed 6.
        If dtMain.Rows(0)("Thoi_gian_dao_tao").ToString() <> "" Then
            Me.Thoi_gian_dao_tao.Text = (CInt(dtMain.Rows(0)("Nien_khoa").ToString().Substring(5, 4)) - CInt(dtMain.Rows(0)("Nien_khoa").ToString().Substring(0, 4))).ToString() & " năm"
        Else
            Me.Thoi_gian_dao_tao.Text = "6" & " năm"
        End If

        ' The topic label is hidden entirely when there is no thesis title, rather than printing
        ' an empty caption.
        If dtMain.Rows(0)("Ten_luan_van").ToString() <> "" Then
            Me.Ten_de_tai.Visible = True
            Me.Ten_de_tai.Text = "Đề tài khóa luận tốt nghiệp: " & dtMain.Rows(0)("Ten_luan_van").ToString()
        Else
            Me.Ten_de_tai.Text = ""
            Me.Ten_de_tai.Visible = False
        End If

        Me.Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Me.Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Me.Tieu_de_nguoi_ky3.Text = ReportModel.Tieu_de_nguoi_ki3
        Me.Tieu_de_nguoi_ky4.Text = ReportModel.Tieu_de_nguoi_ki4

        ' Runs after InitializeComponent and the label setup, using whatever Me.DataSource holds
        ' at this moment.
        binding()
    End Sub

    Sub binding()
        ' Ties the label to the Nam_hoc field so its text follows the current record, which is
        ' what the subreport filter reads at print time.
        Me.Nam_hoc.DataBindings.Add("Text", Me.DataSource, "Nam_hoc")
    End Sub

    Private Sub XrSubreport1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrSubreport1.BeforePrint
        ' Clearing first resets any earlier filter. Single quotes are doubled so that a year text
        ' such as ab'c becomes the literal 'ab''c' in the filter expression.
        subdata.DefaultView.RowFilter = ""
        subdata.DefaultView.RowFilter = " Nam_hoc = '" & Replace(Me.Nam_hoc.Text, "'", "''") & "'"

        ' A fresh sub-report is built on every print pass. ToTable copies the filtered rows, so
        ' later filter changes for the next year do not alter data already handed over.
        Dim subRpt = New rptPRIRIZA_PhuLucVanBang_sub
        Me.XrSubreport1.ReportSource = subRpt
        subRpt.DataSource = subdata.DefaultView.ToTable
        ' Called only after DataSource is assigned, so the sub-report's own binding sees the
        ' filtered copy.
        subRpt.binding()
    End Sub
End Class
End Namespace
