' Builds a printed graduation-results summary for one year from a DataTable, with one detail row
' per class grouped by the "Ten_he" column. The constructor fills the header texts and attaches
' the table, then binds cells to its columns, so the table must be the DataSource before binding
' runs. While the report renders, the group header zeroes the running sums and numbers the group.
' Each bound count cell then adds its value to a sum as it prints, and the group footer turns
' those sums into totals and percentages. The footer figures are only correct if every detail row
' of the group has printed before the footer.
Namespace TorvoLor
Public Class rptIXLAVIO_ThongKeKetQuaTN
    ''' <summary>
    ''' Group counter shown as a Roman numeral; it is reset only when the whole report starts
    ''' printing.
    ''' </summary>
    Dim xcount As Integer = 0
    ''' <summary>
    ''' Running per-group sums are filled by the cell handlers below and read by the group footer.
    ''' </summary>
    Private sum_so_sv_cuoi_khoa As Integer
    Private sum_so_sv_TN As Integer
    Private sum_gioi As Integer
    Private sum_kha As Integer
    Private sum_xs As Integer
    Private sum_tb As Integer
    Sub New(dt As DataTable, Nam As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        Me.DataSource = dt
        Tieu_de1.Text = "BẢNG TỔNG HỢP KẾT QUẢ TỐT NGHIỆP ĐẠI HỌC NĂM " & Nam
        If dt.Rows.Count > 0 Then
        End If
        ' The signing line uses the date at construction time, with day and month unpadded, e.g.
        ' "ngày 5 tháng 3".
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki & ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year.ToString
        Binding()

    End Sub
    Private Sub Binding()
        ' Grouping on "Ten_he" makes GroupHeader1 and GroupFooter1 fire once per distinct Ten_he
        ' value, which drives the resets and totals below.
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_he"))
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")
        Lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Nien_khoa.DataBindings.Add("Text", DataSource, "Nien_khoa")
        SoSVCuoiKhoa.DataBindings.Add("Text", DataSource, "SoSVCuoiKhoa")
        SoSVTN.DataBindings.Add("Text", DataSource, "SoSVCongNhanTN")
        xs.DataBindings.Add("Text", DataSource, "SLXS")
        TyleXS.DataBindings.Add("Text", DataSource, "PhanTramXS")
        Gioi.DataBindings.Add("Text", DataSource, "SLGioi")
        TyLeGioi.DataBindings.Add("Text", DataSource, "PhanTramGioi")
        Kha.DataBindings.Add("Text", DataSource, "SLKha")
        TyleKha.DataBindings.Add("Text", DataSource, "PhanTramKha")
        TB.DataBindings.Add("Text", DataSource, "SLTB")
        TyLeTB.DataBindings.Add("Text", DataSource, "PhanTramTB")
        ' Tong shows the same column as SoSVTN, the recognised-graduate count.
        Tong.DataBindings.Add("Text", DataSource, "SoSVCongNhanTN")
        Ghi_chu.DataBindings.Add("Text", DataSource, "LyDo")
        TiLe.DataBindings.Add("Text", DataSource, "TiLe")
    End Sub

    Private Sub count_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles count.BeforePrint

    End Sub

    Private Sub rptIXLAVIO_ThongKeKetQuaTN_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Resetting here lets a re-rendered report start numbering again at I.
        xcount = 0
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        'reset for group
        sum_gioi = 0
        sum_xs = 0
        sum_tb = 0
        sum_kha = 0
        sum_so_sv_cuoi_khoa = 0
        sum_so_sv_TN = 0
        ' xcount is not reset per group, so groups are numbered I., II., III. across the whole report.
        xcount += 1
        count.Text = ReportModel.ToRoman(xcount) & "."

    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub

    Private Sub SoSVCuoiKhoa_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles SoSVCuoiKhoa.BeforePrint
        ' Blank or non-numeric cells are skipped so they add nothing; each count handler below
        ' uses the same guard.
        If (IsNumeric(SoSVCuoiKhoa.Text)) Then
            'cong so sv cuoi khoa
            sum_so_sv_cuoi_khoa += CInt(SoSVCuoiKhoa.Text)
        End If
    End Sub

    Private Sub SoSVTN_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles SoSVTN.BeforePrint
        If (IsNumeric(SoSVTN.Text)) Then
            'cong so sv tot nghiep
            sum_so_sv_TN += CInt(SoSVTN.Text)
        End If
    End Sub

    Private Sub xs_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles xs.BeforePrint
        If (IsNumeric(xs.Text)) Then
            'cong so sv xuat sac
            sum_xs += CInt(xs.Text)
        End If
    End Sub

    Private Sub Gioi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        If (IsNumeric(Gioi.Text)) Then
            'cong so sv gioi
            sum_gioi += CInt(Gioi.Text)
        End If
    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        If (IsNumeric(Kha.Text)) Then
            'cong so sv kha
            sum_kha += CInt(Kha.Text)
        End If
    End Sub

    Private Sub TB_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TB.BeforePrint
        If (IsNumeric(TB.Text)) Then
            'cong so sv tb
            sum_tb += CInt(TB.Text)
        End If
    End Sub


    Private Sub GroupFooter1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        SoSVCuoiKhoa_gr.Text = sum_so_sv_cuoi_khoa.ToString()
        SoSVTN_gr.Text = sum_so_sv_TN.ToString
        Gioi_gr.Text = sum_gioi.ToString
        Kha_gr.Text = sum_kha.ToString
        xs_gr.Text = sum_xs.ToString
        TB_gr.Text = sum_tb.ToString
        Tong_group.Text = sum_so_sv_TN.ToString
        ' Integer "/" yields a Double, so the share keeps its fraction before rounding: 1
        ' excellent student out of 3 graduates gives 100/3 = 33.333…, shown as 33.33. With no
        ' graduates the share is 0 and no division happens.
        TyleXS_gr.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_xs * 100) / sum_so_sv_TN, 2)).ToString
        TyLeGioi_gr.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_gioi * 100) / sum_so_sv_TN, 2)).ToString
        TyLeTB_gr.Text = If(sum_so_sv_TN = 0, 0, Math.Round((sum_tb * 100) / sum_so_sv_TN, 2)).ToString
        ' The "Khá" share is 100 minus the other three rounded shares, so with graduates the four add
        ' to exactly 100; with none, all four show 0. Example: 1 excellent, 1 very good and 0 average
        ' out of 3 graduates give 33.33, 33.33 and 0, so Khá shows 33.34.
        TyLeKha_gr.Text = If(sum_so_sv_TN = 0, 0, 100 - Math.Round((sum_xs * 100) / sum_so_sv_TN, 2) - Math.Round((sum_gioi * 100) / sum_so_sv_TN, 2) - Math.Round((sum_tb * 100) / sum_so_sv_TN, 2)).ToString
    End Sub

    Private Sub TiLe_gr_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TiLe_gr.BeforePrint
        ' Graduates as a percentage of final-year students for the group, e.g. 45 of 50 gives 90.
        ' It reads whatever the sums hold at the moment this cell prints.
        TiLe_gr.Text = Math.Round((sum_so_sv_TN * 100) / sum_so_sv_cuoi_khoa, 2).ToString
    End Sub
End Class
End Namespace
