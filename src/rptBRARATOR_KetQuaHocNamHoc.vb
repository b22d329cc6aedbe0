' Builds a DevExpress year-results report. The constructor sets the student DataTable as the data
' source and fills in the titles and signature names. It then widens the grade table with one
' column group for each subject row in dtMonHoc: every subject except the last gets newly inserted
' header and detail cells, while the last subject reuses the designer's template cells.
' Classification counts and rates are computed once over the whole table, and the other
' per-student cells are bound to fixed column names.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptBRARATOR_KetQuaHocNamHoc
    Public Sub New(ByVal dt As DataTable, ByVal dtMonHoc As DataTable, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DataSource = dt
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2

        ' The school name and both signature blocks come from shared ReportModel values, not from
        ' the caller.
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Me.Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Me.Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Me.Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2


        ' These are insertion positions. Rows 1 and 4 start after seven existing cells, and rows 2
        ' and 3 start after one. Each counter advances by the number of cells inserted, so every
        ' new subject lands to the right of the previous one, in dtMonHoc order.
        Dim iRow1 As Integer = 7
        Dim iRow2 As Integer = 1
        Dim iRow3 As Integer = 1
        Dim iRow4 As Integer = 7
        ' The template subject width is split evenly. For example, a 300-unit SubjectNameCell with
        ' 5 subjects gives w1 = 60 per subject and w2 = 20 per sub-column. With no subjects the
        ' loop does not run and the template cells keep their designer text.
        Dim w1 As Double = SubjectNameCell.WidthF / dtMonHoc.Rows.Count
        Dim w2 As Double = SubjectNameCell.WidthF / (dtMonHoc.Rows.Count * 3)

        For iCol As Integer = 0 To dtMonHoc.Rows.Count() - 1
            ' The last subject fills the existing SubjectNameCell, CreditsCountCell, hThang_diem
            ' and cellData cells, so it inserts only two cells each in rows 3 and 4.
            If iCol = dtMonHoc.Rows.Count() - 1 Then
                Me.SubjectNameCell.Text = dtMonHoc.Rows(iCol).Item("Ten_mon").ToString
                Me.CreditsCountCell.Text = dtMonHoc.Rows(iCol).Item("So_hoc_trinh").ToString
                Dim iCell3 = New XRTableCell
                Me.XrTableRow3.InsertCell(iCell3, iRow3)
                iCell3.Text = "10"
                iCell3.WidthF = w2
                Dim iCell4 = New XRTableCell
                Me.XrTableRow3.InsertCell(iCell4, iRow3 + 1)
                iCell4.Text = "Chữ"
                iCell4.WidthF = w2
                Me.hThang_diem.Text = "4"

                Dim iCell6 As New XRTableCell
                Me.XrTableRow4.InsertCell(iCell6, iRow4)
                ' dt must hold three columns per subject, named M, MC and MS followed by its
                ' ID_mon. For ID_mon 12 these are M12 (shown with one decimal), MC12 and MS12.
                iCell6.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(iCol).Item("ID_mon"), "{0:n1}")
                iCell6.WidthF = w2

                Dim iCell7 As New XRTableCell
                Me.XrTableRow4.InsertCell(iCell7, iRow4 + 1)
                iCell7.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(iCol).Item("ID_mon"))
                iCell7.WidthF = w2

                Me.cellData.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(iCol).Item("ID_mon"))
            Else
                Dim iCell1 = New XRTableCell
                Me.XrTableRow1.InsertCell(iCell1, iRow1)
                iCell1.Text = dtMonHoc.Rows(iCol).Item("Ten_mon").ToString
                iCell1.WidthF = w1
                ' Subject names are rotated 90 degrees so they fit the narrow w1 columns.
                iCell1.Angle = 90
                iRow1 += 1

                Dim iCell2 = New XRTableCell
                Me.XrTableRow2.InsertCell(iCell2, iRow2)
                iCell2.Text = dtMonHoc.Rows(iCol).Item("So_hoc_trinh").ToString
                iCell2.WidthF = w1
                iRow2 += 1

                Dim iCell3 = New XRTableCell
                Me.XrTableRow3.InsertCell(iCell3, iRow3)
                iCell3.Text = "10"
                iCell3.WidthF = w2

                Dim iCell4 = New XRTableCell
                Me.XrTableRow3.InsertCell(iCell4, iRow3 + 1)
                iCell4.Text = "Chữ"
                iCell4.WidthF = w2

                Dim iCell5 = New XRTableCell
                Me.XrTableRow3.InsertCell(iCell5, iRow3 + 2)
                iCell5.Text = "4"
                iCell5.WidthF = w2

                ' Each subject has three sub-columns, so the row 3 and row 4 positions step by 3,
                ' while rows 1 and 2 step by 1.
                iRow3 += 3

                Dim iCell6 As New XRTableCell
                Me.XrTableRow4.InsertCell(iCell6, iRow4)
                iCell6.DataBindings.Add("Text", DataSource, "M" & dtMonHoc.Rows(iCol).Item("ID_mon"), "{0:n1}")
                iCell6.WidthF = w2

                Dim iCell7 As New XRTableCell
                Me.XrTableRow4.InsertCell(iCell7, iRow4 + 1)
                iCell7.DataBindings.Add("Text", DataSource, "MC" & dtMonHoc.Rows(iCol).Item("ID_mon"))
                iCell7.WidthF = w2

                Dim icell8 As New XRTableCell
                Me.XrTableRow4.InsertCell(icell8, iRow4 + 2)
                icell8.DataBindings.Add("Text", DataSource, "MS" & dtMonHoc.Rows(iCol).Item("ID_mon"))
                icell8.WidthF = w2

                iRow4 += 3
            End If
        Next

        ' Only exact Xep_loai matches are counted, so the four rates need not sum to 100. Rates
        ' are taken over all rows: 3 of 40 gives 7.5%. An empty dt gives a rate of 0.
        SLGioi.Text = dt.Select("Xep_loai = 'Giỏi'").Length
        ' The count is stored as text and parsed back with CDbl to compute the rate.
        TLGioi.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLGioi.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"

        GoodCountCell.Text = dt.Select("Xep_loai = 'Khá'").Length
        GoodRateCell.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(GoodCountCell.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        SLTrung_binh.Text = dt.Select("Xep_loai = 'Trung bình'").Length
        TLTrung_binh.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(SLTrung_binh.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"
        WeakCountCell.Text = dt.Select("Xep_loai = 'Yếu'").Length
        WeakRateCell.Text = If(dt.Rows.Count = 0, 0.0, Math.Round(CDbl(WeakCountCell.Text) * 100 / dt.Rows.Count, 2, MidpointRounding.AwayFromZero)) & "%"

        ' Per-student cells bind to fixed dt columns. Ngay_sinh prints as day/month/year and TBCHT
        ' prints with two decimals.
        StudentIdCell.DataBindings.Add("Text", DataSource, "Ma_sv")
        FullNameCell.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Noi_sinh.DataBindings.Add("Text", DataSource, "Noi_sinh")
        Gioi_tinh.DataBindings.Add("Text", DataSource, "Gioi_tinh")
        EthnicityCell.DataBindings.Add("Text", DataSource, "Dan_toc")

        AverageGpaCell.DataBindings.Add("Text", DataSource, "TBCHT", "{0:n2}")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")
    End Sub

End Class
End Namespace
