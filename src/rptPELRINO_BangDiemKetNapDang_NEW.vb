' Builds a printed grade-and-conduct summary for one student across two semesters and the whole
' year. The constructor fills heading labels from ReportModel, loads the student's identity and
' enrolment details by ID, then sets the given DataTable as the data source. Binding runs last
' because it reads DataSource and ties each score and classification label to a column of that
' table.
Namespace TorvoLor
Public Class rptPELRINO_BangDiemKetNapDang_NEW
    Public Sub New(ByVal dt As DataTable, ByVal ID_sv As String)

        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3

        ' The ID is trimmed and each single quote doubled, so it stays inside one SQL string
        ' literal. LEFT JOINs still return the student row when no class, major or faculty row
        ' matches; those columns then come back null.
        Dim tbSinhVien = DallaRix.Connect.SelectTable("sELECT a.Ho_ten, a.Ma_sv, c.Nien_khoa, d1.Ten_nganh, d.Chuyen_nganh, c.Ten_lop, e.Ten_he, e1.Ten_khoa
				FROM dbo.GALRARO_HoSoSinhVien a
                LEFT JOIN dbo.GALRARO_danhsach b ON a.ID_sv = b.ID_sv 
                LEFT JOIN galraro_lop c ON b.ID_lop = c.ID_lop 
                LEFT JOIN dbo.dmChuyenNganh d ON c.ID_chuyen_nganh = d.ID_chuyen_nganh
                LEFT JOIN dbo.dmNganh d1 ON d.ID_nganh = d1.ID_nganh
				LEFT JOIN	 dbo.dmHe e ON c.ID_he = e.ID_he
				LEFT JOIN dbo.dmKhoa e1 ON c.ID_khoa = e1.ID_khoa
                WHERE a.id_sv = '" + ID_sv.Trim.Replace("'", "''") + "'")

        ' With no matching student the labels keep their designer text. CStr throws on a DBNull
        ' name or code, while ToString turns a null column into an empty string.
        If tbSinhVien.Rows.Count > 0 Then
            Ho_ten.Text = CStr(tbSinhVien.Rows(0)("Ho_ten"))
            Ma_sv.Text = CStr(tbSinhVien.Rows(0)("Ma_sv"))
            Lop.Text = tbSinhVien.Rows(0)("Ten_lop").ToString()
            Chuyen_nganh.Text = tbSinhVien.Rows(0)("Chuyen_nganh").ToString()
            Nganh.Text = tbSinhVien.Rows(0)("Ten_nganh").ToString()
            Ten_khoa.Text = tbSinhVien.Rows(0)("Ten_khoa").ToString()
            Khoa_hoc.Text = tbSinhVien.Rows(0)("Nien_khoa").ToString()
            Ten_he.Text = tbSinhVien.Rows(0)("Ten_he").ToString()
        End If

        Me.DataSource = dt
        ' Day and month are unpadded, so the fifth of March reads "ngày 5 tháng 3".
        Noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.Day.ToString + " tháng " + DateTime.Now.Month.ToString + " năm " + DateTime.Now.Year.ToString


        Binding()
    End Sub

    ''' <summary>
    ''' Columns ending HK1 and HK2 feed the semester labels and those ending Nam feed the whole-year
    ''' labels; each name must match a column in the table passed to the constructor.
    ''' </summary>
    Private Sub Binding()
        Nam_hoc.DataBindings.Add("Text", DataSource, "Nam_hoc")

        HK1_XLHT.DataBindings.Add("Text", DataSource, "XepLoaiHTHK1")

        HK1_DiemRL.DataBindings.Add("Text", DataSource, "TBCRLHK1")
        HK1_XLRL.DataBindings.Add("Text", DataSource, "XepLoaiRLHK1")
        HK1_DiemHT.DataBindings.Add("Text", DataSource, "TBCH4HK1")

        HK2_XLHT.DataBindings.Add("Text", DataSource, "XepLoaiHTHK2")

        HK2_DiemRL.DataBindings.Add("Text", DataSource, "TBCRLHK2")
        HK2_XLRL.DataBindings.Add("Text", DataSource, "XepLoaiRLHK2")
        HK2_DiemHT.DataBindings.Add("Text", DataSource, "TBCH4HK2")

        CaNam_XLHT.DataBindings.Add("Text", DataSource, "XepLoaiHTNam")
        CaNam_DiemRL.DataBindings.Add("Text", DataSource, "TBCRLNam")
        CaNam_XLRL.DataBindings.Add("Text", DataSource, "XepLoaiRLNam")
        CaNam_DiemHT.DataBindings.Add("Text", DataSource, "TBCH4Nam")
    End Sub
    Dim count As Integer = 0
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

    End Sub
End Class
End Namespace
