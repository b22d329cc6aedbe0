' A DevExpress report that fills header labels from ReportModel, uses the passed table as its row
' source, and loads one student's details by ID for the header. The caller must call Binding after
' construction to set the summary labels and bind the row cells to the table's columns. A counter
' shared by two BeforePrint handlers numbers the printed rows.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptPELRINO_BangDiemHocKy_NEW
    Public Sub New(ByVal dt As DataTable, ByVal ID_sv As String, ByVal tieude1 As String)

        ' This call is required by the Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo()
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong()
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1()
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3()
        Tieu_de1.Text = tieude1
        DataSource = dt
        ' The LEFT JOINs keep the student row even when the class, specialization or field link is
        ' missing; those columns then come back null. The ID is trimmed and its single quotes
        ' doubled before it is concatenated in. Style 103 formats the birth date as dd/mm/yyyy.
        Dim dtSV = TELVILIOConnect.Connect.SelectTable("SELECT a.Ho_ten, a.Ma_sv, CONVERT(VARCHAR(10),a.Ngay_sinh, 103) AS Ngay_sinh, c.Nien_khoa, d1.Ten_nganh  FROM dbo.GALRARO_HoSoSinhVien a
                LEFT JOIN dbo.GALRARO_danhsach b ON a.ID_sv = b.ID_sv 
                LEFT JOIN galraro_lop c ON b.ID_lop = c.ID_lop 
                LEFT JOIN dbo.dmChuyenNganh d ON c.ID_chuyen_nganh = d.ID_chuyen_nganh
                LEFT JOIN dbo.dmNganh d1 ON d.ID_nganh = d1.ID_nganh
                WHERE a.id_sv = '" & ID_sv.Trim.Replace("'", "''") & "'")
        ' When no student matches, these labels keep their designer text.
        If dtSV.Rows.Count > 0 Then
            Ho_ten.Text = dtSV.Rows(0)("Ho_ten").ToString()
            Ma_sv.Text = dtSV.Rows(0)("Ma_sv").ToString()
            Ngay_sinh.Text = dtSV.Rows(0)("Ngay_sinh").ToString()
            Khoa.Text = dtSV.Rows(0)("Nien_khoa").ToString()
            Nganh.Text = dtSV.Rows(0)("Ten_nganh").ToString()
        End If
        ' The date is read at construction, not at print time, and day and month are unpadded, so
        ' day 5 prints as "5".
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " & Date.Now.Day.ToString & " tháng " & Date.Now.Month.ToString & " năm " & Date.Now.Year.ToString

    End Sub
    ''' <summary>
    ''' This relies on DataSource already holding the table set in the constructor.
    ''' </summary>
    Public Sub Binding(ByVal so_tc_dangky As String, ByVal so_tc_tichLuy As String, ByVal tbch10 As String, tbch10tl As String, tbch4 As String, xeploai As String)
        So_tc_dk.Text = so_tc_dangky
        So_TC_TL.Text = so_tc_tichLuy
        TBCHKH10.Text = tbch10
        TBCTLH10.Text = tbch10tl
        TBCHKH4.Text = tbch4
        Xep_Loai.Text = xeploai
        Ma_mh.DataBindings.Add("Text", DataSource, "Ky_hieu")
        TenMon.DataBindings.Add("Text", DataSource, "Ten_mon")
        So_tc.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        DiemH10.DataBindings.Add("Text", DataSource, "TBCMH")
        DiemChu.DataBindings.Add("Text", DataSource, "Diem_chu")
        DiemH4.DataBindings.Add("Text", DataSource, "Diem_so")
        GhiChu.DataBindings.Add("Text", DataSource, "")
    End Sub
    ''' <summary>
    ''' This is the row counter shared by both BeforePrint handlers.
    ''' </summary>
    Private count As Integer = 0
    ''' <summary>
    ''' Resetting here makes a regenerated document number its rows from 1 again.
    ''' </summary>
    Private Sub Report_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        count = 0
    End Sub
    ''' <summary>
    ''' This runs once per printed row, so rows show 1, 2, 3 in print order.
    ''' </summary>
    Private Sub STT_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles STT.BeforePrint
        count += 1
        STT.Text = count.ToString
    End Sub
End Class
End Namespace
