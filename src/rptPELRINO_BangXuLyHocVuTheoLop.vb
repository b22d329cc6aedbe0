' Builds a DevExpress report that lists students grouped by class, with previous-term and
' current-term credits and averages, cumulative figures and a term result. The constructor sets
' DataSource, fills the header labels and adds the class grouping before calling Bindings, which
' binds against that DataSource.
Namespace TorvoLor
Public Class rptPELRINO_BangXuLyHocVuTheoLop
    Public Sub New(ByVal dt As DataTable, ByVal Hoc_ky As Integer, ByVal Nam_hoc As String)
        InitializeComponent()
        Me.DataSource = dt

        Me.Tieu_de_ten_bo.Text = ReportModel.Tieu_de_ten_bo
        Me.Tieu_de_ten_truong.Text = ReportModel.Tieu_de_ten_truong
        Me.Tieu_de_hoc_ky.Text = String.Format("Học kỳ {0} Năm học {1}", Hoc_ky, Nam_hoc)

        Dim Hoc_ky_kq_truoc = ""
        ' Nam_hoc is split on the hyphen and each year is cut to its last two digits, so term 2 of
        ' "2023-2024" gives "2/23-24"; each part needs at least four characters.
        Dim Hoc_ky_kq_hien_tai = Hoc_ky & "/" & Nam_hoc.Split("-")(0).ToString.Substring(2, 2) & "-" & Nam_hoc.Split("-")(1).ToString.Substring(2, 2)

        If Hoc_ky = 1 Then
            ' For term 1, the previous term is term 2 of the prior year: "23" - 1 is evaluated as
            ' a number, so "2023-2024" gives "2/22-23".
            Hoc_ky_kq_truoc = "2/" & Nam_hoc.Split("-")(0).ToString.Substring(2, 2) - 1 & "-" & Nam_hoc.Split("-")(1).ToString.Substring(2, 2) - 1
        Else
            ' Any term other than 1 looks back to term 1 of the same year.
            Hoc_ky_kq_truoc = "1/" & Nam_hoc.Split("-")(0).ToString.Substring(2, 2) & "-" & Nam_hoc.Split("-")(1).ToString.Substring(2, 2)
        End If

        Me.lblSo_TCHT_Ky_Truoc.Text = "Số TCĐK " & Hoc_ky_kq_truoc
        Me.lblTBCHT_Ky_Truoc.Text = "Điểm TBC " & Hoc_ky_kq_truoc

        Me.lblSo_TCHT_Ky.Text = "Số TCĐK " & Hoc_ky_kq_hien_tai
        Me.lblTBCHT_Ky.Text = "Điểm TBC Hệ 4 " & Hoc_ky_kq_hien_tai
        Me.lblTBCHT10_Ky.Text = "Điểm TBC Hệ 10 " & Hoc_ky_kq_hien_tai

        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_lop"))


        Bindings()
    End Sub

    Private Sub Bindings()
        Me.Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        Me.Ma_sv.DataBindings.Add("Text", Me.DataSource, "Ma_sv")
        Me.Ho_ten.DataBindings.Add("Text", Me.DataSource, "Ho_ten")
        Me.So_TCHT_Ky_Truoc.DataBindings.Add("Text", Me.DataSource, "So_TCHT_Ky_Truoc")
        ' Averages are shown with two decimals through "{0:n2}"; credit counts are bound without a
        ' format.
        Me.TBCHT_Ky_Truoc.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky_Truoc", "{0:n2}")
        Me.So_TCHT_Ky.DataBindings.Add("Text", Me.DataSource, "So_TCHT_Ky")
        Me.TBCHT_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT_Ky", "{0:n2}")
        Me.TBCHT10_Ky.DataBindings.Add("Text", Me.DataSource, "TBCHT10_Ky", "{0:n2}")
        Me.TBCHT.DataBindings.Add("Text", Me.DataSource, "TBCHT", "{0:n2}")
        Me.So_TCTL.DataBindings.Add("Text", Me.DataSource, "So_TCTL")
        Me.TBCTL.DataBindings.Add("Text", Me.DataSource, "TBCTL", "{0:n2}")
        Me.Ket_qua_hoc_ky.DataBindings.Add("Text", Me.DataSource, "Ket_qua_hoc_ky")
    End Sub
End Class
End Namespace
