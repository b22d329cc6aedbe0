' Builds a per-student results table whose subject columns are created at run time from dtMonHoc,
' one per subject row, and bound to columns of dt. The constructor sets titles and signer
' captions, inserts cells into four table rows, then trims or binds the trailing summary columns
' according to the scale code in thang_diem.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports ESS.Data.Business
Namespace TorvoLor
Public Class AcademicYearResultReport
    Sub New(ByVal dt As DataTable, ByVal dtMonHoc As DataTable, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String, ByVal thang_diem As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2

        ' Rows 1 and 4 have three leading cells before the subjects, so intCol starts at 3. Rows 2
        ' and 3 place subjects from index 1.
        Dim intCol As Integer = 3
        Dim intRowSTT As Integer = 1
        Dim intRowSHT As Integer = 1

        '    'Set  para width of cell
        Dim kDo_Rong As Double = hTen_mon.WidthF / dtMonHoc.Rows.Count
        ' The width of the single designer subject cell is split equally among all subjects. With
        ' no subject rows, this loop does nothing.
        For i = 0 To dtMonHoc.Rows.Count - 1
            ' The last subject reuses the designer cells, so only Count - 1 cells are inserted.
            ' Each one goes in before the designer cell, which keeps subjects in table order.
            If i = dtMonHoc.Rows.Count - 1 Then
                hTen_mon.Text = dtMonHoc.Rows(i)("Ten_mon").ToString
                hSo_tin_chi.Text = dtMonHoc.Rows(i)("So_hoc_trinh").ToString
                hMa_mh.Text = dtMonHoc.Rows(i)("ID_mon").ToString
                ' The bound field name is the scale code followed by the subject ID; for example,
                ' "MS" and ID 12 bind column "MS12". Unlike the inserted cells, this cell has no
                ' number format.
                cellData.DataBindings.Add("Text", Me.DataSource, thang_diem & dtMonHoc.Rows(i)("ID_mon"))
            Else

                Dim count_rows1 As Integer = XrTableRow1.Cells.Count
                Dim count_rows4 As Integer = XrTableRow4.Cells.Count

                Dim headerCol1 As New XRTableCell
                XrTableRow1.InsertCell(headerCol1, intCol)
                headerCol1.Text = dtMonHoc.Rows(i)("Ten_mon").ToString
                headerCol1.WidthF = kDo_Rong
                headerCol1.Angle = 90

                Dim headerCol2 As New XRTableCell
                XrTableRow2.InsertCell(headerCol2, intRowSHT)
                headerCol2.Text = dtMonHoc.Rows(i)("ID_mon").ToString
                headerCol2.WidthF = kDo_Rong
                intRowSHT = intRowSHT + 1

                '            'insert Số tín chỉ
                Dim headerCol3 As New XRTableCell
                XrTableRow3.InsertCell(headerCol3, intRowSTT)
                headerCol3.Text = dtMonHoc.Rows(i)("So_hoc_trinh").ToString
                headerCol3.WidthF = kDo_Rong
                intRowSTT = intRowSTT + 1

                '            'insert detail
                Dim labelTD As New XRTableCell
                XrTableRow4.InsertCell(labelTD, intCol)
                labelTD.DataBindings.Add("Text", Me.DataSource, thang_diem & dtMonHoc.Rows(i)("ID_mon"), "{0:n1}")
                labelTD.WidthF = kDo_Rong
                intCol += 1
            End If
        Next

        ' Cells are removed from the highest index down, so each RemoveAt leaves the lower indices
        ' unchanged. With 4 subjects, row 1 holds subject cells 3 to 6 and drops 9, 8 and 7. Rows
        ' 2 and 3 hold them at 1 to 4 and drop 7, 6 and 5.
        If thang_diem = "MC" Then
            XrTableRow1.Cells.RemoveAt(dtMonHoc.Rows.Count + 5)  'Xếp loại điểm rèn luyện toàn khóa
            XrTableRow1.Cells.RemoveAt(dtMonHoc.Rows.Count + 4)  'Xếp loại học tập toàn khóa
            XrTableRow1.Cells.RemoveAt(dtMonHoc.Rows.Count + 3)  'Điểm TBC toàn khóa

            XrTableRow2.Cells.RemoveAt(dtMonHoc.Rows.Count + 3)
            XrTableRow2.Cells.RemoveAt(dtMonHoc.Rows.Count + 2)
            XrTableRow2.Cells.RemoveAt(dtMonHoc.Rows.Count + 1)

            XrTableRow3.Cells.RemoveAt(dtMonHoc.Rows.Count + 3)
            XrTableRow3.Cells.RemoveAt(dtMonHoc.Rows.Count + 2)
            XrTableRow3.Cells.RemoveAt(dtMonHoc.Rows.Count + 1)

            XrTableRow4.Cells.RemoveAt(dtMonHoc.Rows.Count + 5)  'Xếp loại điểm rèn luyện toàn khóa
            XrTableRow4.Cells.RemoveAt(dtMonHoc.Rows.Count + 4)  'Xếp loại học tập toàn khóa
            XrTableRow4.Cells.RemoveAt(dtMonHoc.Rows.Count + 3)  'Điểm TBC toàn khóa
            SubBand_diemchu.Visible = True

        ElseIf thang_diem = "MS" Then
            ' The MS branch and the default branch differ only in the average column they bind and
            ' the sub-band they show.
            TBC_HK.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
            xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
            Xep_loai2.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
            SubBand_thang4.Visible = True
        Else
            TBC_HK.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:n2}")
            xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")
            Xep_loai2.DataBindings.Add("Text", Me.DataSource, "Xep_loai_rl")
            SubBand_thang10.Visible = True
        End If

        ' Name and birth date are bound for every scale.
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

    End Sub

End Class
End Namespace
