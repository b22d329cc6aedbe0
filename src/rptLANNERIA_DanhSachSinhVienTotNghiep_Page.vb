' Builds a printed list of students eligible for graduation from a DataTable, binding each detail
' row's labels to its columns and tallying classification counts as rows print. The report's own
' BeforePrint resets the counters. Each Detail BeforePrint adds one to the total and to the
' counter chosen by ID_xep_loai. The summary labels read those counters to show counts and
' percentages, so they reflect only rows printed before them. Header texts come from shared
' ReportModel values and the current row.
Namespace TorvoLor
Public Class rptLANNERIA_DanhSachSinhVienTotNghiep_Page
    ''' <summary>
    ''' Running tallies per classification and in total, set to zero when the report starts printing
    ''' and raised once per printed detail row.
    ''' </summary>
    Dim mXuat_sac As Integer
    Dim mGioi As Integer
    Dim mKha As Integer
    Dim mTrung_binh As Integer
    Dim mTong_sv As Integer
    Sub New(dt As DataTable)
        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_bo.Text = TorvoLor.ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = TorvoLor.ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ki.Text = TorvoLor.ReportModel.Tieu_de_ngay_ki()
        ' DataSource must be set before Bindings, because each binding there is created against
        ' it.
        Me.DataSource = dt
        Bindings()
    End Sub
    Private Sub Bindings()


        Chuyen_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print as day/month/year, and the two averages print with two decimals.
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
        Xep_hang.DataBindings.Add("Text", DataSource, "Xep_hang")
        Ly_do.DataBindings.Add("Text", DataSource, "Ly_do")


    End Sub

    Private Sub Chuyen_nganh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Chuyen_nganh.BeforePrint
        ' Overwrites the text bound to Ten_nganh at print time with training type, major and
        ' specialization; a DBNull column contributes an empty string.
        Chuyen_nganh.Text = "Hình thức đào tạo: " + Report.GetCurrentColumnValue("Loai_dao_tao").ToString + " " + "Ngành: " + Report.GetCurrentColumnValue("Ten_nganh").ToString + " " + "Chuyên ngành: " + Report.GetCurrentColumnValue("Chuyen_nganh").ToString
    End Sub

    Private Sub XrLabel5_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles lblTong_sv.BeforePrint
        lblTong_sv.Text = "Danh sách này có " & mTong_sv & " sinh viên, trong đó:"
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' A null classification becomes 0, which matches no case, so the row counts only toward
        ' the total; IDs 1, 2 and NULL give Xuat_sac 1, Gioi 1 and total 3.
        Select Case CInt(If(IsDBNull(Report.GetCurrentColumnValue("ID_xep_loai")), 0, Report.GetCurrentColumnValue("ID_xep_loai")))
            Case 1
                mXuat_sac += 1
            Case 2
                mGioi += 1
            Case 3
                mKha += 1
            Case 4
                mTrung_binh += 1
        End Select
        mTong_sv += 1
    End Sub

    ''' <summary>
    ''' Resetting here keeps a regenerated document from adding to tallies left over from an earlier
    ''' run.
    ''' </summary>
    Private Sub rptLANNERIA_DanhSachSinhVienTotNghiep_Page_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        mXuat_sac = 0
        mGioi = 0
        mKha = 0
        mTrung_binh = 0
        mTong_sv = 0
    End Sub

    Private Sub TLXuat_sac_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TLXuat_sac.BeforePrint
        ' VB's / is floating division, so 3 excellent out of 7 gives 300/7 = 42.857…, rounded to
        ' 42.86 and shown as "42.86%"; a zero total shows "0%" instead of dividing by zero.
        TLXuat_sac.Text = If(mTong_sv = 0, 0, Math.Round(mXuat_sac * 100 / mTong_sv, 2, MidpointRounding.AwayFromZero)).ToString() & "%"
    End Sub

    Private Sub TLGioi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TLGioi.BeforePrint
        TLGioi.Text = If(mTong_sv = 0, 0, Math.Round(mGioi * 100 / mTong_sv, 2, MidpointRounding.AwayFromZero)).ToString() & "%"
    End Sub

    Private Sub TLKha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TLKha.BeforePrint
        TLKha.Text = If(mTong_sv = 0, 0, Math.Round(mKha * 100 / mTong_sv, 2, MidpointRounding.AwayFromZero)).ToString() & "%"
    End Sub

    Private Sub TLTrung_binh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TLTrung_binh.BeforePrint
        TLTrung_binh.Text = If(mTong_sv = 0, 0, Math.Round(mTrung_binh * 100 / mTong_sv, 2, MidpointRounding.AwayFromZero)).ToString() & "%"
    End Sub

    Private Sub Tieu_de_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Tieu_de.BeforePrint
        ' Convert.ToString turns a DBNull date into an empty string, so a row without Ngay_xet
        ' leaves the title as designed; only the year of that date is shown.
        Dim mNgay_xet As String = Convert.ToString(Report.GetCurrentColumnValue("Ngay_xet"))
        Dim mLan_xet As String = Convert.ToString(Report.GetCurrentColumnValue("Lan_xet"))
        Dim mNam_nhap_hoc As String = Report.GetCurrentColumnValue("Nam_nhap_hoc").ToString()
        If mNgay_xet <> "" Then
            Tieu_de.Text = "DANH SÁCH SINH VIÊN KHÓA " + mNam_nhap_hoc + " ĐỦ ĐIỀU KIỆN TỐT NGHIỆP ĐỢT " + mLan_xet + " NĂM " + CDate(mNgay_xet).ToString("yyyy")
        End If

    End Sub

    Private Sub Xuat_sac_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Xuat_sac.BeforePrint
        ' The Integer counter is converted implicitly to text, and these labels likewise show only
        ' rows already printed.
        Xuat_sac.Text = mXuat_sac
    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        Kha.Text = mKha
    End Sub

    Private Sub Gioi_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        Gioi.Text = mGioi
    End Sub

    Private Sub Trung_binh_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Trung_binh.BeforePrint
        Trung_binh.Text = mTrung_binh
    End Sub

End Class
End Namespace
