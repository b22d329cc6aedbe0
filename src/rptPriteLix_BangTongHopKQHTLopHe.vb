' Builds a three-level summary table of class results from the DataTable passed to the
' constructor. The constructor fills the title labels, stores the report year and the table, then
' calls Binding to set the groups and bind the detail labels to columns. GroupHeader3 groups by
' ID_he and Ten_he_va_nam, GroupHeader2 by Nien_khoa, and GroupHeader1 by Chuyen_nganh_khoa_hoc.
' While the detail rows print, each count label adds its value to three running totals held in
' shared fields, and each header's BeforePrint clears the totals for its own level. Footer cells
' then print those totals and percentages, so they depend on the headers and detail rows having
' printed first.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Partial Public Class rptPriteLix_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Report year as a whole number, set from the constructor's string. Ten_he_BeforePrint
    ''' subtracts a class's entry year from it to get the year of study.
    ''' </summary>
    Private Nam As Integer = 0

    ''' <summary>
    ''' The Nam parameter shadows the field of the same name, which is why the assignment below
    ''' needs Me. A Nam string that CInt cannot convert throws here, before any binding is set up.
    ''' </summary>
    Public Sub New(ByVal dt As DataTable, ByVal Tieu_de As String, ByVal Nam As String)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ten_he.Text = Tieu_de
        Tieu_de_ngay_ky.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        Me.Nam = CInt(Nam)
        ' Binding passes DataSource to every binding it adds, so this assignment must come before
        ' the call below. Otherwise the labels would bind to an unset source.
        Me.DataSource = dt
        Call Binding()
    End Sub

    Private Sub Binding()
        ' GroupHeader3 has two keys, so a new outer group starts when either ID_he or
        ' Ten_he_va_nam changes. Rows are ordered by ID_he ascending and then Ten_he_va_nam
        ' descending.
        GroupHeader3.GroupFields.Add(New GroupField("ID_he", XRColumnSortOrder.Ascending))
        GroupHeader3.GroupFields.Add(New GroupField("Ten_he_va_nam", XRColumnSortOrder.Descending))
        GroupHeader2.GroupFields.Add(New GroupField("Nien_khoa"))
        ' The innermost group is keyed on Chuyen_nganh_khoa_hoc. The label of the same name is
        ' bound to Bac_hoc_nganh further down, so the printed text and the grouping key come from
        ' different columns.
        GroupHeader1.GroupFields.Add(New GroupField("Chuyen_nganh_khoa_hoc"))
        Me.Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Me.Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Me.Chuyen_nganh_khoa_hoc.DataBindings.Add("Text", DataSource, "Bac_hoc_nganh")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_luong.DataBindings.Add("Text", DataSource, "So_luong")
        Xuat_sac.DataBindings.Add("Text", DataSource, "Xuat_sac")
        ' The TL columns print exactly as the table holds them. Each one's BeforePrint only
        ' appends " %", with a space, while footer percentages are computed here and end in "%"
        ' with no space.
        TLXuat_sac.DataBindings.Add("Text", DataSource, "TLXuat_sac")
        Gioi.DataBindings.Add("Text", DataSource, "Gioi")
        TLGioi.DataBindings.Add("Text", DataSource, "TLGioi")
        Kha.DataBindings.Add("Text", DataSource, "Kha")
        TLKha.DataBindings.Add("Text", DataSource, "TLKha")
        Trung_binh_kha.DataBindings.Add("Text", DataSource, "Trung_binh_kha")
        TLTrung_binh_kha.DataBindings.Add("Text", DataSource, "TLTrung_binh_kha")
        Trung_binh.DataBindings.Add("Text", DataSource, "Trung_binh")
        TLTrung_binh.DataBindings.Add("Text", DataSource, "TLTrung_binh")
        Yeu.DataBindings.Add("Text", DataSource, "Yeu")
        TLYeu.DataBindings.Add("Text", DataSource, "TLYeu")
        Kem.DataBindings.Add("Text", DataSource, "Kem")
        TLKem.DataBindings.Add("Text", DataSource, "TLKem")
    End Sub
    ''' <summary>
    ''' Only the printed label gets this prefix. Ten_he_BeforePrint reads Nien_khoa through
    ''' GetCurrentColumnValue, so the year it parses comes from the raw column, not from this
    ''' altered text.
    ''' </summary>
    Private Sub Nien_khoa_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        Nien_khoa.Text = "Khóa học " + Nien_khoa.Text
    End Sub
    ''' <summary>
    ''' The rate column is formatted by string concatenation only, so a blank value prints as " %".
    ''' </summary>
    Private Sub TLXuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLXuat_sac.BeforePrint
        TLXuat_sac.Text = TLXuat_sac.Text + " %"
    End Sub
    Private Sub TLGioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLGioi.BeforePrint
        TLGioi.Text = TLGioi.Text + " %"
    End Sub
    Private Sub TLKha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLKha.BeforePrint
        TLKha.Text = TLKha.Text + " %"
    End Sub
    Private Sub TLTrung_binh_kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLTrung_binh_kha.BeforePrint
        TLTrung_binh_kha.Text = TLTrung_binh_kha.Text + " %"
    End Sub
    Private Sub TLTrung_binh_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLTrung_binh.BeforePrint
        TLTrung_binh.Text = TLTrung_binh.Text + " %"
    End Sub
    Private Sub TLYeu_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLYeu.BeforePrint
        TLYeu.Text = TLYeu.Text + " %"
    End Sub
    Private Sub TLKem_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles TLKem.BeforePrint
        TLKem.Text = TLKem.Text + " %"
    End Sub
    Private Sub Ten_he_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Ten_he.BeforePrint
        ' The year parse below is skipped when the table has no rows. In that case Ten_he keeps
        ' its bound text with no numbering.
        If CType(DataSource, DataTable).Rows.Count > 0 Then
            ' The first four characters of Nien_khoa are taken as the entry year. A value shorter
            ' than four characters makes Substring throw, and non-digits there make CInt throw.
            Dim namnhaphoc As Integer = CInt(Me.Report.GetCurrentColumnValue("Nien_khoa").ToString().Substring(0, 4))
            ' sttGroup3 has already been increased by GroupHeader3_BeforePrint for this group, so
            ' the first group gets ToRoman(1). As an example, if Nam is 2 more than the entry
            ' year, the label ends "NĂM 3". ToUpper uses the current culture.
            Ten_he.Text = ReportModel.ToRoman(sttGroup3) + ". " + Ten_he.Text.ToUpper() + " NĂM " + CStr(Nam - namnhaphoc + 1)
        End If
    End Sub
    Private Sub So_luong_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles So_luong.BeforePrint
        ' Counts are summed from the printed text, so a blank or non-numeric cell adds nothing to
        ' any level. All three levels are fed here: Tong1 is cleared per major, Tong2 per
        ' GroupHeader3 group, and Tong3 only when each document starts, so it becomes the grand
        ' total.
        If IsNumeric(So_luong.Text) Then
            Tong1 += CInt(So_luong.Text)
            Tong2 += CInt(So_luong.Text)
            Tong3 += CInt(So_luong.Text)
        End If
    End Sub
    ''' <summary>
    ''' This handler and the five count handlers after it follow the same rule as
    ''' So_luong_BeforePrint, each for its own grade column. They read the printed text, skip
    ''' non-numeric cells and add to the level 1, 2 and 3 totals.
    ''' </summary>
    Private Sub Xuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Xuat_sac.BeforePrint
        ' IsNumeric also accepts decimal text, and CInt rounds it to the nearest even integer. For
        ' example, "2.5" adds 2 and "3.5" adds 4.
        If IsNumeric(Xuat_sac.Text) Then
            Tong1Xuat_sac += CInt(Xuat_sac.Text)
            Tong2Xuat_sac += CInt(Xuat_sac.Text)
            Tong3Xuat_sac += CInt(Xuat_sac.Text)
        End If
    End Sub
    Private Sub Gioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        If IsNumeric(Gioi.Text) Then
            Tong1Gioi += CInt(Gioi.Text)
            Tong2Gioi += CInt(Gioi.Text)
            Tong3Gioi += CInt(Gioi.Text)
        End If
    End Sub
    Private Sub Kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        If IsNumeric(Kha.Text) Then
            Tong1Kha += CInt(Kha.Text)
            Tong2Kha += CInt(Kha.Text)
            Tong3Kha += CInt(Kha.Text)
        End If
    End Sub
    Private Sub Trung_binh_kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Trung_binh_kha.BeforePrint
        If IsNumeric(Trung_binh_kha.Text) Then
            Tong1Trung_binh_kha += CInt(Trung_binh_kha.Text)
            Tong2Trung_binh_kha += CInt(Trung_binh_kha.Text)
            Tong3Trung_binh_kha += CInt(Trung_binh_kha.Text)
        End If
    End Sub
    Private Sub Trung_binh_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Trung_binh.BeforePrint
        If IsNumeric(Trung_binh.Text) Then
            Tong1Trung_binh += CInt(Trung_binh.Text)
            Tong2Trung_binh += CInt(Trung_binh.Text)
            Tong3Trung_binh += CInt(Trung_binh.Text)
        End If
    End Sub
    Private Sub Yeu_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Yeu.BeforePrint
        If IsNumeric(Yeu.Text) Then
            Tong1Yeu += CInt(Yeu.Text)
            Tong2Yeu += CInt(Yeu.Text)
            Tong3Yeu += CInt(Yeu.Text)
        End If
    End Sub
    Private Sub Kem_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Kem.BeforePrint
        If IsNumeric(Kem.Text) Then
            Tong1Kem += CInt(Kem.Text)
            Tong2Kem += CInt(Kem.Text)
            Tong3Kem += CInt(Kem.Text)
        End If
    End Sub

    ''' <summary>
    ''' This event fires when the document is built, so building it again starts the grand totals
    ''' and the Roman numbering from zero. Tong1 and Tong2 are not cleared here because their group
    ''' headers clear them before any detail row adds to them.
    ''' </summary>
    Private Sub rptPriteLix_BangTongHopKQHTLopHe_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Tong3 = 0
        Tong3Xuat_sac = 0
        Tong3Gioi = 0
        Tong3Kha = 0
        Tong3Trung_binh_kha = 0
        Tong3Trung_binh = 0
        Tong3Yeu = 0
        Tong3Kem = 0
        sttGroup3 = 0
    End Sub

    ''' <summary>
    ''' Opening a new Chuyen_nganh_khoa_hoc group clears every level 1 total and the class counter,
    ''' then shows GroupFooter1. The footer's T1 cells therefore report only the rows of this group.
    ''' </summary>
    Private Sub GroupHeader1_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Tong1 = 0
        Tong1Xuat_sac = 0
        Tong1Gioi = 0
        Tong1Kha = 0
        Tong1Trung_binh_kha = 0
        Tong1Trung_binh = 0
        Tong1Yeu = 0
        Tong1Kem = 0
        STTLop = 0
        GroupFooter1.Visible = True
    End Sub
    ''' <summary>
    ''' Only this counter is cleared for each Nien_khoa group. No Tong total is cleared at this
    ''' level, so course groups add straight into the level 2 and level 3 sums.
    ''' </summary>
    Private Sub GroupHeader2_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader2.BeforePrint
        STT_Detail = 0
    End Sub
    ''' <summary>
    ''' Level 2 totals are cleared at each GroupHeader3 group. They therefore span every Nien_khoa
    ''' and Chuyen_nganh_khoa_hoc group nested inside it.
    ''' </summary>
    Private Sub GroupHeader3_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader3.BeforePrint
        Tong2 = 0
        Tong2Xuat_sac = 0
        Tong2Gioi = 0
        Tong2Kha = 0
        Tong2Trung_binh_kha = 0
        Tong2Trung_binh = 0
        Tong2Yeu = 0
        Tong2Kem = 0
        ' This counter is not reset here, only when each document starts, so the Roman numbering
        ' runs on across the whole report rather than restarting inside any outer group.
        sttGroup3 += 1
    End Sub
    ''' <summary>
    ''' This footer cell reads Tong1 at print time, so it shows whatever the detail handlers have
    ''' added since GroupHeader1 last cleared it. The T2 and T3 cells below do the same for their
    ''' own levels.
    ''' </summary>
    Private Sub T1So_luong_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1So_luong.BeforePrint
        T1So_luong.Text = CStr(Tong1)
    End Sub
    Private Sub T2So_luong_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2So_luong.BeforePrint
        T2So_luong.Text = CStr(Tong2)
    End Sub
    ''' <summary>
    ''' Tong3 is never cleared by any group header, so this cell shows the sum of So_luong over
    ''' every printed row.
    ''' </summary>
    Private Sub T3So_luong_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3So_luong.BeforePrint
        T3So_luong.Text = CStr(Tong3)
    End Sub
    Private Sub T1Xuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Xuat_sac.BeforePrint
        T1Xuat_sac.Text = CStr(Tong1Xuat_sac)
    End Sub
    Private Sub T2Xuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Xuat_sac.BeforePrint
        T2Xuat_sac.Text = CStr(Tong2Xuat_sac)
    End Sub
    Private Sub T3Xuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Xuat_sac.BeforePrint
        T3Xuat_sac.Text = CStr(Tong3Xuat_sac)
    End Sub
    Private Sub T1Gioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Gioi.BeforePrint
        T1Gioi.Text = CStr(Tong1Gioi)
    End Sub
    Private Sub T2Gioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Gioi.BeforePrint
        T2Gioi.Text = CStr(Tong2Gioi)
    End Sub
    Private Sub T3Gioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Gioi.BeforePrint
        T3Gioi.Text = CStr(Tong3Gioi)
    End Sub
    Private Sub T1Kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Kha.BeforePrint
        T1Kha.Text = CStr(Tong1Kha)
    End Sub
    Private Sub T2Kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Kha.BeforePrint
        T2Kha.Text = CStr(Tong2Kha)
    End Sub
    Private Sub T3Kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Kha.BeforePrint
        T3Kha.Text = CStr(Tong3Kha)
    End Sub
    Private Sub T1Trung_binh_kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Trung_binh_kha.BeforePrint
        T1Trung_binh_kha.Text = CStr(Tong1Trung_binh_kha)
    End Sub
    Private Sub T2Trung_binh_kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Trung_binh_kha.BeforePrint
        T2Trung_binh_kha.Text = CStr(Tong2Trung_binh_kha)
    End Sub
    Private Sub T3Trung_binh_kha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Trung_binh_kha.BeforePrint
        T3Trung_binh_kha.Text = CStr(Tong3Trung_binh_kha)
    End Sub
    Private Sub T1Trung_binh_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Trung_binh.BeforePrint
        T1Trung_binh.Text = CStr(Tong1Trung_binh)
    End Sub
    Private Sub T2Trung_binh_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Trung_binh.BeforePrint
        T2Trung_binh.Text = CStr(Tong2Trung_binh)
    End Sub
    Private Sub T3Trung_binh_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Trung_binh.BeforePrint
        T3Trung_binh.Text = CStr(Tong3Trung_binh)
    End Sub
    Private Sub T1Yeu_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Yeu.BeforePrint
        T1Yeu.Text = CStr(Tong1Yeu)
    End Sub
    Private Sub T2Yeu_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Yeu.BeforePrint
        T2Yeu.Text = CStr(Tong2Yeu)
    End Sub
    Private Sub T3Yeu_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Yeu.BeforePrint
        T3Yeu.Text = CStr(Tong3Yeu)
    End Sub
    Private Sub T1Kem_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1Kem.BeforePrint
        T1Kem.Text = CStr(Tong1Kem)
    End Sub
    Private Sub T2Kem_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2Kem.BeforePrint
        T2Kem.Text = CStr(Tong2Kem)
    End Sub
    Private Sub T3Kem_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3Kem.BeforePrint
        T3Kem.Text = CStr(Tong3Kem)
    End Sub
    ''' <summary>
    ''' The rate is computed from the summed counts, not by averaging the per-class TL values. For
    ''' example, 7 of 30 gives 700 / 30 = 23.33, which rounds to 23.3%.
    ''' </summary>
    Private Sub T1TLXuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLXuat_sac.BeforePrint
        ' Without this check a zero total would divide 0 by 0, and because "/" produces a Double
        ' it would print NaN rather than throw. An empty group therefore prints 0%.
        If Tong1 > 0 Then
            ' VB's "/" always returns a Double, so no integer truncation happens. Math.Round on a
            ' Double rounds a midpoint to the even digit, and CStr formats the decimal separator
            ' using the current culture.
            T1TLXuat_sac.Text = CStr(Math.Round((Tong1Xuat_sac * 100) / Tong1, 1)) + "%"
        Else
            T1TLXuat_sac.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Same computation over the level 2 totals, which cover one GroupHeader3 group.
    ''' </summary>
    Private Sub T2TLXuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLXuat_sac.BeforePrint
        If Tong2 > 0 Then
            T2TLXuat_sac.Text = CStr(Math.Round((Tong2Xuat_sac * 100) / Tong2, 1)) + "%"
        Else
            T2TLXuat_sac.Text = CStr(0) + "%"
        End If
    End Sub
    Private Sub T3TLXuat_sac_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLXuat_sac.BeforePrint
        ' Same rule over the whole report, since Tong3 is cleared only when each document starts.
        If Tong3 > 0 Then
            T3TLXuat_sac.Text = CStr(Math.Round((Tong3Xuat_sac * 100) / Tong3, 1)) + "%"
        Else
            T3TLXuat_sac.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Same rule as T1TLXuat_sac_BeforePrint, using the Gioi count over the level 1 total.
    ''' </summary>
    Private Sub T1TLGioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLGioi.BeforePrint
        If Tong1 > 0 Then
            T1TLGioi.Text = CStr(Math.Round((Tong1Gioi * 100) / Tong1, 1)) + "%"
        Else
            T1TLGioi.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Gioi rate over the level 2 total, with the same guard that prints 0% when the total is zero.
    ''' </summary>
    Private Sub T2TLGioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLGioi.BeforePrint
        If Tong2 > 0 Then
            T2TLGioi.Text = CStr(Math.Round((Tong2Gioi * 100) / Tong2, 1)) + "%"
        Else
            T2TLGioi.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Gioi rate over the whole report, using totals that only the report-level BeforePrint clears.
    ''' </summary>
    Private Sub T3TLGioi_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T3TLGioi.BeforePrint
        If Tong3 > 0 Then
            T3TLGioi.Text = CStr(Math.Round((Tong3Gioi * 100) / Tong3, 1)) + "%"
        Else
            T3TLGioi.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Kha rate over the level 1 total. For example, 12 of 40 gives 1200 / 40 = 30, which prints as
    ''' 30%.
    ''' </summary>
    Private Sub T1TLKha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T1TLKha.BeforePrint
        If Tong1 > 0 Then
            T1TLKha.Text = CStr(Math.Round((Tong1Kha * 100) / Tong1, 1)) + "%"
        Else
            T1TLKha.Text = CStr(0) + "%"
        End If
    End Sub
    ''' <summary>
    ''' Kha rate over the level 2 total. A group with no numeric So_luong values prints 0%.
    ''' </summary>
    Private Sub T2TLKha_BeforePrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles T2TLKha.BeforePrint
        If Tong2 > 0 Then
            T2TLKha.Text = CStr(Math.Round((Tong2Kha * 100) / Tong2, 1)) + "%"
        Else
            T2TLKha.Text = CStr(0) + "%"
        End If
    End Sub
End Class
End Namespace
