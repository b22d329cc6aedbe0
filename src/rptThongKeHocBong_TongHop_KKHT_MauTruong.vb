' Lays out a summary report over the given DataView, binding each row's counts to detail fields
' and the same columns to the z-prefixed fields. After each detail print, So_suat and So_suat_dat
' add their values to two running totals. zTy_le builds its percentage from those totals just
' before it prints, so detail rows must print first.
Imports System.Drawing.Printing
Namespace TorvoLor
Public Class rptThongKeHocBong_TongHop_KKHT_MauTruong
    Dim mSo_suat As Integer
    Dim mSo_suat_dat As Integer
    Public Sub New(ByVal dt As DataView, ByVal _Tieu_de As String, ByVal _Tieu_de2 As String)
        ' Totals start at zero for each report instance; zTy_le keeps its designed text while
        ' mSo_suat is zero.
        mSo_suat = 0
        mSo_suat_dat = 0
        InitializeComponent()
        Me.DataSource = dt
        Tieu_de1.Text = _Tieu_de
        Tieu_de2.Text = _Tieu_de2
        Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Tieu_de_phong_ban.Text = ReportModel.Tieu_de_phong_ban
        Ten_khoa.DataBindings.Add("Text", Me.DataSource, "Ten_khoa")
        Ten_he.DataBindings.Add("Text", Me.DataSource, "Ten_he")
        So_suat.DataBindings.Add("Text", Me.DataSource, "So_xuat")
        So_suat_dat.DataBindings.Add("Text", Me.DataSource, "So_suat_dat")
        Ty_le_dat.DataBindings.Add("Text", Me.DataSource, "Ty_le_dat")
        Xuatsac.DataBindings.Add("Text", Me.DataSource, "Xuatsac")
        Gioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        Kha.DataBindings.Add("Text", Me.DataSource, "Kha")

        zSo_suat.DataBindings.Add("Text", Me.DataSource, "So_xuat")
        zSo_suat_dat.DataBindings.Add("Text", Me.DataSource, "So_suat_dat")
        zXuatsac.DataBindings.Add("Text", Me.DataSource, "Xuatsac")
        zGioi.DataBindings.Add("Text", Me.DataSource, "Gioi")
        zKha.DataBindings.Add("Text", Me.DataSource, "Kha")
    End Sub

    Private Sub zTy_le_BeforePrint(sender As Object, e As PrintEventArgs) Handles zTy_le.BeforePrint
        If mSo_suat > 0 Then
            Dim ls_Ty_le As Double
            ' Example: totals 40 and 30 give 30*100/40 = 75, shown as "75%".
            ls_Ty_le = Math.Round(mSo_suat_dat * 100 / mSo_suat, 1)
            zTy_le.Text = ls_Ty_le & "%"
        End If
    End Sub

    Private Sub So_suat_AfterPrint(sender As Object, e As EventArgs) Handles So_suat.AfterPrint
        ' Blank text counts as zero; otherwise the printed text is converted and added.
        mSo_suat += IIf(So_suat.Text = "", 0, So_suat.Text)
    End Sub

    Private Sub So_suat_dat_AfterPrint(sender As Object, e As EventArgs) Handles So_suat_dat.AfterPrint
        mSo_suat_dat += IIf(So_suat_dat.Text = "", 0, So_suat_dat.Text)
    End Sub
End Class
End Namespace
