' Builds a grouped DevExpress print report from a DataTable. Rows are grouped first by the Khoa
' column and then by LoaiTN, and each detail row shows counts and percentage columns. The
' constructor fills the header captions, sets the data source and then binds the cells.
' BeforePrint handlers on the count cells add each printed value into class-level sums. The
' GroupFooter1 handler turns those sums into totals and rounded percentages, then zeroes them so
' the next group starts from zero.
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptBELTAREXXetTN
    ''' <summary>
    ''' Running sums for the current group, one per count column. The detail BeforePrint handlers
    ''' add to them, and the GroupFooter1 handler reads them and then zeroes them.
    ''' </summary>
    Dim sTongSV As Integer = 0
    Dim sDuDk As Integer = 0
    Dim sKduDK As Integer = 0
    Dim sGioi As Integer = 0
    Dim sXS As Integer = 0
    Dim sKha As Integer = 0
    Dim sTB As Integer = 0


    ''' <summary>
    ''' dt must carry every column named in Binding. Tieu_de1 becomes the report title text.
    ''' </summary>
    Public Sub New(dt As DataTable, Tieu_de1 As String)

        MyBase.New()
        InitializeComponent()
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
        Tieu_de_nguoi_ki4.Text = ReportModel.Tieu_de_nguoi_ki4
        ' The data source is set before Binding runs, because every binding there passes
        ' Me.DataSource.
        Me.DataSource = dt
        ' The signing line appends today's day, month and year, each read separately from
        ' DateTime.Now, to the place name from ReportModel.
        Tieu_de_noi_ky.Text = ReportModel.Tieu_de_noi_ki + ", ngày " + DateTime.Now.Day.ToString + " tháng " + DateTime.Now.Month.ToString + " năm " + DateTime.Now.Year.ToString
        Me.Tieu_de1.Text = Tieu_de1
        Call Binding()

    End Sub
    Private Sub Binding()
        ' This is the outer grouping on Khoa; GroupHeader2 below adds an inner grouping on LoaiTN.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa"))

        ' The LoaiTN cell shows the Khoa column, and the KhoaHoc cell shows the LoaiTN column; the
        ' cell names and column names do not match.
        Me.LoaiTN.DataBindings.Add("Text", Me.DataSource, "Khoa")

        Me.GroupHeader2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("LoaiTN"))

        Me.KhoaHoc.DataBindings.Add("Text", Me.DataSource, "LoaiTN")

        Me.KhoaTS.DataBindings.Add("Text", Me.DataSource, "Khoa")
        Me.ChuyenNganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.TongSV.DataBindings.Add("Text", Me.DataSource, "TongSV")
        Me.TongSVXetCacDot.DataBindings.Add("Text", Me.DataSource, "TongSVTN")
        Me.TiLeTN.DataBindings.Add("Text", Me.DataSource, "")
        Me.HoanTN.DataBindings.Add("Text", Me.DataSource, "HoanXetTN")
        Me.DuDK.DataBindings.Add("Text", Me.DataSource, "DuDK")
        Me.DuDKTiLe.DataBindings.Add("Text", Me.DataSource, "TiLeDuDK")
        Me.KDuDK.DataBindings.Add("Text", Me.DataSource, "KDuDK")
        Me.KDuDKTiLe.DataBindings.Add("Text", Me.DataSource, "TiLeKDuDK")
        ' XS, Gioi, Kha and TB read columns literally named 1, 2, 3 and 4.
        Me.XS.DataBindings.Add("Text", Me.DataSource, "1")
        Me.TiLeXS.DataBindings.Add("Text", Me.DataSource, "TiLeXS")
        Me.Gioi.DataBindings.Add("Text", Me.DataSource, "2")
        Me.TiLeGioi.DataBindings.Add("Text", Me.DataSource, "TiLeGioi")
        Me.Kha.DataBindings.Add("Text", Me.DataSource, "3")
        Me.TiLeKha.DataBindings.Add("Text", Me.DataSource, "TiLeKha")
        Me.TB.DataBindings.Add("Text", Me.DataSource, "4")
        Me.TiLeTB.DataBindings.Add("Text", Me.DataSource, "TiLeTB")

        Me.TongSVXetTN.DataBindings.Add("Text", Me.DataSource, "TongSV")
        Me.KhoaTS.DataBindings.Add("Text", Me.DataSource, "Khoa")
    End Sub
    ''' <summary>
    ''' Phan tram
    ''' </summary>
    Private Sub DuDKTiLe_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles DuDKTiLe.BeforePrint
        ' Adds a percent sign to the bound value at print time. The same pattern repeats for each
        ' ratio cell below.
        DuDKTiLe.Text += "%"
    End Sub

    Private Sub KDuDKTiLe_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles KDuDKTiLe.BeforePrint
        KDuDKTiLe.Text += "%"
    End Sub
    Private Sub TiLeXS_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TiLeXS.BeforePrint
        TiLeXS.Text += "%"
    End Sub

    Private Sub TiLeGioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TiLeGioi.BeforePrint
        TiLeGioi.Text += "%"
    End Sub

    Private Sub TiLeKha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TiLeKha.BeforePrint
        TiLeKha.Text += "%"
    End Sub

    Private Sub TiLeTB_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TiLeTB.BeforePrint
        TiLeTB.Text += "%"
    End Sub


    Private Sub TongSV_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TongSV.BeforePrint
        ' IsNumeric guards Convert.ToInt32, so an empty or non-numeric cell adds nothing to the
        ' group sum. The same check repeats for each count cell below.
        If IsNumeric(TongSV.Text) Then
            sTongSV += Convert.ToInt32(TongSV.Text)
        End If

    End Sub
    Private Sub DuDK_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles DuDK.BeforePrint
        If IsNumeric(DuDK.Text) Then
            sDuDk += Convert.ToInt32(DuDK.Text)
        End If

    End Sub

    Private Sub KDuDK_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles KDuDK.BeforePrint
        If IsNumeric(KDuDK.Text) Then
            sKduDK += Convert.ToInt32(KDuDK.Text)
        End If

    End Sub
    Private Sub XS_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XS.BeforePrint
        If IsNumeric(XS.Text) Then
            sXS += Convert.ToInt32(XS.Text)
        End If

    End Sub
    Private Sub Gioi_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Gioi.BeforePrint
        If IsNumeric(Gioi.Text) Then
            sGioi += Convert.ToInt32(Gioi.Text)
        End If

    End Sub

    Private Sub Kha_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Kha.BeforePrint
        If IsNumeric(Kha.Text) Then
            sKha += Convert.ToInt32(Kha.Text)
        End If

    End Sub
    Private Sub TB_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles TB.BeforePrint
        If IsNumeric(TB.Text) Then
            sTB += Convert.ToInt32(TB.Text)
        End If

    End Sub
    Private Sub GroupFooter1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        ' This runs after the group's detail rows have printed, so the sums cover only that group.
        ' HoanTNGr is always shown as 0.
        Me.TongSVGr.Text = sTongSV.ToString()
        Me.HoanTNGr.Text = "0"
        Me.TongSVXetTNGr.Text = sTongSV.ToString()

        Me.DuDKGr.Text = sDuDk.ToString()
        ' VB's / operator divides as Double before Math.Round. For example, 45 of 60 gives 0.75 *
        ' 100 = 75, shown as 75%.
        Me.DuDKTiLeGr.Text = Math.Round((sDuDk / sTongSV) * 100).ToString() + "%"
        Me.KDuDKGr.Text = sKduDK.ToString()
        Me.KDuDKTiLeGr.Text = Math.Round((sKduDK / sTongSV) * 100).ToString() + "%"
        ' Grade counts and shares are written only when at least one row counted as DuDK, because
        ' their shares divide by sDuDk. For example, 7 of 45 gives 15.56, which rounds to 16%.
        If sDuDk > 0 Then
            Me.XSGr.Text = sXS.ToString()
            Me.TiLeXSGr.Text = Math.Round((sXS / sDuDk) * 100).ToString + "%"
            Me.GioiGr.Text = sGioi.ToString()
            Me.TiLeGioiGr.Text = Math.Round((sGioi / sDuDk) * 100).ToString + "%"
            Me.KhaGr.Text = sKha.ToString()
            Me.TiLeKhaGr.Text = Math.Round((sKha / sDuDk) * 100).ToString + "%"
            Me.TBGr.Text = sTB.ToString()
            Me.TiLeTBGr.Text = Math.Round((sTB / sDuDk) * 100).ToString + "%"
        End If
        ' Zeroing every sum here lets the next group accumulate from nothing.
        sTongSV = 0
        sDuDk = 0
        sKduDK = 0
        sGioi = 0
        sXS = 0
        sKha = 0
        sTB = 0

    End Sub


End Class
End Namespace
