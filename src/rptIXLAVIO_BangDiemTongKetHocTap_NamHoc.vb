' Builds a year-end results sheet for each student. The constructor fills the header and signature
' labels from ReportModel and binds the report to dt. It then widens the subject tables by
' inserting cells for each row of dtMon: a name cell, a symbol cell, an ordinal/credit pair, and
' three score cells bound to fields named after the subject's ID_mon. Only the numeric score cells
' get Diem_BeforePrint, which reformats their text at print time. The classification counts come
' from the first row of dtTongHop.
Imports QuaroRex
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemTongKetHocTap_NamHoc
    Public Sub New(dt As DataTable, dtMon As DataTable, dtTongHop As DataTable, Tieu_de1 As String, Tieu_de2 As String, LamTron_Diem_TongHop As Integer)
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2

        'Đổ dữ liệu
        Me.DataSource = dt

        ' index places the three score cells per subject in rowHeaderDiem and rowDetail, starting
        ' at 5 and advancing by three per subject. indexTenMon starts at 5 and advances by one per
        ' subject. indexNoThuTu starts at 1 and numbers the ordinal/credit cells.
        Dim index = 5
        Dim indexTenMon = 5
        Dim indexNoThuTu = 1
        ' Splits the So_hoc_trinh cell width into per-subject shares plus an extra 0.6 share. For
        ' example, a width of 300 with 4 subjects gives 300 / 4.6 ≈ 65.2 each.
        Dim chieuRongMon = So_hoc_trinh.WidthF / (dtMon.Rows.Count + 0.6)
        STT.WidthF = chieuRongMon * dtMon.Rows.Count
        So_tin_chi.WidthF = chieuRongMon * dtMon.Rows.Count
        'Gán tên, mã môn
        For i As Integer = 0 To dtMon.Rows.Count - 1
            ' The last subject writes into the existing STT and So_tin_chi cells. Every earlier
            ' subject gets new cells inserted at position indexNoThuTu instead.
            If i = dtMon.Rows.Count - 1 Then
                STT.Text = "(" & indexNoThuTu & ")"
                So_tin_chi.Text = dtMon.Rows(i)("So_hoc_trinh")
            Else
                Dim xrRowSoThuTuCell = New XRTableCell()
                rowSoThuTu.InsertCell(xrRowSoThuTuCell, indexNoThuTu)
                xrRowSoThuTuCell.Text = "(" & indexNoThuTu & ")"
                xrRowSoThuTuCell.WidthF = chieuRongMon

                Dim xrSoHocTrinhCell = New XRTableCell()
                rowSoHocTrinh.InsertCell(xrSoHocTrinhCell, indexNoThuTu)
                xrSoHocTrinhCell.Text = dtMon.Rows(i)("So_hoc_trinh")
                xrSoHocTrinhCell.WidthF = chieuRongMon
            End If

            Dim xrTenCell = New XRTableCell()
            rowTenMon.InsertCell(xrTenCell, indexTenMon)
            xrTenCell.Text = dtMon.Rows(i)("Ten_mon").ToString()
            xrTenCell.WidthF = chieuRongMon

            Dim xrKyHieuCell = New XRTableCell()
            rowKyHieu.InsertCell(xrKyHieuCell, indexTenMon)
            xrKyHieuCell.Text = dtMon.Rows(i)("Ky_hieu").ToString()
            xrKyHieuCell.WidthF = chieuRongMon

            ' Each subject gets three header cells (T10, Chữ, Số), each a third of the subject
            ' width. They line up with the three detail cells inserted at the same index.
            Dim xrHTenCell = New XRTableCell()
            rowHeaderDiem.InsertCell(xrHTenCell, index)
            xrHTenCell.Text = "T10"
            xrHTenCell.WidthF = chieuRongMon / 3

            Dim xrTenCell2 = New XRTableCell()
            rowDetail.InsertCell(xrTenCell2, index)
            ' Field names are built from ID_mon: ID_mon 12 binds M12, MC12 and MS12, so dt must
            ' contain those columns. Only this cell is formatted with N1 and hooked to
            ' Diem_BeforePrint.
            xrTenCell2.DataBindings.Add("Text", Me.DataSource, "M" & dtMon.Rows(i)("ID_mon"), "{0:N1}")
            xrTenCell2.WidthF = chieuRongMon / 3
            AddHandler xrTenCell2.BeforePrint, AddressOf Diem_BeforePrint
            index += 1

            Dim xrHKyHieuCell = New XRTableCell()
            rowHeaderDiem.InsertCell(xrHKyHieuCell, index)
            xrHKyHieuCell.Text = "Chữ"
            xrHKyHieuCell.WidthF = chieuRongMon / 3
            Dim xrKeyCell = New XRTableCell()
            rowDetail.InsertCell(xrKeyCell, index)
            xrKeyCell.DataBindings.Add("Text", Me.DataSource, "MC" & dtMon.Rows(i)("ID_mon"))
            xrKeyCell.WidthF = chieuRongMon / 3
            index += 1

            Dim xrHSoCell = New XRTableCell()
            rowHeaderDiem.InsertCell(xrHSoCell, index)
            xrHSoCell.Text = "Số"
            xrHSoCell.WidthF = chieuRongMon / 3
            Dim xrSoCell = New XRTableCell()
            rowDetail.InsertCell(xrSoCell, index)
            xrSoCell.DataBindings.Add("Text", Me.DataSource, "MS" & dtMon.Rows(i)("ID_mon"))
            xrSoCell.WidthF = chieuRongMon / 3
            index += 1
            indexNoThuTu += 1
            indexTenMon += 1
        Next
        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", Me.DataSource, "Ten")

        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")

        So_hoc_trinh.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
        So_hoc_trinh_tl.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_tl")
        ' The number of decimals for the four averages comes from LamTron_Diem_TongHop; a value of
        ' 2 yields the format {0:N2}.
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:N" & LamTron_Diem_TongHop & "}")
        TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:N" & LamTron_Diem_TongHop & "}")
        TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCTL10", "{0:N" & LamTron_Diem_TongHop & "}")
        TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL", "{0:N" & LamTron_Diem_TongHop & "}")

        Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")

        ' If dtTongHop is empty, the classification count labels keep their designed text.
        If dtTongHop.Rows.Count > 0 Then
            Xuat_sac.Text = dtTongHop.Rows(0)("Xuat_sac").ToString()
            Gioi.Text = dtTongHop.Rows(0)("Gioi").ToString()
            Kha.Text = dtTongHop.Rows(0)("Kha").ToString()
            Trung_binh.Text = dtTongHop.Rows(0)("Trung_binh").ToString()
            Yeu.Text = dtTongHop.Rows(0)("Yeu").ToString()
            Kem.Text = dtTongHop.Rows(0)("Kem").ToString()

        End If
    End Sub

    ''' <summary>
    ''' If the cell text parses as a number, it is rewritten with one decimal via "n1" and each dot
    ''' is replaced by a comma. Where the culture uses a dot separator, 8 becomes "8.0" and then
    ''' "8,0". Non-numeric text such as an empty value is left unchanged.
    ''' </summary>
    Private Sub Diem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        Dim xr = TryCast(sender, XRTableCell)
        If xr IsNot Nothing Then
            Dim chuoi = xr.Text
            If IsNumeric(chuoi) Then
                xr.Text = CDbl(chuoi).ToString("n1")
                xr.Text = xr.Text.Replace(".", ",")
            End If

        End If
        ' The four average labels have no handler of their own. They are rewritten here each time
        ' any score cell prints.
        TBCHT10.Text = TBCHT10.Text.Replace(".", ",")
        TBCHT.Text = TBCHT.Text.Replace(".", ",")
        TBCTL10.Text = TBCTL10.Text.Replace(".", ",")
        TBCTL.Text = TBCTL.Text.Replace(".", ",")
    End Sub
End Class
End Namespace
