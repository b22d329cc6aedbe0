' Builds a grade-sheet report with one column group per subject. The constructor binds the report
' to the student table and fills the title and signature labels. It then walks the subject table,
' inserting header and data cells into four table rows so each subject gets a name and credit
' header over three sub-columns, with the last subject reusing designer-placed cells instead of
' new ones. Finally it counts students per classification and binds the fixed per-student columns,
' so every ID_mon in dtMonHoc needs matching M, MC and MS columns in dt.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Public Class rptBRARATOR_KetQuaHocToanKhoa
    Sub New(ByVal dt As DataTable,
            ByVal dtMonHoc As DataTable,
            ByVal Tieu_de1 As String,
            ByVal Tieu_de2 As String)

        ' This call is required by the designer.
        InitializeComponent()
        DataSource = dt
        ' Add any initialization after the InitializeComponent() call.
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        ' These are the insert positions per row: rows 1 and 4 start after seven leading cells and
        ' rows 2 and 3 after one. Each insert lands before the designer cell at that spot, so
        ' subjects keep dtMonHoc order and the last subject's designer cells stay at the end.
        Dim indexCellHeader = 7 'XrtableRow1
        Dim indexCellHeader1 = 1 'XrtableRow2
        Dim indexCellHeader2 = 1 'XrtableRow3
        Dim indexCellHeader3 = 7 'XrtableRow4
        ' The designer subject cell's width is shared out, so with a width of 300 and 5 subjects
        ' each name column gets 60 and each sub-column gets 20.
        Dim widthCell_1 As Double = SubjectNameCell.WidthF / dtMonHoc.Rows.Count
        Dim widthCell_3 As Double = SubjectNameCell.WidthF / (dtMonHoc.Rows.Count * 3)
        For i = 0 To dtMonHoc.Rows.Count - 1
            ' The last subject fills the existing SubjectNameCell, SubjectCreditCell, hThang_diem
            ' and cellData. So rows 1 and 2 get no new cell for it, and rows 3 and 4 get only two.
            If (i = dtMonHoc.Rows.Count - 1) Then
                SubjectNameCell.Text = dtMonHoc.Rows(i).Item("Ten_mon").ToString()
                SubjectCreditCell.Text = dtMonHoc.Rows(i).Item("So_hoc_trinh").ToString()
                Dim cell As New XRTableCell
                XrTableRow3.InsertCell(cell, indexCellHeader2)
                cell.Text = "10"
                cell.WidthF = widthCell_3
                Dim cell1 As New XRTableCell
                XrTableRow3.InsertCell(cell1, indexCellHeader2 + 1)
                cell1.Text = "Chữ"
                cell1.WidthF = widthCell_3
                hThang_diem.Text = "4"
                Dim cell2 As New XRTableCell
                XrTableRow4.InsertCell(cell2, indexCellHeader3)
                ' Score columns are looked up by subject ID, so ID_mon 12 binds M12 with one
                ' decimal, then MC12, and MS12 into the designer cell.
                cell2.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(i).Item("ID_mon"), "{0:n1}")
                cell2.WidthF = widthCell_3
                Dim cell3 As New XRTableCell
                XrTableRow4.InsertCell(cell3, indexCellHeader3 + 1)
                cell3.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(i).Item("ID_mon"))
                cell3.WidthF = widthCell_3
                cellData.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(i).Item("ID_mon"))
            Else
                Dim cell As New XRTableCell
                XrTableRow1.InsertCell(cell, indexCellHeader)
                cell.Text = dtMonHoc.Rows(i).Item("Ten_mon").ToString()
                cell.WidthF = widthCell_1
                ' The subject name is rotated 90 degrees within its narrow column.
                CType(cell, XRLabel).Angle = 90
                indexCellHeader += 1

                Dim cell1 As New XRTableCell
                XrTableRow2.InsertCell(cell1, indexCellHeader1)
                cell1.Text = dtMonHoc.Rows(i).Item("So_hoc_trinh").ToString()
                cell1.WidthF = widthCell_1
                indexCellHeader1 += 1

                Dim cell2 As New XRTableCell
                XrTableRow3.InsertCell(cell2, indexCellHeader2)
                cell2.Text = "10"
                cell2.WidthF = widthCell_3
                Dim cell3 As New XRTableCell
                XrTableRow3.InsertCell(cell3, indexCellHeader2 + 1)
                cell3.Text = "Chữ"
                cell3.WidthF = widthCell_3
                Dim cell4 As New XRTableCell
                XrTableRow3.InsertCell(cell4, indexCellHeader2 + 2)
                cell4.Text = "4"
                cell4.WidthF = widthCell_3
                ' Rows 3 and 4 advance by three because each subject owns three sub-columns there,
                ' while rows 1 and 2 advance by one.
                indexCellHeader2 += 3

                Dim cell5 As New XRTableCell
                XrTableRow4.InsertCell(cell5, indexCellHeader3)
                cell5.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(i).Item("ID_mon"), "{0:n1}")
                cell5.WidthF = widthCell_3
                Dim cell6 As New XRTableCell
                XrTableRow4.InsertCell(cell6, indexCellHeader3 + 1)
                cell6.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(i).Item("ID_mon"))
                cell6.WidthF = widthCell_3
                Dim cell7 As New XRTableCell
                XrTableRow4.InsertCell(cell7, indexCellHeader3 + 2)
                cell7.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(i).Item("ID_mon"))
                cell7.WidthF = widthCell_3
                indexCellHeader3 += 3
            End If
        Next
        ' A row is counted only when Xep_loai matches exactly, so rows with any other value fall
        ' in none of the four groups. The count is stored as text, which the rate lines read back
        ' with CDbl.
        SLGioi.Text = dt.Select("Xep_loai = 'Giỏi'").Length
        ' Rates are taken over all rows in dt, so 7 of 30 gives 23.33%. With an empty dt the rate
        ' shows 0.
        TLGioi.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLGioi.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        KhaCountCell.Text = dt.Select("Xep_loai = 'Khá'").Length
        KhaRateCell.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(KhaCountCell.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        SLTrung_binh.Text = dt.Select("Xep_loai = 'Trung bình'").Length
        TLTrung_binh.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLTrung_binh.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        YeuCountCell.Text = dt.Select("Xep_loai = 'Yếu'").Length
        YeuRateCell.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(YeuCountCell.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"

        ' These are the fixed per-student columns: the birth date shows as day/month/year and the
        ' TBCHT average shows two decimals.
        StudentIdCell.DataBindings.Add("Text", DataSource, "Ma_sv")
        FullNameCell.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        EthnicityCell.DataBindings.Add("Text", DataSource, "Dan_toc")
        AverageCell.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")
    End Sub

End Class
End Namespace
