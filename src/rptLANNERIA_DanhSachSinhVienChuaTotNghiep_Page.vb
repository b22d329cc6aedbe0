' Prints a DevExpress list of students who do not meet graduation conditions, with one detail row
' per row of the supplied DataTable and a summary of counts. The constructor fills the header
' labels, sets the table as the data source and binds row fields to labels. As each detail row
' prints, its handler counts which requirements that student lacks. The report-level BeforePrint
' handler resets those counts, and the summary labels turn them into text when they print. The
' summary labels only reflect the rows printed before them, so they belong in a band that prints
' after the detail band.
Imports TorvoLor
Imports ESS.Data.Objects
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptLANNERIA_DanhSachSinhVienChuaTotNghiep_Page
    ''' <summary>
    ''' Per-requirement counts of students lacking that item, increased in Detail_BeforePrint and
    ''' reset to zero when the report begins printing.
    ''' </summary>
    Dim mThieu_tin_chi As Integer
    Dim mThieu_chung_chi_quoc_phong As Integer
    Dim mThieu_chung_chi_the_chat As Integer
    Dim mThieu_chung_chi_tin_hoc As Integer
    Dim mThieu_chung_chi_ngoai_ngu1 As Integer
    Dim mThieu_chung_chi_ngoai_ngu2 As Integer
    ''' <summary>
    ''' Number of detail rows printed so far, used as the denominator in every summary line.
    ''' </summary>
    Dim mTong_sv As Integer
    Public Sub New(dt As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()

        Me.DataSource = dt
        ' Bindings reads DataSource, so it must run after the data source is assigned above.
        Bindings()
    End Sub
    Private Sub Bindings()
        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' The date is formatted as day/month/year, and the two averages below are shown with two
        ' decimals.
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
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ly_do")

    End Sub
    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Chuyen_nganh.BeforePrint
        ' The bound Ten_nganh text is replaced at print time by a line joining training type,
        ' major and specialisation from the current row. A DBNull column converts to an empty
        ' string here.
        Chuyen_nganh.Text = "Hình thức đào tạo: " + Report.GetCurrentColumnValue("Loai_dao_tao").ToString + " Ngành: " + Report.GetCurrentColumnValue("Ten_nganh").ToString + " Chuyên ngành: " + Report.GetCurrentColumnValue("Chuyen_nganh").ToString
    End Sub

    Private Sub XrLabel5_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblTong_sv.BeforePrint
        lblTong_sv.Text = "Danh sách này có " & mTong_sv & " sinh viên, trong đó:"
    End Sub

    ''' <summary>
    ''' Each printed row increases the counter for every requirement the student lacks, so one
    ''' student can appear in several counts. The total is increased once per row.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim ly_do As String = ""

        ' A null accumulated or required credit count is not counted as missing credits.
        If Not IsDBNull(Report.GetCurrentColumnValue("So_tin_chi_tl")) AndAlso Not IsDBNull(Report.GetCurrentColumnValue("So_tin_chi_yeu_cau_CTrDT")) AndAlso CInt(Report.GetCurrentColumnValue("So_tin_chi_tl")) < CInt(Report.GetCurrentColumnValue("So_tin_chi_yeu_cau_CTrDT")) Then
            mThieu_tin_chi += 1
            ly_do = "Tín chỉ tl"
        End If

        ' Both an empty string and DBNull give "", so either marks the certificate as missing.
        If Report.GetCurrentColumnValue("Chung_chi_the_chat").ToString = "" Then
            mThieu_chung_chi_the_chat += 1
            ' Each reason after the first is preceded by "; ", giving for example "Tín chỉ tl;
            ' GDTC; NN2".
            ly_do = IIf(ly_do <> "", ly_do + "; ", "") & "GDTC"
        End If

        If Report.GetCurrentColumnValue("Chung_chi_quoc_phong").ToString = "" Then
            mThieu_chung_chi_quoc_phong += 1
            ly_do = IIf(ly_do <> "", ly_do + "; ", "") & "GDQP"
        End If

        If Report.GetCurrentColumnValue("Chung_chi_tin_hoc").ToString = "" Then
            mThieu_chung_chi_tin_hoc += 1
            ly_do = IIf(ly_do <> "", ly_do + "; ", "") & "Tin học"
        End If

        If Report.GetCurrentColumnValue("Chung_chi_ngoai_ngu1").ToString = "" Then
            mThieu_chung_chi_ngoai_ngu1 += 1
            ly_do = IIf(ly_do <> "", ly_do + "; ", "") & "NN1"
        End If

        If Report.GetCurrentColumnValue("Chung_chi_ngoai_ngu2").ToString = "" Then
            mThieu_chung_chi_ngoai_ngu2 += 1
            ly_do = IIf(ly_do <> "", ly_do + "; ", "") & "NN2"
        End If


        mTong_sv += 1
    End Sub

    ''' <summary>
    ''' Clearing the counters here keeps a second print or export of the same report from adding to
    ''' the first run's totals.
    ''' </summary>
    Private Sub rptLANNERIA_DanhSachSinhVienChuaTotNghiep_Page_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        mThieu_tin_chi = 0
        mThieu_chung_chi_quoc_phong = 0
        mThieu_chung_chi_the_chat = 0
        mThieu_chung_chi_tin_hoc = 0
        mThieu_chung_chi_ngoai_ngu1 = 0
        mThieu_chung_chi_ngoai_ngu2 = 0
        mTong_sv = 0
    End Sub

    Private Sub Tieu_de_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de.BeforePrint
        Dim ngay_xet As String = Report.GetCurrentColumnValue("Ngay_xet").ToString
        Dim dot_xet As String = Report.GetCurrentColumnValue("Lan_xet").ToString
        Dim khoa As String = Report.GetCurrentColumnValue("Nam_nhap_hoc").ToString
        ' If the review date is empty, the title keeps its designed text. Otherwise CDate parses
        ' the date and only its year is shown.
        If ngay_xet <> "" Then
            Tieu_de.Text = "DANH SÁCH SINH VIÊN KHÓA " + khoa + " KHÔNG ĐỦ ĐIỀU KIỆN XÉT TỐT NGHIỆP ĐỢT " + dot_xet + " NĂM " + CDate(ngay_xet).ToString("yyyy")
        End If
    End Sub

    Private Sub XrLabel1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel1.BeforePrint
        ' The graduating count is fixed at zero and the rate at 0%, since every listed student is
        ' counted as not graduating.
        XrLabel1.Text = "- 0/" & mTong_sv & " sinh viên được tốt nghiệp, tỉ lệ 0%"
    End Sub

    Private Sub XrLabel4_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel4.BeforePrint
        ' The same total is used on both sides, so 12 rows give "- 12/12".
        XrLabel4.Text = "- " & mTong_sv & "/" & mTong_sv & " sinh viên không được tốt nghiệp"
    End Sub

    Private Sub XrLabel5_BeforePrint_1(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel5.BeforePrint
        ' For example, 3 rows lacking the GDTC certificate out of 12 printed rows give "+ 3/12
        ' thiếu CC GDTC". The labels below use the same pattern with their own counters.
        XrLabel5.Text = "+ " & mThieu_chung_chi_the_chat & "/" & mTong_sv & " thiếu CC GDTC"
    End Sub

    Private Sub XrLabel6_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel6.BeforePrint
        XrLabel6.Text = "+ " & mThieu_chung_chi_quoc_phong & "/" & mTong_sv & " thiếu CC GDQP"
    End Sub

    Private Sub XrLabel11_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel11.BeforePrint
        XrLabel11.Text = "+ " & mThieu_chung_chi_tin_hoc & "/" & mTong_sv & " thiếu Tin học"
    End Sub

    Private Sub XrLabel12_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel12.BeforePrint
        XrLabel12.Text = "+ " & mThieu_chung_chi_ngoai_ngu1 & "/" & mTong_sv & " thiếu CĐR Ngoại ngữ 1"
    End Sub

    Private Sub XrLabel13_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel13.BeforePrint
        XrLabel13.Text = "+ " & mThieu_chung_chi_ngoai_ngu2 & "/" & mTong_sv & " thiếu CĐR Ngoại ngữ 2"
    End Sub

    Private Sub XrLabel14_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles XrLabel14.BeforePrint
        ' This count comes from the credit comparison in Detail_BeforePrint, so rows with a null
        ' credit value are never included.
        XrLabel14.Text = "+ " & mThieu_tin_chi & "/" & mTong_sv & " thiếu TC tích lũy tối thiểu"
    End Sub
End Class
End Namespace
