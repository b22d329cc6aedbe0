' Builds a tabular report whose fixed header texts come from constructor strings and whose score
' columns are created at run time from two optional DataViews. The constructor fills the title
' labels and stores the views. binding must then be called once, after DataSource is set, because
' it binds against the DataSource it finds at that moment. For each view row it lays out one
' header label and one bound data label, in two separate column groups, and then binds the fixed
' per-row fields. During printing, the report-level BeforePrint resets a counter that each Detail
' print increments to number the rows.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports TorvoLor.ReportModel

Namespace TorvoLor
Public Class rpt_ALTELOR_MARK_BangDiemTongHopMonHoc_0LTTH
    ''' <summary>
    ''' Row number shown in the TT cell. It is reset to 0 each time the report starts printing.
    ''' </summary>
    Dim count As Integer = 0
    ''' <summary>
    ''' Each row of these views describes one dynamic column: Ky_hieu is both its header text and
    ''' the DataSource field it shows, and Chuyen_can must hold a value convertible to Boolean. They
    ''' are set only by the constructor and read only by binding.
    ''' </summary>
    Private dvTP, dvTPT As DataView
    ''' <summary>
    ''' The two view parameters default to Nothing, and binding treats a Nothing view the same as an
    ''' empty one, creating no columns for that group.
    ''' </summary>
    Public Sub New(ByVal Tieu_de_ten_bo As String, ByVal Tieu_de_ten_truong As String, ByVal Tieu_de_phong_ban As String, ByVal Tieu_de_chuc_danh1 As String, ByVal Tieu_de_chuc_danh2 As String, ByVal Tieu_de_chuc_danh3 As String, ByVal Tieu_de_chuc_danh4 As String, ByVal Tieu_de_nguoi_ky1 As String, ByVal Tieu_de_nguoi_ky2 As String, ByVal Tieu_de_nguoi_ky3 As String, ByVal Tieu_de_nguoi_ky4 As String, ByVal Tieu_de_noi_ky As String, Optional ByVal Tieu_de1 As String = "", Optional ByVal Tieu_de2 As String = "", Optional ByVal Tieu_de3 As String = "", Optional ByVal Tieu_de4 As String = "", Optional ByVal Tieu_de5 As String = "", Optional ByVal Tieu_de6 As String = "", Optional ByVal Tieu_de7 As String = "", Optional ByVal dvColTP As DataView = Nothing, Optional ByVal dvColTPT As DataView = Nothing)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.Tieu_de_ten_bo.Text = Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = Tieu_de_ten_truong
        Me.Tieu_de_chuc_danh3.Text = Tieu_de_chuc_danh3
        ' The department label is filled from Tieu_de7, upper-cased, not from the
        ' Tieu_de_phong_ban argument.
        Me.Tieu_de_phong_ban.Text = Tieu_de7.ToUpper
        Me.Tieu_de1.Text = Tieu_de1
        Me.Tieu_de2.Text = Tieu_de2
        Me.Tieu_de3.Text = Tieu_de3
        Me.Tieu_de4.Text = Tieu_de4
        Me.Tieu_de5.Text = Tieu_de5
        Me.Tieu_de6.Text = Tieu_de6
        Me.Tieu_de_noi_ky.Text = Tieu_de_noi_ky
        ' The date text is computed once here, so a report object that is reused keeps the date
        ' from when it was constructed.
        Tieu_de_ngay_ky.Text = GetReportDate()
        ' Add any initialization after the InitializeComponent() call.
        dvTP = dvColTP
        dvTPT = dvColTPT
    End Sub
    ''' <summary>
    ''' Adds controls and bindings without removing earlier ones, so calling it a second time
    ''' duplicates every dynamic column and every fixed binding.
    ''' </summary>
    Public Sub binding()
        Dim ColsTP As Integer = 0
        If Not dvTP Is Nothing Then
            ColsTP = dvTP.Count
        End If
        If ColsTP > 0 Then
            ' TP
            If ColsTP >= 1 Then
                ' Splits the header container evenly. For example, a FootLabel 300 wide with 4
                ' view rows gives x = 75, so the labels start at 0, 75, 150 and 225.
                Dim x As Double = CDbl(Me.FootLabel.WidthF) / ColsTP

                For i As Integer = 1 To ColsTP
                    Dim lbl As New DevExpress.XtraReports.UI.XRLabel
                    ' CBool throws InvalidCastException if Chuyen_can is DBNull, so every row must
                    ' carry a value here.
                    If CBool(dvTP(i - 1).Row("Chuyen_can")) Then
                        lbl.Text = dvTP(i - 1).Row("Ky_hieu")

                        lbl.WidthF = x
                        lbl.HeightF = Me.FootLabel.HeightF
                        ' The left edge is rounded to a whole unit while the width stays
                        ' fractional. With x = 33.33 the labels start at 0, 33 and 67, because
                        ' CInt(66.67) is 67, so neighbours can overlap or leave a gap of under one
                        ' unit.
                        Dim p As New System.Drawing.Point(CInt((i - 1) * x), 0)
                        lbl.LocationF = p

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        lbl.Borders = BorderSide.Right
                        ' Every column except the last gets a right border as a divider.
                        If i = ColsTP Then lbl.Borders = BorderSide.None
                        Me.FootLabel.Controls.Add(lbl)
                    Else
                        lbl.Text = dvTP(i - 1).Row("Ky_hieu")

                        lbl.WidthF = x
                        lbl.HeightF = Me.FootLabel.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * x), 0)
                        lbl.LocationF = p

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        lbl.Borders = BorderSide.Right
                        If i = ColsTP Then lbl.Borders = BorderSide.None
                        Me.FootLabel.Controls.Add(lbl)
                    End If
                    lbl.Angle = 0.0

                Next
                ' Data labels are sized from DataRow, not FootLabel, so header and data columns
                ' line up only when both containers share the same width.
                Dim y As Double = CDbl(Me.DataRow.WidthF) / ColsTP
                For i As Integer = 1 To ColsTP
                    Dim lbl As New DevExpress.XtraReports.UI.XRLabel

                    If CBool(dvTP(i - 1).Row("Chuyen_can")) Then
                        lbl.WidthF = y
                        lbl.HeightF = Me.DataRow.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * y), 0)
                        lbl.LocationF = p

                        lbl.Borders = BorderSide.Right
                        If i = ColsTP Then lbl.Borders = BorderSide.None
                        ' Binds to the DataSource field whose name is this row's Ky_hieu,
                        ' formatted with one decimal place. If DataSource has no such field, the
                        ' binding has nothing to show.
                        lbl.DataBindings.Add("Text", DataSource, CStr(dvTP(i - 1).Row("Ky_hieu")), "{0:n1}")

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        Me.DataRow.Controls.Add(lbl)
                    Else
                        lbl.WidthF = y
                        lbl.HeightF = Me.DataRow.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * y), 0)
                        lbl.LocationF = p

                        lbl.Borders = BorderSide.Right
                        If i = ColsTP Then lbl.Borders = BorderSide.None
                        lbl.DataBindings.Add("Text", DataSource, CStr(dvTP(i - 1).Row("Ky_hieu")), "{0:n1}")

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        Me.DataRow.Controls.Add(lbl)
                    End If

                Next
            End If
        End If

        ' TPT
        Dim ColsTPT As Integer = 0
        ' The second group repeats the same layout inside FootLabelThi and DataRowThi, sized
        ' independently from the first group by its own column count.
        If Not dvTPT Is Nothing Then
            ColsTPT = dvTPT.Count
        End If
        If ColsTPT > 0 Then

            If ColsTPT >= 1 Then
                Dim x As Double = CDbl(Me.FootLabelThi.WidthF) / ColsTPT

                For i As Integer = 1 To ColsTPT
                    Dim lbl As New DevExpress.XtraReports.UI.XRLabel

                    If CBool(dvTPT(i - 1).Row("Chuyen_can")) Then
                        lbl.Text = dvTPT(i - 1).Row("Ky_hieu")

                        lbl.WidthF = x
                        lbl.HeightF = Me.FootLabelThi.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * x), 0)
                        lbl.LocationF = p

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        lbl.Borders = BorderSide.Right
                        If i = ColsTPT Then lbl.Borders = BorderSide.None
                        Me.FootLabelThi.Controls.Add(lbl)
                    Else
                        lbl.Text = dvTPT(i - 1).Row("Ky_hieu")

                        lbl.WidthF = x
                        lbl.HeightF = Me.FootLabelThi.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * x), 0)
                        lbl.LocationF = p

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        lbl.Borders = BorderSide.Right
                        If i = ColsTPT Then lbl.Borders = BorderSide.None
                        Me.FootLabelThi.Controls.Add(lbl)
                    End If
                    lbl.Angle = 0.0

                Next
                Dim y As Double = CDbl(Me.DataRowThi.WidthF) / ColsTPT
                For i As Integer = 1 To ColsTPT
                    Dim lbl As New DevExpress.XtraReports.UI.XRLabel
                    If CBool(dvTPT(i - 1).Row("Chuyen_can")) Then
                        lbl.WidthF = y
                        lbl.HeightF = Me.DataRowThi.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * y), 0)
                        lbl.LocationF = p

                        lbl.Borders = BorderSide.Right
                        If i = ColsTPT Then lbl.Borders = BorderSide.None
                        lbl.DataBindings.Add("Text", DataSource, CStr(dvTPT(i - 1).Row("Ky_hieu")), "{0:n1}")

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        Me.DataRowThi.Controls.Add(lbl)
                    Else
                        lbl.WidthF = y
                        lbl.HeightF = Me.DataRowThi.HeightF
                        Dim p As New System.Drawing.Point(CInt((i - 1) * y), 0)
                        lbl.LocationF = p

                        lbl.Borders = BorderSide.Right
                        If i = ColsTPT Then lbl.Borders = BorderSide.None
                        lbl.DataBindings.Add("Text", DataSource, CStr(dvTPT(i - 1).Row("Ky_hieu")), "{0:n1}")

                        lbl.TextAlignment = TextAlignment.MiddleCenter
                        Me.DataRowThi.Controls.Add(lbl)
                    End If

                Next
            End If
        End If
        ' These fixed fields are bound whether or not any dynamic columns were created.
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        ' The average is shown with one decimal place, matching the dynamic score columns.
        TBCMH.DataBindings.Add("Text", DataSource, "TBCMH", "{0:n1}")
        Ghi_chu.DataBindings.Add("Text", DataSource, "Ghi_chu")


    End Sub
    Private Sub Report_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        ' Resetting here makes each new print or preview pass number rows from 1 again, instead of
        ' continuing from the previous pass.
        count = 0
    End Sub
    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        ' Runs once per Detail band print, so TT shows 1, 2, 3 and so on in print order. TT.Text
        ' takes the Integer through implicit conversion to String.
        count += 1
        TT.Text = count
    End Sub

End Class
End Namespace
