' Prints a student's grade transcript, grouped by academic year and term, with credit-weighted
' averages per term and running ones across terms. The constructor fills the header and signature
' texts from ReportModel, uses the DataTable as the data source, binds cells to its columns and
' adds the Nam_hoc and Hoc_ky grouping. Each time a Diem_so cell prints, its row adds to the
' running sums. The term footer turns those sums into averages and clears the per-term ones. The
' _tl sums are cleared only when the whole report starts printing.
Namespace TorvoLor
Public Class rptKetQuaHocTap
    ''' <summary>
    ''' Running credit-weighted sums on the 10-point and 4-point scales, with their credit totals;
    ''' they live across print events, so reset order matters.
    ''' </summary>
    Dim Tong_diem10 As Double = 0
    Dim Tong_diem_tl4 As Double = 0
    Dim Tong_diem_tl10 As Double = 0
    Dim Tong_so_hoc_trinh As Double = 0
    Dim Tong_so_hoc_trinh_tl As Double = 0
    Dim Tong_diem4 As Double = 0
    Sub New(ByVal dt As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3

        Tieu_de_nguoi_ky1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ky2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki
        Tieu_de_ngay_ky.Text = GetReportDate()

        DataSource = dt
        binding()

        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Nam_hoc"))
        GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Hoc_ky"))


    End Sub
    Sub binding()
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        Ten_tinh.DataBindings.Add("Text", DataSource, "Ten_tinh")

        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Khoa_hoc.DataBindings.Add("Text", DataSource, "Nien_khoa")
        Ten_he.DataBindings.Add("Text", DataSource, "Ten_he")

        Nhom.DataBindings.Add("Text", DataSource, "Nhom_tu_chon")
        TC.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        KT.DataBindings.Add("Text", DataSource, "Diem_KT")
        Thi.DataBindings.Add("Text", DataSource, "Diem_thi")
        TK1.DataBindings.Add("Text", DataSource, "TBCMH_L1")

        DTK.DataBindings.Add("Text", DataSource, "TBCMH")
        Diem_so.DataBindings.Add("Text", DataSource, "Diem_so")
        Diem_chu.DataBindings.Add("Text", DataSource, "Diem_chu")
        ' Bracketed names are expanded from the current row's fields, giving one heading per term
        ' group.
        Hoc_ky.Text = "Học kỳ [Hoc_ky] - Năm học [Nam_hoc] - Lớp [Ten_lop]"
        Nhom.DataBindings.Add("Text", DataSource, "Nhom")
        Ma_MH.DataBindings.Add("Text", DataSource, "Ky_hieu")
        Ten_mon_hoc.DataBindings.Add("Text", DataSource, "Ten_mon")

    End Sub
    Private Sub Diem_so_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Diem_so.BeforePrint
        ' Values come from the row being printed, while the sums below convert the cells' Text
        ' implicitly to numbers.
        Dim tinh As Boolean = Me.Report.GetCurrentColumnValue("Tinh_TBCHT")
        Dim tbcmh As Double = Me.Report.GetCurrentColumnValue("TBCMH")
        Dim diemhe4 As Double = Me.Report.GetCurrentColumnValue("Diem_so")

        ' Rows with Tinh_TBCHT set add to no average at all.
        If tinh = False Then
            ' Each score is weighted by its credits, e.g. DTK 7.5 with TC 3 adds 22.5 here and 3
            ' to the credit total.
            Tong_diem10 += Me.DTK.Text * Me.TC.Text
            Tong_so_hoc_trinh += Me.TC.Text
            Tong_diem4 += Me.Diem_so.Text * Me.TC.Text
            ' Only rows with Diem_so of at least 1.0 and a non-negative TBCMH count toward the _tl
            ' averages.
            If tbcmh >= 0 And diemhe4 >= 1.0 Then
                Tong_diem_tl4 = Tong_diem_tl4 + Me.Diem_so.Text * Me.TC.Text
                Tong_diem_tl10 = Tong_diem_tl10 + Me.DTK.Text * Me.TC.Text
                Tong_so_hoc_trinh_tl += Me.TC.Text
            End If

        End If
    End Sub

    Private Sub GroupFooter2_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter2.BeforePrint
        ' Adding 0.00001 pushes an exact midpoint such as 6.125 up to 6.13, where Math.Round alone
        ' would give 6.12. A term with no counted credits yields NaN, since Double division does
        ' not throw.
        TBCHK10.Text = (Math.Round((Tong_diem10 / Tong_so_hoc_trinh) + 0.00001, 2))
        TBCHK4.Text = (Math.Round((Tong_diem4 / Tong_so_hoc_trinh) + 0.00001, 2))
        TBCTL10.Text = (Math.Round((Tong_diem_tl10 / Tong_so_hoc_trinh_tl), 2))
        TBCTL4.Text = (Math.Round((Tong_diem_tl4 / Tong_so_hoc_trinh_tl), 2))
        ' The term totals are cleared here; the _tl ones run on and are cleared before each document.
        Tong_diem10 = 0
        Tong_so_hoc_trinh = 0
        Tong_diem4 = 0

    End Sub

    Private Sub rptKetQuaHocTap_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Tong_diem_tl10 = 0
        Tong_diem_tl4 = 0
        Tong_so_hoc_trinh_tl = 0
    End Sub
End Class
End Namespace
