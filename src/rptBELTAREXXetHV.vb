' Prints a student progress report from a DataTable. The constructor fills the header texts,
' stores the cohort range, term and school year, then binds the detail controls to named columns.
' While detail rows print, each numeric control's BeforePrint adds its text into a class-level
' counter, and the report's own BeforePrint zeroes those counters first. The group footer copies
' the counters into its labels and works out percentages of the student total. The notes control
' builds sentences from the same counters, so the results depend on the detail rows printing
' before the footer and notes.
Namespace TorvoLor
Partial Public Class rptBELTAREXXetHV
    ''' <summary>
    ''' Running sums are filled by the control handlers below and read by the footer and notes. They
    ''' are reset only when the whole report starts printing, not at each group, so a later group
    ''' footer shows sums over every row printed so far.
    ''' </summary>
    Dim sTongSV As Integer = 0
    Dim sTongSVThoiHoc As Integer = 0
    Dim sTongSVCanhBao As Integer = 0
    Dim sTongSVTiepTuc As Integer = 0
    Dim sTongSVThoiHocKyTruoc As Integer = 0
    Dim sTongSVCanhBaoKyTruoc As Integer = 0
    ''' <summary>
    ''' Cohort range, term and year come from the constructor and are used only to build the heading
    ''' and note texts.
    ''' </summary>
    Dim mTu_khoa As Integer = 0
    Dim mDen_khoa As Integer = 0
    Dim mHoc_ky As Integer = 0
    Dim mNam_hoc As String = ""
    ''' <summary>
    ''' Zeroes the sums so that printing the report again does not add onto the last run's totals.
    ''' </summary>
    Private Sub rptBELTAREXXetHV_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        sTongSV = 0
        sTongSVThoiHoc = 0
        sTongSVCanhBao = 0
        sTongSVTiepTuc = 0
        sTongSVThoiHocKyTruoc = 0
        sTongSVCanhBaoKyTruoc = 0
    End Sub

    Private Sub TongSVThoiHocKyTruoc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TongSVThoiHocKyTruoc.BeforePrint
        ' Bound text that is empty or not numeric, such as a null cell, adds nothing instead of
        ' failing the conversion.
        If IsNumeric(TongSVThoiHocKyTruoc.Text) Then
            sTongSVThoiHocKyTruoc += Convert.ToInt32(TongSVThoiHocKyTruoc.Text)
        End If
    End Sub

    Private Sub TongSVCanhBaoKyTruoc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TongSVCanhBaoKyTruoc.BeforePrint
        If IsNumeric(TongSVCanhBaoKyTruoc.Text) Then
            sTongSVCanhBaoKyTruoc += Convert.ToInt32(TongSVCanhBaoKyTruoc.Text)
        End If
    End Sub

    Private Sub SLThoiHoc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles SLThoiHoc.BeforePrint
        If IsNumeric(SLThoiHoc.Text) Then
            sTongSVThoiHoc += Convert.ToInt32(SLThoiHoc.Text)
        End If
    End Sub

    Private Sub SLCanhBao_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles SLCanhBao.BeforePrint
        If IsNumeric(SLCanhBao.Text) Then
            sTongSVCanhBao += Convert.ToInt32(SLCanhBao.Text)
        End If
    End Sub

    Private Sub SLTiepTuc_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles SLTiepTuc.BeforePrint
        If IsNumeric(SLTiepTuc.Text) Then
            sTongSVTiepTuc += Convert.ToInt32(SLTiepTuc.Text)
        End If
    End Sub

    Private Sub GroupFooter1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint
        TongSVThoiHocKyTruoc_Gr.Text = sTongSVThoiHocKyTruoc.ToString
        TongSVCanhBaoKyTruoc_Gr.Text = sTongSVCanhBaoKyTruoc.ToString
        ' sTongSV is summed from TongSVConLai, which is bound to column TongSV; TongSoSV is bound
        ' to the same column but is not summed.
        TongSVConLai_Gr.Text = sTongSV.ToString
        SLThoiHoc_Gr.Text = sTongSVThoiHoc.ToString
        ' Integer / Integer gives a Double here, so 3 of 40 students shows 7.5. When sTongSV is 0,
        ' the rate shows 0.
        TyLeThoiHoc_Gr.Text = If(sTongSV = 0, 0, Math.Round(sTongSVThoiHoc / sTongSV * 100, 2))
        SLCanhBao_Gr.Text = sTongSVCanhBao.ToString
        TyLeCanhBao_Gr.Text = If(sTongSV = 0, 0, Math.Round(sTongSVCanhBao / sTongSV * 100, 2))
        SLTiepTuc_Gr.Text = sTongSVTiepTuc.ToString
        TyLeTiepTuc_Gr.Text = If(sTongSV = 0, 0, Math.Round(sTongSVTiepTuc / sTongSV * 100, 2))
        TongSVTiepTuc_Gr.Text = sTongSVTiepTuc.ToString
        TongSoSV_Gr.Text = sTongSV.ToString
        ' Repeats the continuing rate, so with 30 continuing of 40 students both TyLeTiepTuc_Gr
        ' and TyLe_Gr show 75.
        TyLe_Gr.Text = If(sTongSV = 0, 0, Math.Round(sTongSVTiepTuc / sTongSV * 100, 2))
    End Sub

    Private Sub GhiChu1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles GhiChu1.BeforePrint
        ' Reads the counters at the moment this control prints, so the counts are complete only if
        ' it prints after all detail rows.
        GhiChu1.Text = "1. Buộc thôi học đối với sinh viên từ khóa " & Me.mTu_khoa & " đến khóa " & Me.mDen_khoa & " : " & Me.sTongSVThoiHoc & " sinh viên từ học kỳ " & Me.mHoc_ky & " năm học " & Me.mNam_hoc
        GhiChu2.Text = "2. Cảnh báo học tập: " & Me.sTongSVCanhBao & " sinh viên cảnh báo trong học kỳ " & Me.mHoc_ky & " năm học " & Me.mNam_hoc
    End Sub

    Private Sub TongSVConLai_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles TongSVConLai.BeforePrint
        If IsNumeric(TongSVConLai.Text) Then
            sTongSV += Convert.ToInt32(TongSVConLai.Text)
        End If
    End Sub

    Public Sub New(ByVal dt As DataTable, ByVal TieuDe1 As String, ByVal TieuDe2 As String, ByVal Tu_khoa As Integer, ByVal Den_khoa As String, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
        ' This call is required by the designer.
        InitializeComponent()
        With Me
            Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
            Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
            Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1
            Tieu_de_nguoi_ki2.Text = ReportModel.Tieu_de_nguoi_ki2
            Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3
            Tieu_de1.Text = TieuDe1
            Tieu_de2.Text = TieuDe2
            mTu_khoa = Tu_khoa
            ' The String argument is converted to Integer when it is assigned to this field.
            mDen_khoa = Den_khoa
            mHoc_ky = Hoc_ky
            mNam_hoc = Nam_hoc
            TieuDe3.Text = "II/ Số lượng sinh viên được học tiếp, cảnh báo học tập, thôi học từ khóa " & Me.mTu_khoa & " đến khóa " & Me.mDen_khoa & ":"

            ' DataSource must be set before Binding runs, because Binding passes Me.DataSource to
            ' every binding.
            .DataSource = dt
        End With
        Me.Binding()


    End Sub
    Private Sub Binding()
        ' Each control's Text is bound to a column of the DataTable by name, so these column names
        ' must match those in dt. The numeric controls bound here feed the BeforePrint handlers
        ' above, which sum their text.
        Me.Khoa_TS.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Me.Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Me.TongSVThoiHocKyTruoc.DataBindings.Add("Text", Me.DataSource, "ThoiHocKyTruoc")
        Me.TongSVCanhBaoKyTruoc.DataBindings.Add("Text", Me.DataSource, "CanhBaoKyTruoc")
        Me.TongSVConLai.DataBindings.Add("Text", Me.DataSource, "TongSV")
        Me.SLThoiHoc.DataBindings.Add("Text", Me.DataSource, "TongSVThoiHoc")
        Me.TyLeThoiHoc.DataBindings.Add("Text", Me.DataSource, "Ti_le1")
        Me.SLCanhBao.DataBindings.Add("Text", Me.DataSource, "TongSVCanhBao")
        Me.TyLeCanhBao.DataBindings.Add("Text", Me.DataSource, "Ti_le2")
        Me.SLTiepTuc.DataBindings.Add("Text", Me.DataSource, "TongSVTiepTuc")
        Me.TyLeTiepTuc.DataBindings.Add("Text", Me.DataSource, "Ti_le3")
        Me.TongSVTiepTuc.DataBindings.Add("Text", Me.DataSource, "TongSVTiepTuc")
        Me.TongSoSV.DataBindings.Add("Text", Me.DataSource, "TongSV")
        Me.TyLe.DataBindings.Add("Text", Me.DataSource, "Ti_le3")

    End Sub
End Class
End Namespace
