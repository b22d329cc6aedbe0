' Builds a DevExpress grade-sheet report from a caller-supplied DataTable, one detail row per
' student, grouped by the Ten_lop field. The constructor assigns the data source and header texts,
' then Bindings attaches fields. While each row prints, a BeforePrint handler averages that row's
' KT1–KT5 cell texts into TBCBP.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Namespace TorvoLor
Public Class rptBangDiemHocPhan_LopTinChi
    Public Sub New(ByVal dt As DataTable)
        InitializeComponent()
        Me.DataSource = dt
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban
        ' Must follow the DataSource assignment, because each binding added in Bindings takes the
        ' current DataSource.
        Bindings()
        Ngay_in.Text = ReportModel.Ngay_in()
    End Sub

    Private Sub Bindings()
        GroupHeader1.GroupFields.Add(New GroupField("Ten_lop"))
        ' Bracketed names are field placeholders that the report fills from the current record.
        HocKy_NamHoc.Text = "Học kỳ [Hoc_ky] - Năm học [Nam_hoc]"
        Ten_mon.Text = "[Ten_mon] ([Ky_hieu]) - [Ten_lop_hp]"
        Ho_ten_can_bo.Text = "[Ho_ten] [Ma_cb]"
        So_tin_chi.Text = "Số tín chỉ: [So_tin_chi]"
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_dem.DataBindings.Add("Text", DataSource, "Ho_dem")
        Ten.DataBindings.Add("Text", DataSource, "Ten")
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        KT1.DataBindings.Add("Text", DataSource, "KT1")
        KT2.DataBindings.Add("Text", DataSource, "KT2")
        KT3.DataBindings.Add("Text", DataSource, "KT3")
        KT4.DataBindings.Add("Text", DataSource, "KT4")
        KT5.DataBindings.Add("Text", DataSource, "KT5")

    End Sub
    Private Sub TBCBP_BeforePrint(sender As Object, e As PrintEventArgs) Handles TBCBP.BeforePrint
        ' Empty cells add 0 to the total and are left out of the count. For example, KT1=7, KT2=8
        ' and the rest empty give Total 15 and Total_Count 2.
        Dim Total As Double = CDbl(IIf(KT1.Text <> "", KT1.Text, 0)) + CDbl(IIf(KT2.Text <> "", KT2.Text, 0)) + CDbl(IIf(KT3.Text <> "", KT3.Text, 0)) + CDbl(IIf(KT4.Text <> "", KT4.Text, 0)) + CDbl(IIf(KT5.Text <> "", KT5.Text, 0))
        Dim Total_Count As Integer = IIf(KT1.Text <> "", 1, 0) + IIf(KT2.Text <> "", 1, 0) + IIf(KT3.Text <> "", 1, 0) + IIf(KT4.Text <> "", 1, 0) + IIf(KT5.Text <> "", 1, 0)
        ' A zero total, whether from all-empty cells or all-zero marks, leaves the average blank
        ' and never divides by a zero count.
        If Total > 0 Then
            ' This gives 15/2 = 7.5. Midpoints round away from zero to one decimal, so 7.25
            ' becomes 7.3.
            TBCBP.Text = Math.Round(Total / Total_Count, 1, MidpointRounding.AwayFromZero)
        Else
            TBCBP.Text = ""
        End If

    End Sub
End Class
End Namespace
