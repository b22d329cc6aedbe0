' A DevExpress report that lists each class's Xuat_sac, Gioi, Kha, Trung_binh, Yeu and Kem counts
' and rates, grouped three levels deep. The constructor fills header captions from ReportModel,
' stores the year, sets the DataTable as data source and then calls Binding. Binding adds the
' grouping and binds each cell to a column. BeforePrint handlers then rewrite cell text row by
' row: they label the cohort, add percent signs and build a numbered group title. Other handlers
' add the printed counts into running totals.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Resources
Imports DevExpress.Utils
Namespace TorvoLor
Partial Public Class rptIXLAVIO_BangTongHopKQHTLopHe
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents T2Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T2TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Chuyen_nganh_khoa_hoc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3So_luong As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Xuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLXuat_sac As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLGioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLKha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Trung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLTrung_binh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLYeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3Kem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents T3TLKem As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell66 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand

    ''' <summary>
    ''' Group number that ReportModel.ToRoman turns into the prefix of the Ten_he title.
    ''' </summary>
    Private sttGroup3 As Integer = 0
    ''' <summary>
    ''' Report year from the constructor, used with the entry year taken from Nien_khoa to get the
    ''' year of study.
    ''' </summary>
    Private Nam As Integer = 0
    Private STTLop As Integer = 0
    Private STT_Detail As Integer = 0

    ''' <summary>
    ''' Nam arrives as a string and is parsed with CInt, so a non-numeric value throws before any
    ''' binding is done.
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
        ' Me is needed because the parameter Nam hides the field of the same name.
        Me.Nam = CInt(Nam)
        Me.DataSource = dt
        ' Binding passes DataSource to every binding, so it has to run after the data source is
        ' set.
        Call Binding()
    End Sub
    Private Sub Binding()
        ' The outer group sorts by ID_he ascending, then by Ten_he_va_nam descending. GroupHeader2
        ' nests Nien_khoa inside it and GroupHeader1 nests Chuyen_nganh_khoa_hoc inside that.
        GroupHeader3.GroupFields.Add(New GroupField("ID_he", XRColumnSortOrder.Ascending))
        GroupHeader3.GroupFields.Add(New GroupField("Ten_he_va_nam", XRColumnSortOrder.Descending))
        GroupHeader2.GroupFields.Add(New GroupField("Nien_khoa"))
        GroupHeader1.GroupFields.Add(New GroupField("Chuyen_nganh_khoa_hoc"))
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        ' The cell named Chuyen_nganh_khoa_hoc shows the Bac_hoc_nganh column, while grouping uses
        ' the Chuyen_nganh_khoa_hoc column.
        Chuyen_nganh_khoa_hoc.DataBindings.Add("Text", DataSource, "Bac_hoc_nganh")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_luong.DataBindings.Add("Text", DataSource, "So_luong")
        Xuat_sac.DataBindings.Add("Text", DataSource, "Xuat_sac")
        TLXuat_sac.DataBindings.Add("Text", DataSource, "TLXuat_sac")
        Gioi.DataBindings.Add("Text", DataSource, "Gioi")
        TLGioi.DataBindings.Add("Text", DataSource, "TLGioi")
        Kha.DataBindings.Add("Text", DataSource, "Kha")
        TLKha.DataBindings.Add("Text", DataSource, "TLKha")
        Trung_binh.DataBindings.Add("Text", DataSource, "Trung_binh")
        TLTrung_binh.DataBindings.Add("Text", DataSource, "TLTrung_binh")
        Yeu.DataBindings.Add("Text", DataSource, "Yeu")
        TLYeu.DataBindings.Add("Text", DataSource, "TLYeu")
        Kem.DataBindings.Add("Text", DataSource, "Kem")
        TLKem.DataBindings.Add("Text", DataSource, "TLKem")
    End Sub


    Private Sub Nien_khoa_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Nien_khoa.BeforePrint
        ' Runs each time the cell prints and prefixes the bound value, so "2019-2023" is shown as
        ' "Khóa học 2019-2023".
        Nien_khoa.Text = "Khóa học " & Nien_khoa.Text
    End Sub

    Private Sub TLXuat_sac_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLXuat_sac.BeforePrint
        ' The rate is appended unformatted, so a stored 12.5 prints as "12.5 %". The other rate
        ' cells below follow the same pattern.
        TLXuat_sac.Text = TLXuat_sac.Text & " %"
    End Sub

    Private Sub TLGioi_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLGioi.BeforePrint
        TLGioi.Text = TLGioi.Text & " %"
    End Sub

    Private Sub TLKha_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLKha.BeforePrint
        TLKha.Text = TLKha.Text & " %"
    End Sub


    Private Sub TLTrung_binh_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLTrung_binh.BeforePrint
        TLTrung_binh.Text = TLTrung_binh.Text & " %"
    End Sub

    Private Sub TLYeu_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLYeu.BeforePrint
        TLYeu.Text = TLYeu.Text & " %"
    End Sub

    Private Sub TLKem_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles TLKem.BeforePrint
        TLKem.Text = TLKem.Text & " %"
    End Sub

    Private Sub Ten_he_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Ten_he.BeforePrint

        ' Skips the title when the table has no rows. The cast assumes DataSource is still the
        ' DataTable set in the constructor.
        If CType(Me.DataSource, DataTable).Rows.Count > 0 Then
            Dim Nam_nhap_hoc As Integer

            ' The first four characters of Nien_khoa are read as the entry year. Text shorter than
            ' four characters makes Substring throw, and non-digit text makes CInt throw.
            Nam_nhap_hoc = CInt(Me.Report.GetCurrentColumnValue("Nien_khoa").ToString.Substring(0, 4))


            ' Subtraction binds tighter than &, so the year of study is computed before joining.
            ' With Nam 2021 and entry year 2019 the title ends "NĂM 3", since 2021 − 2019 + 1 = 3.
            Ten_he.Text = ReportModel.ToRoman(sttGroup3) & ". " & Ten_he.Text.ToUpper & " NĂM " & Nam - Nam_nhap_hoc + 1

        End If
    End Sub


    Private Sub So_luong_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles So_luong.BeforePrint
        ' Empty or non-numeric text adds nothing. CInt rounds decimal text, and the same row value
        ' goes into each of Tong1, Tong2 and Tong3.
        If IsNumeric(So_luong.Text) Then
            Tong1 += CInt(So_luong.Text)
            Tong2 += CInt(So_luong.Text)
            Tong3 += CInt(So_luong.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for Xuat_sac: a numeric value is added to its three totals, and anything else
    ''' is skipped.
    ''' </summary>
    Private Sub Xuat_sac_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Xuat_sac.BeforePrint
        If IsNumeric(Xuat_sac.Text) Then
            Tong1Xuat_sac += CInt(Xuat_sac.Text)
            Tong2Xuat_sac += CInt(Xuat_sac.Text)
            Tong3Xuat_sac += CInt(Xuat_sac.Text)
        End If
    End Sub

    ''' <summary>
    ''' Gioi counts feed their own three totals in the same way.
    ''' </summary>
    Private Sub Gioi_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        If IsNumeric(Gioi.Text) Then
            Tong1Gioi += CInt(Gioi.Text)
            Tong2Gioi += CInt(Gioi.Text)
            Tong3Gioi += CInt(Gioi.Text)
        End If
    End Sub

    ''' <summary>
    ''' Kha counts feed their own three totals in the same way.
    ''' </summary>
    Private Sub Kha_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        If IsNumeric(Kha.Text) Then
            Tong1Kha += CInt(Kha.Text)
            Tong2Kha += CInt(Kha.Text)
            Tong3Kha += CInt(Kha.Text)
        End If
    End Sub


End Class
End Namespace
