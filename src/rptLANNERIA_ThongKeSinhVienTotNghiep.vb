' Builds a graduation statistics report from a DataTable, grouped by the Khoa_hoc column. The
' constructor fills the header and signature captions from ReportModel for the XetTotNghiep
' function, then Binding connects each label to a column of the same table. While the report
' prints, BeforePrint handlers on the group cells copy their bound counts into shared integer
' fields. The percentage cells then divide those fields to show rates rounded to one decimal
' place. The counters are reset when the group's course label prints, so they hold values for one
' course group at a time.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace TorvoLor
Public Class rptLANNERIA_ThongKeSinhVienTotNghiep

    Sub New(dt As DataTable)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.DataSource = dt
        Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_ngay_ki.Text = ReportModel.Tieu_de_ngay_ki()

        Tieu_de_chuc_danh1.Text = ReportModel.Tieu_de_chuc_danh1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki1.Text = ReportModel.Tieu_de_nguoi_ki1(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh4.Text = ReportModel.Tieu_de_chuc_danh4(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_chuc_danh3.Text = ReportModel.Tieu_de_chuc_danh3(EnumNConst.ChucNang.XetTotNghiep)
        Tieu_de_nguoi_ki3.Text = ReportModel.Tieu_de_nguoi_ki3(EnumNConst.ChucNang.XetTotNghiep)

        ' The designer's default title is replaced only when ReportModel returns a non-empty title
        ' for this function.
        If ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep) <> "" Then
            Tieu_de1.Text = ReportModel.Tieu_de1(EnumNConst.ChucNang.XetTotNghiep)
        End If
        ' Binding reads Me.DataSource, so it must run after the DataSource assignment above.
        Binding()
    End Sub
    Private Sub Binding()
        ' Each distinct Khoa_hoc value starts a new group, and the per-course handlers below work
        ' group by group.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Khoa_hoc"))
        gKhoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")

        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Chuyen_nganh.DataBindings.Add("Text", Me.DataSource, "Chuyen_nganh")
        Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        Tong_sv_tn.DataBindings.Add("Text", Me.DataSource, "Tong_sv_tn")

        Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        Xuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
        Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        Kha.DataBindings.Add("Text", Me.DataSource, "Kha")
        Trung_binh.DataBindings.Add("Text", Me.DataSource, "Trung_binh")

        gTong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        gTong_sv_tn.DataBindings.Add("Text", Me.DataSource, "Tong_sv_tn")
        gXuat_sac.DataBindings.Add("Text", Me.DataSource, "Xuat_sac")
        gGioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        gKha.DataBindings.Add("Text", Me.DataSource, "Kha")
        gTrung_binh.DataBindings.Add("Text", Me.DataSource, "Trung_binh")


        PT_tn.DataBindings.Add("Text", Me.DataSource, "PT_tn")
        PTXuat_sac.DataBindings.Add("Text", Me.DataSource, "PTXuat_sac")
        PTGioi.DataBindings.Add("Text", Me.DataSource, "PTGioi")
        PTKha.DataBindings.Add("Text", Me.DataSource, "PTKha")
        PTTrung_binh.DataBindings.Add("Text", Me.DataSource, "PTTrung_binh")

        ' The course value goes into Tag, not Text, so this binding attaches it to the cell
        ' without printing it.
        Ghi_chu.DataBindings.Add("Tag", Me.DataSource, "Khoa_hoc")

    End Sub
#Region "Tính toán trong phần thông kê theo từng khóa"
    ''' <summary>
    ''' Per-group counts shared between the handlers: the count cells write them and the percentage
    ''' cells read them.
    ''' </summary>
    Dim sSV_tn, sXuat_sac, sGioi, sKha, sTrung_binh As Integer
    ''' <summary>
    ''' Prefixes the bound course value, so "12" is shown as "Khóa 12". It also resets the counters,
    ''' so each group starts from zero only if this cell prints before the other group cells.
    ''' </summary>
    Private Sub gKhoa_hoc_BeforePrint(sender As Object, e As PrintEventArgs) Handles gKhoa_hoc.BeforePrint
        gKhoa_hoc.Text = "Khóa " & gKhoa_hoc.Text
        sSV_tn = 0
        sXuat_sac = 0
        sGioi = 0
        sKha = 0
        sTrung_binh = 0
    End Sub
    Private Sub gTong_sv_tn_BeforePrint(sender As Object, e As PrintEventArgs) Handles gTong_sv_tn.BeforePrint
        ' The Text is converted to Integer implicitly, so empty or non-numeric text raises a
        ' conversion error here.
        sSV_tn = gTong_sv_tn.Text
    End Sub

    Private Sub gXuat_sac_BeforePrint(sender As Object, e As PrintEventArgs) Handles gXuat_sac.BeforePrint
        sXuat_sac = gXuat_sac.Text
    End Sub

    Private Sub gGioi_BeforePrint(sender As Object, e As PrintEventArgs) Handles gGioi.BeforePrint
        sGioi = gGioi.Text
    End Sub

    Private Sub gKha_BeforePrint(sender As Object, e As PrintEventArgs) Handles gKha.BeforePrint
        sKha = gKha.Text
    End Sub

    Private Sub gTrung_binh_BeforePrint(sender As Object, e As PrintEventArgs) Handles gTrung_binh.BeforePrint
        sTrung_binh = gTrung_binh.Text
    End Sub

    ''' <summary>
    ''' Reads sSV_tn, so gTong_sv_tn must print before this cell within the same group.
    ''' </summary>
    Private Sub gPT_tn_BeforePrint(sender As Object, e As PrintEventArgs) Handles gPT_tn.BeforePrint
        If sSV_tn > 0 Then


            ' Graduates over all students in the group: 40 of 50 gives 4000 / 50 = 80. Math.Round
            ' without a MidpointRounding argument rounds halves to even, unlike the handlers
            ' below.
            gPT_tn.Text = Math.Round((sSV_tn * 100) / CInt(gTong_sv.Text), 1)
        Else
            gPT_tn.Text = 0.0
        End If

    End Sub

    Private Sub gPTXuat_sac_BeforePrint(sender As Object, e As PrintEventArgs) Handles gPTXuat_sac.BeforePrint
        If sXuat_sac > 0 Then
            ' The share is of graduates, not of all students: 3 of 40 gives 300 / 40 = 7.5.
            ' AwayFromZero turns 1 of 16 (6.25) into 6.3.
            gPTXuat_sac.Text = Math.Round((sXuat_sac * 100) / sSV_tn, 1, MidpointRounding.AwayFromZero)
        Else
            gPTXuat_sac.Text = 0.0
        End If
    End Sub
    Private Sub gPTGioi_BeforePrint(sender As Object, e As PrintEventArgs) Handles gPTGioi.BeforePrint
        If sGioi > 0 Then
            ' Same formula as above: 7 of 30 gives 700 / 30 = 23.33, shown as 23.3.
            gPTGioi.Text = Math.Round((sGioi * 100) / sSV_tn, 1, MidpointRounding.AwayFromZero)
        Else
            gPTGioi.Text = 0.0
        End If
    End Sub
    Private Sub gPTKha_BeforePrint(sender As Object, e As PrintEventArgs) Handles gPTKha.BeforePrint
        If sKha > 0 Then
            gPTKha.Text = Math.Round((sKha * 100) / sSV_tn, 1, MidpointRounding.AwayFromZero)
        Else
            gPTKha.Text = 0.0
        End If
    End Sub

    Private Sub gPTTrung_binh_BeforePrint(sender As Object, e As PrintEventArgs) Handles gPTTrung_binh.BeforePrint
        If sTrung_binh > 0 Then
            ' Uses the same divisor sSV_tn, so every grade percentage is relative to the group's
            ' graduates.
            gPTTrung_binh.Text = Math.Round((sTrung_binh * 100) / sSV_tn, 1, MidpointRounding.AwayFromZero)
        Else
            gPTTrung_binh.Text = 0.0
        End If
    End Sub
#End Region
End Class
End Namespace
