' Builds a graduation-results summary report from a DataTable, grouping rows by Ten_he and showing
' per-row counts and percentages for each grade. Detail labels add their printed counts into
' per-group running totals as they print. Each group header resets those totals and advances a
' group number. The z-prefixed percentage labels then divide the totals by the summed graduate
' count. The results depend on every detail row printing before the group's percentage labels.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_TongHopKetQuaTotNghiep_TinhDenNay
    ''' <summary>
    ''' Running per-group sums of each grade count, built from the detail labels' BeforePrint and
    ''' cleared in GroupHeader1_BeforePrint.
    ''' </summary>
    Dim zXuat_sac As Integer = 0
    Dim zGioi As Integer = 0
    Dim zKha As Integer = 0
    Dim zTrung_binh As Integer = 0
    ''' <summary>
    ''' Denominator for the group percentages, summed from Tong_sv_tn (graduates), not from Tong_sv.
    ''' </summary>
    Dim mTong_sv As Integer = 0
    ''' <summary>
    ''' Group ordinal shown as a Roman numeral, reset to 0 per report run and incremented once per
    ''' group header.
    ''' </summary>
    Dim sttGroup As Integer = 0

    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
        ' The year and month in the title come from the clock when the report object is
        ' constructed, not when it is printed.
        Tieu_de.Text = "BẢNG TỔNG HỢP KẾT QUẢ TỐT NGHIỆP ĐẠI HỌC NĂM " & DateTime.Now.ToString("yyyy") & " (Tính đến tháng  " & DateTime.Now.ToString("MM/yyyy") & ")"
        Binding()
    End Sub

    Private Sub Binding()
        ' Grouping on Ten_he makes each change of value start a new group and fire
        ' GroupHeader1_BeforePrint, which resets the totals.
        GroupHeader1.GroupFields.Add(New GroupField("Ten_he"))
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Nien_khoa")

        Tong_sv.DataBindings.Add("Text", DataSource, "Tong_sv")
        Tong_sv_tn.DataBindings.Add("Text", DataSource, "Tong_sv_tn")
        Tong_sv_tn2.DataBindings.Add("Text", DataSource, "Tong_sv_tn")
        SLXuat_sac.DataBindings.Add("Text", DataSource, "SLXuat_sac")
        PTXuat_sac.DataBindings.Add("Text", DataSource, "PTXuat_sac")
        SLGioi.DataBindings.Add("Text", DataSource, "SLGioi")
        PTGioi.DataBindings.Add("Text", DataSource, "PTGioi")
        SLKha.DataBindings.Add("Text", DataSource, "SLKha")
        PTKha.DataBindings.Add("Text", DataSource, "PTKha")
        SLTrung_binh.DataBindings.Add("Text", DataSource, "SLTrung_binh")
        PTTrung_binh.DataBindings.Add("Text", DataSource, "PTTrung_binh")

        zTong_sv.DataBindings.Add("Text", DataSource, "Tong_sv")
        zTong_sv_tn.DataBindings.Add("Text", DataSource, "Tong_sv_tn")
        zTong_sv_tn2.DataBindings.Add("Text", DataSource, "Tong_sv_tn")
        zSLXuat_sac.DataBindings.Add("Text", DataSource, "SLXuat_sac")
        zSLGioi.DataBindings.Add("Text", DataSource, "SLGioi")
        zSLKha.DataBindings.Add("Text", DataSource, "SLKha")
        zSLTrung_binh.DataBindings.Add("Text", DataSource, "SLTrung_binh")

    End Sub

    Private Sub zPTXuat_sac_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles zPTXuat_sac.BeforePrint
        ' VB's / operator gives a floating result, so a total of 5 over 25 graduates gives 500/25
        ' = 20, and 1 over 3 gives 33.333, rounded to 33.3. A group with no graduates shows 0
        ' instead of dividing by zero.
        zPTXuat_sac.Text = If(mTong_sv = 0, 0, Math.Round(((zXuat_sac * 100) / mTong_sv), 1))
    End Sub

    Private Sub SLXuat_sac_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SLXuat_sac.BeforePrint
        ' Adds the value as it is printed on each detail row, so the bound field must hold text
        ' that CInt can convert.
        zXuat_sac = zXuat_sac + CInt(SLXuat_sac.Text)
    End Sub

    Private Sub zPTGioi_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles zPTGioi.BeforePrint
        zPTGioi.Text = If(mTong_sv = 0, 0, Math.Round(((zGioi * 100) / mTong_sv), 1))

    End Sub
    Private Sub SLGioi_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SLGioi.BeforePrint
        zGioi = zGioi + CInt(SLGioi.Text)
    End Sub

    Private Sub zPTKha_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles zPTKha.BeforePrint
        zPTKha.Text = If(mTong_sv = 0, 0, Math.Round(((zKha * 100) / mTong_sv), 1))

    End Sub
    Private Sub SLKha_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SLKha.BeforePrint
        zKha = zKha + CInt(SLKha.Text)
    End Sub


    Private Sub zPTTrung_binh_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles zPTTrung_binh.BeforePrint
        zPTTrung_binh.Text = If(mTong_sv = 0, 0, Math.Round(((zTrung_binh * 100) / mTong_sv), 1))
    End Sub
    Private Sub SLTrung_binh_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles SLTrung_binh.BeforePrint
        zTrung_binh = zTrung_binh + CInt(SLTrung_binh.Text)
    End Sub

    Private Sub Tong_sv_tn_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Tong_sv_tn.BeforePrint
        ' Accumulates the graduate count that all four group percentage handlers divide by.
        mTong_sv = mTong_sv + CInt(Tong_sv_tn.Text)
    End Sub

    Private Sub Ten_he_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Ten_he.BeforePrint
        ' sttGroup has already been advanced by the header handler, so the first group reads "I. "
        ' followed by the upper-cased name.
        Ten_he.Text = ReportModel.ToRoman(sttGroup) & ". " & Ten_he.Text.ToUpper
    End Sub
    Private Sub rptIXLAVIO_TongHopKetQuaTotNghiep_TinhDenNay_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        sttGroup = 0
    End Sub

    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' Incrementing before the totals reset gives the first group number 1, because sttGroup
        ' starts this run at 0.
        sttGroup = sttGroup + 1
        zXuat_sac = 0
        zGioi = 0
        zKha = 0
        zTrung_binh = 0
        mTong_sv = 0
    End Sub

    Private Sub lblTong_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblTong.BeforePrint
        ' Uses the same sttGroup value as the header above it, because only the group header
        ' advances it.
        lblTong.Text = "Tổng (" & ReportModel.ToRoman(sttGroup) & ")"
    End Sub
End Class
End Namespace
