' Builds a DevExpress report of student changes by cohort, whose columns are generated at run time
' for each cohort year from Tu_khoa to Den_khoa. The constructor binds the DataTable, fills the
' header labels, then widens four table rows: year headings, three sub-headings per year, detail
' cells and footer cells. Each generator splits a template cell's width among new cells inserted
' before it, and uses the template itself for the last column. Detail and footer cells bind to
' DataTable columns named from a year plus a suffix, so the table must contain those columns.
Imports DevExpress.XtraReports.UI

Namespace TorvoLor
Public Class rpThongKeBienDongSinhVien
    Sub New(ByVal dt As DataTable, ByVal Tieu_de_1 As String, ByVal Tu_khoa As Integer, ByVal Den_khoa As Integer)

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.
    Me.DataSource = dt

    Me.Tieu_de_1.Text = Tieu_de_1

    Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
    Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_ngay.Text = ReportModel.Tieu_de_noi_ki + ReportModel.GetReportDate()
        Draw_TieuDeKhoaHoc(Me.lbTieu_de_khoa_hoc, Tu_khoa, Den_khoa)
    Draw_TieuDeNamHoc(Me.lbTieu_de_nam_hoc, Tu_khoa, Den_khoa)
        Draw_Bin(dt, Me.lbGia_tri, Tu_khoa, Den_khoa)
        Draw_Footer(dt, Me.lblGiaTriFooter, Tu_khoa, Den_khoa)
  Binding()
End Sub


    Sub Binding()
    Ten_khoa.DataBindings.Add("Text", DataSource, "Ten_khoa")
        Ten_nganh.DataBindings.Add("Text", DataSource, "Ten_nganh")
        Z_dau_vao.DataBindings.Add("Text", DataSource, "Z_dau_vao")
        Z_hien_tai.DataBindings.Add("Text", DataSource, "Z_hien_tai")
        Z_thoi_hoc.DataBindings.Add("Text", DataSource, "Z_thoi_hoc")

        ' The T_ cells bind the same columns as the Z_ cells above.
        T_dau_vao.DataBindings.Add("Text", DataSource, "Z_dau_vao")
        T_hien_tai.DataBindings.Add("Text", DataSource, "Z_hien_tai")
        T_thoi_hoc.DataBindings.Add("Text", DataSource, "Z_thoi_hoc")

    End Sub
    ''' <summary>
    ''' Each earlier year is inserted at the template's index, which pushes the template right, so
    ''' years read in ascending order and the template shows Den_khoa. For 2018 to 2020 with a width
    ''' of 300, each new cell gets 100, 2018 and 2019 are inserted, and the template is set to 2020.
    ''' </summary>
    Private Sub Draw_TieuDeKhoaHoc(ByVal lbTieu_de_khoa_hoc As XRTableCell, ByVal Tu_khoa As Integer, ByVal Den_khoa As Integer)
    Dim div As Decimal = lbTieu_de_khoa_hoc.WidthF
        div = div / (Den_khoa - Tu_khoa + 1)
        For i = Tu_khoa To Den_khoa

            If i = Den_khoa Then
                lbTieu_de_khoa_hoc.Text = i
                Exit For
            End If

            Dim xcol As New XRTableCell
            xcol.Text = i

            Me.XrTableRow3.InsertCell(xcol, lbTieu_de_khoa_hoc.Index)
            xcol.WidthF = div

        Next

    End Sub
    ''' <summary>
    ''' Builds three sub-headings per year, chosen by i Mod 3 (1 Đầu vào, 2 Hiện tại, 0 Thôi học).
    ''' The last slot is always a Thôi học, so the template takes it.
    ''' </summary>
    Private Sub Draw_TieuDeNamHoc(ByVal lbTieu_de_nam_hoc As XRTableCell, ByVal Tu_khoa As Integer, ByVal Den_khoa As Integer)
    Dim div As Decimal = lbTieu_de_nam_hoc.WidthF
    Dim num As Integer = (Den_khoa - Tu_khoa + 1) * 3
        div = div / num
        For i = 1 To num

            If i = num Then
                lbTieu_de_nam_hoc.Text = "Thôi học"
                Exit For
            End If

            Dim xcol As New XRTableCell
            If i Mod 3 = 1 Then
                xcol.Text = "Đầu vào"
            ElseIf i Mod 3 = 2 Then
                xcol.Text = "Hiện tại"
            Else
                xcol.Text = "Thôi học"
            End If

            Me.XrTableRow1.InsertCell(xcol, lbTieu_de_nam_hoc.Index)
            xcol.WidthF = div

        Next

    End Sub
    ''' <summary>
    ''' Tu_khoa is passed ByVal, so advancing it after each thoi_hoc cell changes only the local
    ''' copy. For 2019 to 2020, the new cells bind 2019_dau_vao, 2019_hien_tai, 2019_thoi_hoc,
    ''' 2020_dau_vao and 2020_hien_tai, and the template binds 2020_thoi_hoc.
    ''' </summary>
    Private Sub Draw_Bin(ByVal dt As DataTable, ByVal Ten_Cot As XRTableCell, ByVal Tu_khoa As Integer, ByVal Den_khoa As Integer)
        Dim div As Decimal = Ten_Cot.WidthF
        Dim num As Integer = (Den_khoa - Tu_khoa + 1) * 3
        div = div / num
        For i = 1 To num

            If i = num Then
                Ten_Cot.Name = Den_khoa & "_thoi_hoc"
                Ten_Cot.DataBindings.Add("Text", DataSource, Ten_Cot.Name)
                Exit For
            End If

            Dim xcol As New XRTableCell
            If i Mod 3 = 1 Then
                xcol.Name = Tu_khoa & "_dau_vao"
            ElseIf i Mod 3 = 2 Then
                xcol.Name = Tu_khoa & "_hien_tai"
            Else
                xcol.Name = Tu_khoa & "_thoi_hoc"
                Tu_khoa = Tu_khoa + 1
            End If

            Me.XrTableRow2.InsertCell(xcol, Ten_Cot.Index)
            xcol.DataBindings.Add("Text", DataSource, xcol.Name)
            xcol.WidthF = div

        Next

    End Sub

    ''' <summary>
    ''' Each footer cell carries the detail cell's name plus a trailing T, which keeps the two names
    ''' apart. Stripping the T gives back the DataTable column to bind, so 2019_dau_vaoT binds
    ''' 2019_dau_vao.
    ''' </summary>
    Private Sub Draw_Footer(ByVal dt As DataTable, ByVal Ten_Cot As XRTableCell, ByVal Tu_khoa As Integer, ByVal Den_khoa As Integer)
        Dim div As Decimal = Ten_Cot.WidthF
        Dim num As Integer = (Den_khoa - Tu_khoa + 1) * 3
        div = div / num
        For i = 1 To num

            If i = num Then
                Ten_Cot.Name = Den_khoa & "_thoi_hocT"
                Dim n = Ten_Cot.Name.Substring(0, Ten_Cot.Name.Length() - 1)
                Ten_Cot.DataBindings.Add("Text", DataSource, n)
                SetFunciton(Ten_Cot)
                Exit For
            End If

            Dim xcol As New XRTableCell
            If i Mod 3 = 1 Then
                xcol.Name = Tu_khoa & "_dau_vaoT"
            ElseIf i Mod 3 = 2 Then
                xcol.Name = Tu_khoa & "_hien_taiT"
            Else
                xcol.Name = Tu_khoa & "_thoi_hocT"
                Tu_khoa = Tu_khoa + 1
            End If
            Dim m = xcol.Name.Substring(0, xcol.Name.Length - 1)
            Me.XrTableRow4.InsertCell(xcol, Ten_Cot.Index)
            xcol.DataBindings.Add("Text", DataSource, m)
            SetFunciton(xcol)
            xcol.WidthF = div

        Next

    End Sub

    ''' <summary>
    ''' Sets Func to Sum and Running to Report, so the cell shows the bound column's total over
    ''' every row of the report.
    ''' </summary>
    Public Sub SetFunciton(ByVal label As XRTableCell)
        Dim xrSum1 As XRSummary = New XRSummary()
        xrSum1.Func = SummaryFunc.Sum
        xrSum1.Running = SummaryRunning.Report
        label.Summary = xrSum1

    End Sub


End Class
End Namespace
