' Prints one report from a single data table, showing a person's details and a table of course
' rows with credits and scores, with header, place-and-date and signer captions taken from shared
' ReportModel values. The constructor fills the captions, binds every label and cell to columns of
' the main table, and sizes the course row from a settings table. BeforePrint handlers then adjust
' text as each control prints: the name is uppercased, a note appears only for class names
' containing "CLC", and a specialization equal to the major is replaced by "/".
Namespace TorvoLor
Partial Public Class rptBELTAREX_PhuLucVanBang2024
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Loai_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_hieu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_sinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ho_ten As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_truong As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ten_bo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_bac_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_tot_nghiep As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chuyen_nganh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ma_sv As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngon_ngu_dao_tao As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ngay_nhap_hoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ghi_chu_lop_CLC As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The cells of this table sit in the Detail band, which repeats once for each row of the main
    ''' table.
    ''' </summary>
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents Ten_mon As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_tin_chi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TBCMH_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemChu_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DiemSo_CaoNhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Ghi_chu_cao_nhat As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTen_luan_van As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Ten_luan_van As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_ngay_ky As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TBCHT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_nguoi_ki1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Tieu_de_chuc_danh3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Xep_hang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents So_tin_chi_tl As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' dtMain feeds every binding, so per-person fields show whichever row is current. Only the
    ''' first row of dtBaoCao is read, for the row height.
    ''' </summary>
    Public Sub New(dtMain As DataTable, dtBaoCao As DataTable)
        InitializeComponent()
        'gan tieu de ky ten truong, bo va chuc vu nguoi ki
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        ' The place caption and the report date are joined into a single string.
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        'gan columns bang du lieu
        Me.DataSource = dtMain
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        ' Dates print as day/month/year, so 5 March 2001 prints as 05/03/2001.
        Me.Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Ngay_nhap_hoc.DataBindings.Add("Text", Me.DataSource, "Ngay_nhap_hoc", "{0:dd/MM/yyyy}")
        Me.Ngon_ngu_dao_tao.DataBindings.Add("Text", Me.DataSource, "Ngon_ngu_dao_tao_cn")
        Me.Ten_bac_hoc.DataBindings.Add("Text", Me.DataSource, "Ten_bac_hoc")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.Ngay_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Ngay_QD", "{0:dd/MM/yyyy}")
        Me.So_hieu.DataBindings.Add("Text", Me.DataSource, "So_hieu")
        Me.Loai_dao_tao.DataBindings.Add("Text", Me.DataSource, "Loai_dao_tao")
        Me.Ten_mon.DataBindings.Add("Text", Me.DataSource, "Ten_mon")
        Me.So_tin_chi.DataBindings.Add("Text", Me.DataSource, "So_tin_chi")
        ' One decimal place is shown, so 7.46 prints as 7.5. The separator follows the current
        ' culture.
        Me.TBCMH_CaoNhat.DataBindings.Add("Text", Me.DataSource, "TBCMH_CaoNhat", "{0:n1}")
        Me.DiemChu_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemChu_CaoNhat")
        Me.DiemSo_CaoNhat.DataBindings.Add("Text", Me.DataSource, "DiemSo_CaoNhat")
        Me.Ghi_chu_cao_nhat.DataBindings.Add("Text", Me.DataSource, "Ghi_chu_cao_nhat")
        Me.Ten_luan_van.DataBindings.Add("Text", Me.DataSource, "Ten_luan_van")
        ' Two decimal places are shown, so 3.456 prints as 3.46. TBCHT10 below uses the same
        ' format.
        Me.TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        Me.TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
        Me.So_tin_chi_tl.DataBindings.Add("Text", Me.DataSource, "So_tin_chi_tl")
        Me.Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")

        'gan chieu cao cho bang dong diem
        If dtBaoCao.Rows.Count > 0 Then
            ' A DBNull value gives "" from ToString, so the empty check skips nulls before the
            ' late-bound "> 0" comparison. A zero or negative value keeps the designer height.
            If dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString <> "" AndAlso dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB") > 0 Then
                ' The table and the Detail band get the same height, so each course row fills its
                ' band exactly.
                Me.XrTable2.HeightF = CSng(dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString)
                Me.Detail.HeightF = CSng(dtBaoCao.Rows(0)("Chieu_cao_dong_diem_PLVB").ToString)
            End If
        End If
        ' Only the first row's thesis title is checked. If it is blank or whitespace, the caption
        ' and the value are both hidden for the whole report. An empty dtMain leaves them visible.
        If dtMain.Rows.Count > 0 AndAlso dtMain.Rows(0)("Ten_luan_van").ToString.Trim = "" Then
            Me.lblTen_luan_van.Visible = False
            Me.Ten_luan_van.Visible = False
        End If
    End Sub

    Private Sub Ho_ten_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ho_ten.BeforePrint
        ' This runs each time the label prints, so it uppercases the text already bound from the
        ' current row.
        Me.Ho_ten.Text = Me.Ho_ten.Text.ToUpper
    End Sub

    Private Sub Ghi_chu_lop_CLC_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ghi_chu_lop_CLC.BeforePrint
        ' The class name comes from the current row, and the match is a case-sensitive substring
        ' test. A DBNull class name becomes "" and hides the note.
        If Me.Report.GetCurrentColumnValue("Ten_lop").ToString.Contains("CLC") Then
            Ghi_chu_lop_CLC.Visible = True

        Else
            ' Visibility is set in both branches, so a value left by an earlier row never carries
            ' over to the next one.
            Ghi_chu_lop_CLC.Visible = False

        End If
    End Sub

    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Chuyen_nganh.BeforePrint
        ' The texts are compared after trimming. When the specialization equals the major, or both
        ' are empty, "/" is shown instead of repeating the name.
        If Me.Chuyen_nganh.Text.Trim = Me.Ten_nganh.Text.Trim Then
            Me.Chuyen_nganh.Text = "/"
        End If

    End Sub

End Class
End Namespace
