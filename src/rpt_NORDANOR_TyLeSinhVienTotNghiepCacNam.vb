' Builds a DevExpress report of graduation figures per cohort, grouped by major. The constructor
' assigns the table as the data source, fills the subtitle and the signing-place-and-date line,
' then binds each column to its label. The group header's number comes from a counter that is
' shared by the report-level and group-level BeforePrint handlers.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Shape
Imports DevExpress.XtraReports.UI
Imports System.Data


Namespace TorvoLor
Public Class rpt_NORDANOR_TyLeSinhVienTotNghiepCacNam

    Private _stt As Integer = 0

    Public Sub New(ByVal dt As DataTable,
                   ByVal _Tieu_de2 As String)
        MyBase.New()
        InitializeComponent()
        ' Binding passes Me.DataSource to every binding, so the table is assigned before Binding
        ' is called.
        Me.DataSource = dt
        Me.Tieu_de2.Text = _Tieu_de2
        Me.Ngay_in.Text = ReportModel.Tieu_de_noi_ki & ReportModel.GetReportDate()
        Binding()
    End Sub

    Private Sub Binding()
        ' Each group header prints once per group of rows sharing a Ten_nganh value, and the
        ' numbered major label is shown there. Every bound name below must exist as a column in
        ' the supplied table.
        Me.GroupHeader1.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("Ten_nganh"))
        Me.Ten_nganh.DataBindings.Add("Text", Me.DataSource, "Ten_nganh")
        Me.Nien_khoa.DataBindings.Add("Text", Me.DataSource, "Nien_khoa")
        Me.Tong_sv.DataBindings.Add("Text", Me.DataSource, "Tong_sv")
        Me.Tot_nghiep_truoc_han.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_truoc_han")
        Me.Tot_nghiep_dung_han.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_dung_han")
        Me.TLTot_nghiep_dung_han.DataBindings.Add("Text", Me.DataSource, "TLTot_nghiep_dung_han")
        Me.Tot_nghiep_sau_han_1_nam.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_sau_han_1_nam")
        Me.Tot_nghiep_sau_han_2_nam.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_sau_han_2_nam")
        Me.Tot_nghiep_sau_han_3_nam.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_sau_han_3_nam")
        Me.Tot_nghiep_sau_han_4_nam.DataBindings.Add("Text", Me.DataSource, "Tot_nghiep_sau_han_4_nam")
        Me.Tong_sv_tot_nghiep.DataBindings.Add("Text", Me.DataSource, "Tong_sv_tot_nghiep")
        Me.Thoi_gian_tn_trung_binh.DataBindings.Add("Text", Me.DataSource, "Thoi_gian_tn_trung_binh")
    End Sub

    Private Sub TLTot_nghiep_dung_han_BeforePrint(sender As Object, e As PrintEventArgs) Handles TLTot_nghiep_dung_han.BeforePrint
        ' The percent sign is added only to the printed text, so a bound value of 85.5 shows as
        ' "85.5%". The value in the table stays unchanged.
        Me.TLTot_nghiep_dung_han.Text = Me.TLTot_nghiep_dung_han.Text & "%"
    End Sub

    Private Sub Report_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        _stt = 0
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As PrintEventArgs) Handles GroupHeader1.BeforePrint
        ' Counts majors as group headers print, so the first major is numbered I, the third III.
        ' The counter is reset each time the report starts building, so rendering the same
        ' instance again starts from I.
        _stt += 1
        Me.sttNganh.Text = ReportModel.ToRoman(_stt) & ".NGÀNH:"
    End Sub
End Class
End Namespace
