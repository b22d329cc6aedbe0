' Builds a per-term academic results report from a student table and a subject table. The
' constructor binds the report to the student rows and fills heading labels from the caller and
' from ReportModel. It then widens the header and detail table rows with a group of columns for
' each subject, binding each detail cell to a student column named by a prefix plus the subject's
' ID_mon. Last, it counts students per classification and binds the fixed per-student fields. All
' of this runs once in the constructor, so the set of subject columns is fixed for the life of the
' report.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptBRARATOR_KetQuaHocTapKy

    Public Sub New(ByVal dt As DataTable, ByVal dtMonHoc As DataTable, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Must be set before the DataBindings.Add calls below, which all pass this DataSource as
        ' their binding source.
        Me.DataSource = dt
        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        ' These header and signature labels take shared ReportModel values rather than constructor
        ' arguments.
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2

        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        '*******************Them cot mon hoc************************
        Dim indexOfTenMon = 7
        ' Insertion positions in the four table rows. Each advances after every subject but the
        ' last, so the next subject's cells land after the previous ones.
        Dim indexOfSoTinChi = 1
        Dim indexOfThangDiem = 1
        Dim indexOfDiemTong = 7
        Dim mWidth As Double
        ' Subject heading cells share the designer width of hTen_mon. For example, a width of 300
        ' over 3 subjects gives 100 each, and each subject's score cells get a third of that,
        ' about 33.33.
        mWidth = (hTen_mon.WidthF) / (dtMonHoc.Rows.Count)
        Dim mWidth2 As Double
        mWidth2 = (hTen_mon.WidthF) / (dtMonHoc.Rows.Count * 3)
        '***********************Diem mon hoc*********************
        '*******************xu ly TBCHT + xep loai****************
        For i = 0 To dtMonHoc.Rows.Count - 1 Step 1
            ' The last subject reuses the designer's existing cells hTen_mon, hSo_tin_chi,
            ' hThang_diem and cellData instead of inserting new ones, so it inserts only two cells
            ' into each score row.
            If i = dtMonHoc.Rows.Count - 1 Then
                'Tieu de
                hTen_mon.Text = dtMonHoc.Rows(i)("Ten_mon").ToString
                hSo_tin_chi.Text = dtMonHoc.Rows(i)("So_hoc_trinh").ToString
                '--So_tin_chi
                Dim tbchtCell As New XRTableCell
                XrTableRow3.InsertCell(tbchtCell, indexOfThangDiem)
                tbchtCell.Text = "10"
                tbchtCell.WidthF = mWidth2
                '--Xep_loai
                Dim xep_loaiCell As New XRTableCell
                XrTableRow3.InsertCell(xep_loaiCell, indexOfThangDiem + 1)
                xep_loaiCell.Text = "Chữ"
                xep_loaiCell.WidthF = mWidth2
                hThang_diem.Text = "4"
                '--tbcht
                Dim tbcht2 As New XRTableCell
                XrTableRow4.InsertCell(tbcht2, indexOfDiemTong)
                ' The bound field is "M" followed by the subject's ID_mon, for example M5 for
                ' ID_mon 5, shown with one decimal. The "MC" and "MS" fields follow the same
                ' pattern.
                tbcht2.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(i)("ID_mon"), "{0:n1}")
                tbcht2.WidthF = mWidth2
                '--xep_loai
                Dim xep_loai2 As New XRTableCell
                XrTableRow4.InsertCell(xep_loai2, indexOfDiemTong + 1)
                xep_loai2.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(i)("ID_mon"))
                xep_loai2.WidthF = mWidth2
                ' The designer's existing cellData takes the last subject's MS value in place of a
                ' third inserted cell.
                cellData.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(i)("ID_mon"))

            Else
                'Tieu de
                Dim newTenMonCell As New XRTableCell
                ' Inserted at 7, 8 and so on in the heading row. With 3 subjects, the first two go
                ' to 7 and 8, and the third fills hTen_mon.
                XrTableRow1.InsertCell(newTenMonCell, indexOfTenMon)
                newTenMonCell.Text = dtMonHoc.Rows(i)("Ten_mon").ToString
                newTenMonCell.WidthF = mWidth
                ' XRTableCell derives from XRLabel, so the cast gives access to Angle, which
                ' prints the subject name vertically.
                CType(newTenMonCell, XRLabel).Angle = 90
                indexOfTenMon = indexOfTenMon + 1
                '----------So tin chi mon hoc----------------------
                Dim newSoTinChiCell As New XRTableCell
                XrTableRow2.InsertCell(newSoTinChiCell, indexOfSoTinChi)
                newSoTinChiCell.Text = dtMonHoc.Rows(i)("So_hoc_trinh").ToString
                newSoTinChiCell.WidthF = mWidth
                indexOfSoTinChi = indexOfSoTinChi + 1
                '----------Thang diem----------------------
                '--So_tin_chi
                Dim So_tin_chi As New XRTableCell
                XrTableRow3.InsertCell(So_tin_chi, indexOfThangDiem)
                So_tin_chi.Text = "10"
                So_tin_chi.WidthF = mWidth2
                '--Diem
                Dim diem As New XRTableCell
                XrTableRow3.InsertCell(diem, indexOfThangDiem + 1)
                diem.Text = "Chữ"
                diem.WidthF = mWidth2
                '--Xep_loai
                Dim xep_loaiCell As New XRTableCell
                XrTableRow3.InsertCell(xep_loaiCell, indexOfThangDiem + 2)
                xep_loaiCell.Text = "4"
                xep_loaiCell.WidthF = mWidth2
                ' Advances by 3 because three scale cells were inserted. With 3 subjects, the last
                ' subject's two cells go at 7 and 8.
                indexOfThangDiem = indexOfThangDiem + 3
                ''--So_tin_chi
                Dim So_tin_chi2 As New XRTableCell
                XrTableRow4.InsertCell(So_tin_chi2, indexOfDiemTong)
                So_tin_chi2.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(i)("ID_mon"), "{0:n1}")
                So_tin_chi2.WidthF = mWidth2
                '--Diem
                Dim diem2 As New XRTableCell
                XrTableRow4.InsertCell(diem2, indexOfDiemTong + 1)
                diem2.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(i)("ID_mon"))
                diem2.WidthF = mWidth2
                '--Xep_loai
                Dim xep_loai2 As New XRTableCell
                XrTableRow4.InsertCell(xep_loai2, indexOfDiemTong + 2)
                xep_loai2.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(i)("ID_mon"))
                xep_loai2.WidthF = mWidth2
                ' Detail cells step the same way: starting at 7, the first two subjects take 7–9
                ' and 10–12, and the last subject's two inserted cells go at 13 and 14.
                indexOfDiemTong = indexOfDiemTong + 3
            End If
        Next
        '******************************************************


        '*****************************Xep loai**************************
        'Gioi
        SLGioi.Text = dt.Select("Xep_loai = 'Giỏi'").Length
        ' Counts come from DataTable.Select filters on Xep_loai. The share is rounded to two
        ' decimals away from zero, so 7 of 30 gives 23.33%. An empty table gives 0% instead of
        ' dividing by zero.
        TLGioi.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLGioi.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        'Kha
        SLKha.Text = dt.Select("Xep_loai = 'Khá'").Length
        TLKha.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLKha.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        'Trung binh
        SLTrung_binh.Text = dt.Select("Xep_loai = 'Trung bình'").Length
        TLTrung_binh.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLTrung_binh.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        'Yeu
        SLYeu.Text = dt.Select("Xep_loai = 'Yếu'").Length
        TLYeu.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLYeu.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"


        '*********************************************************
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        ' Fixed per-student columns, bound row by row from the same data source as the subject
        ' cells.
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print day first, for example 05/09/2003.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        Dan_toc.DataBindings.Add("Text", DataSource, "Dan_toc")
        ' The average is shown with two decimals.
        TBCHT.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")

    End Sub

End Class
End Namespace
