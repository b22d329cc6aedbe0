' Builds a printable report of every student's summary marks, with one column for each subject.
' The constructor fills the header and signature texts from ReportModel, keeps the subject table,
' sets the student table as the data source and then calls Binding, which relies on dtMon already
' being set. Binding adds subject columns to the left of three template cells, then binds the
' fixed student fields.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rpt_TallaTo_MARK_BangDiemTongHopToanKhoa
    ''' <summary>
    ''' Subject rows; each one becomes a column and supplies Ten_mon, So_hoc_trinh and ID_mon.
    ''' </summary>
    Dim dtMon As DataTable
    Public Sub New(ByVal dt As DataTable, ByVal _dtMon As DataTable, ByVal Ma_truong As String, ByVal Tieu_de2 As String)
        ' This call is required by the designer.
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1
        Tieu_de_chuc_danh2.Text = ReportModel.Tieu_de_chuc_danh2
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
        dtMon = _dtMon
        Me.Tieu_de2.Text = Tieu_de2.ToUpper()
        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        If Ma_truong = "ZALTERIA" Then
            XrTable4.HeightF = 23
        End If
        Call Binding()
    End Sub
    Private Sub Binding()
        ' The added one counts the template cell, so 9 subjects split the width into 10 shares.
        Dim sNoteMonCount As Integer = dtMon.Rows.Count + 1
        ' Beyond 40 shares the page turns to A3 landscape and the three template cells widen to
        ' 1320.
        If sNoteMonCount > 40 Then
            Me.PaperKind = PaperKind.A3Rotated
            HeadTen_mon.WidthF = 1320
            HeadSo_tin_chi.WidthF = 1320
            DataRow.WidthF = 1320
        End If

        ' Width is computed once, before any insertion; with 1320 and 50 shares, 26.4 becomes 26
        ' through CInt.
        Dim [with] As Single = HeadTen_mon.WidthF / sNoteMonCount

        Dim i As Integer
        ' The same subject index drives all three tables, so name, credit and mark cells stay
        ' aligned.
        For i = dtMon.Rows.Count - 1 To 0 Step -1
            XrTable3.InsertColumnToLeft(HeadTen_mon)
            HeadTen_mon.PreviousCell.Width = CInt([with])
            CType(HeadTen_mon.PreviousCell, XRLabel).Angle = 90
            CType(HeadTen_mon.PreviousCell, XRLabel).Text = CStr(dtMon.Rows(i).Item("Ten_mon"))

            XrTable5.InsertColumnToLeft(HeadSo_tin_chi)
            HeadSo_tin_chi.PreviousCell.Width = CInt([with])
            CType(HeadSo_tin_chi.PreviousCell, XRLabel).Text = CStr(dtMon.Rows(i).Item("So_hoc_trinh"))

            XrTable4.InsertColumnToLeft(DataRow)
            DataRow.PreviousCell.Width = CInt([with])
            ' Binds to a field named "M" plus ID_mon, so ID_mon 12 needs a column M12 in the
            ' student table.
            CType(DataRow.PreviousCell, XRLabel).DataBindings.Add("Text", Me.DataSource, CStr("M" & dtMon.Rows(i).Item("ID_mon")))
            CType(DataRow.PreviousCell, XRLabel).Multiline = True
        Next

        Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Ngay_sinh.DataBindings.Add("Text", Me.DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        TBCHT10.DataBindings.Add("Text", Me.DataSource, "TBCHT10")
        Xep_hang.DataBindings.Add("Text", Me.DataSource, "Xep_hang")
        So_mon_no.DataBindings.Add("Text", Me.DataSource, "So_mon_no")
        ' The template cell keeps the last position and shows Ten_mon_no.
        DataRow.DataBindings.Add("Text", Me.DataSource, "Ten_mon_no")

    End Sub
End Class
End Namespace
