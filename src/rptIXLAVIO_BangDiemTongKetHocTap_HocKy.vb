' Builds a semester grade summary report whose subject columns are generated at run time from a
' subject table. The constructor fills title and signature texts from ReportModel and binds the
' report to the student table. For each subject row it then inserts header cells and three detail
' cells, each bound to a column named from the subject ID. Every inserted ten-point score cell is
' handled by Diem_BeforePrint, which shows the score with one decimal and a comma, and also swaps
' dots for commas in the four average cells.
Imports DevExpress.XtraReports.UI


Namespace TorvoLor
Public Class rptIXLAVIO_BangDiemTongKetHocTap_HocKy

	''' <summary>
	''' dt must hold, for every subject ID, the columns M, MC and MS followed by that ID. dtMon must
	''' hold Ten_mon, Ky_hieu, So_hoc_trinh and ID_mon. LamTron_Diem_TongHop is the number of
	''' decimals used for the averages.
	''' </summary>
	Public Sub New(ByVal dt As DataTable, ByVal dtMon As DataTable, ByVal dtTongHop As DataTable, ByVal Tieu_de1 As String, ByVal Tieu_de2 As String, ByVal LamTron_Diem_TongHop As Integer)
		InitializeComponent()
		Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
		Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
		Ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()
		Me.Tieu_de1.Text = Tieu_de1
		Me.Tieu_de2.Text = Tieu_de2
		Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
		Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
		Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4

		Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
		Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
		Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4

		Me.DataSource = dt

		' colSpan starts at 5 and moves one cell per subject in the name and symbol rows. rowSpan
		' starts at 5 and moves three cells per subject in the score rows, so each subject's cells
		' land after the previous subject's.
		Dim colSpan As Integer = 5
		Dim rowSpan As Integer = 5
		Dim SoThuTu As Integer = 1
		' Splits the So_hoc_trinh cell width into one share per subject plus 0.4 extra. For
		' example, 4 subjects and a width of 220 give 220/4.4 = 50 per subject, and 50/3 for each
		' score cell.
		Dim DienTich As Double = So_hoc_trinh.WidthF / (dtMon.Rows.Count + 0.4)
		STT.WidthF = DienTich * dtMon.Rows.Count
		So_tin_chi.WidthF = DienTich * dtMon.Rows.Count
		For index As Integer = 0 To dtMon.Rows.Count - 1
			' The last subject reuses the designer's STT and So_tin_chi cells, so those rows end
			' with them. Earlier subjects get new cells inserted at position SoThuTu, ahead of
			' those two.
			If index = dtMon.Rows.Count - 1 Then
				STT.Text = "(" & SoThuTu & ")"
				So_tin_chi.Text = dtMon.Rows(index)("So_hoc_trinh")
			Else
				Dim tbCell As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
				rowSoThuTu.InsertCell(tbCell, SoThuTu)
				tbCell.Text = "(" & SoThuTu & ")"
				tbCell.WidthF = DienTich

				Dim sotinchi As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
				rowSoHocTrinh.InsertCell(sotinchi, SoThuTu)
				sotinchi.Text = dtMon.Rows(index)("So_hoc_trinh")
				sotinchi.WidthF = DienTich
			End If

			Dim tenmon As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
			rowTenMon.InsertCell(tenmon, colSpan)
			tenmon.Text = dtMon.Rows(index)("Ten_mon").ToString
			tenmon.WidthF = DienTich

			Dim kyhieu As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowKyHieu.InsertCell(kyhieu, colSpan)
            kyhieu.Text = dtMon.Rows(index)("Ky_hieu").ToString
            kyhieu.WidthF = DienTich

            Dim header_v10 As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowHeaderDiem.InsertCell(header_v10, rowSpan)
            header_v10.Text = "T10"
            header_v10.WidthF = DienTich / 3

            Dim value_v10 As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowDetail.InsertCell(value_v10, rowSpan)
            ' Binds to M plus the subject ID, for example M12 for ID 12, with one decimal.
            value_v10.DataBindings.Add("Text", Me.DataSource, "M" & dtMon.Rows(index)("ID_mon"), "{0:N1}")
            value_v10.WidthF = DienTich / 3

            rowSpan += 1

            ' Only the ten-point cells get this handler; the letter and four-point cells print
            ' their bound text unchanged.
            AddHandler value_v10.BeforePrint, AddressOf Diem_BeforePrint
            Dim header_vchu As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowHeaderDiem.InsertCell(header_vchu, rowSpan)
            header_vchu.Text = "Chữ"
            header_vchu.WidthF = DienTich / 3

            Dim value_vchu As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowDetail.InsertCell(value_vchu, rowSpan)
            value_vchu.DataBindings.Add("Text", Me.DataSource, "MC" & dtMon.Rows(index)("ID_mon"))
            value_vchu.WidthF = DienTich / 3

            rowSpan += 1

            Dim header_v4 As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowHeaderDiem.InsertCell(header_v4, rowSpan)
            header_v4.Text = "T4"
            header_v4.WidthF = DienTich / 3

            Dim value_v4 As XRTableCell = New DevExpress.XtraReports.UI.XRTableCell()
            rowDetail.InsertCell(value_v4, rowSpan)
            value_v4.DataBindings.Add("Text", Me.DataSource, "MS" & dtMon.Rows(index)("ID_mon"))
            value_v4.WidthF = DienTich / 3

            rowSpan += 1

            SoThuTu += 1
            colSpan += 1
		Next


		Ho_dem.DataBindings.Add("Text", Me.DataSource, "Ho_dem")
		Ten.DataBindings.Add("Text", Me.DataSource, "Ten")
		Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
		Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
		So_hoc_trinh.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh")
		So_hoc_trinh_tl.DataBindings.Add("Text", Me.DataSource, "So_hoc_trinh_tl")
		' For example, LamTron_Diem_TongHop = 2 builds the format {0:N2}.
		TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10", "{0:N" & LamTron_Diem_TongHop & "}")
		TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:N" & LamTron_Diem_TongHop & "}")
		TBCTL10.DataBindings.Add("Text", Me.DataSource, "TBCTL10", "{0:N" & LamTron_Diem_TongHop & "}")
		TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL", "{0:N" & LamTron_Diem_TongHop & "}")
		Xep_loai.DataBindings.Add("Text", Me.DataSource, "Xep_loai")

		' Only the first row is read; with no rows, the count labels keep their designer text.
		If dtTongHop.Rows.Count > 0 Then
			Xuat_sac.Text = dtTongHop.Rows(0)("Xuat_sac").ToString
			Gioi.Text = dtTongHop.Rows(0)("Gioi").ToString
			Kha.Text = dtTongHop.Rows(0)("Kha").ToString
			Trung_binh.Text = dtTongHop.Rows(0)("Trung_binh").ToString
			Yeu.Text = dtTongHop.Rows(0)("Yeu").ToString
			Kem.Text = dtTongHop.Rows(0)("Kem").ToString
		End If

    End Sub

    Private Sub Diem_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        Dim Diem As XRTableCell = TryCast(sender, XRTableCell)
        If Diem IsNot Nothing Then
            Dim val As String = Diem.Text
            ' Non-numeric or blank text is left as bound; numbers are rounded to one decimal with
            ' a comma as the decimal mark.
            If IsNumeric(val) Then
                Diem.Text = CDbl(val).ToString("n1")
                Diem.Text = Diem.Text.Replace(".", ",")
            End If
        End If

        ' This runs each time any ten-point cell prints; once the dots are commas, a repeat
        ' changes nothing.
        TBCHT10.Text = TBCHT10.Text.Replace(".", ",")
        TBCHT.Text = TBCHT.Text.Replace(".", ",")
        TBCTL10.Text = TBCTL10.Text.Replace(".", ",")
        TBCTL.Text = TBCTL.Text.Replace(".", ",")
    End Sub

    Private Sub rptIXLAVIO_BangDiemTongKetHocTap_HocKy_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint

    End Sub
End Class
End Namespace
