' Report that prints the DataTable given to its constructor, with each control's Text bound to the
' column of the same name.
Namespace TorvoLor
Public Class rptBELTAREX_BangDoiChieuDiem
    Public Sub New(ByVal dt As DataTable)

        ' This call is required by the report designer.
        InitializeComponent()
        ' Binding passes the current DataSource into every binding, so it is assigned first.
        DataSource = dt
        Binding()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub Binding()
        Ma_sv.DataBindings.Add("Text", DataSource, "Ma_sv")
        Ho_ten.DataBindings.Add("Text", DataSource, "Ho_ten")
        ' Dates print as day/month/four-digit year, so 5 March 2001 shows as 05/03/2001.
        Ngay_sinh.DataBindings.Add("Text", DataSource, "Ngay_sinh", "{0:dd/MM/yyyy}")
        Ten_lop.DataBindings.Add("Text", DataSource, "Ten_lop")
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh")
        So_hoc_trinh_tl.DataBindings.Add("Text", DataSource, "So_hoc_trinh_tl")
        ' N2 keeps two decimals, so an average of 3.456 prints as 3.46.
        TBCTL.DataBindings.Add("Text", DataSource, "TBCTL", "{0:N2}")
        TBCTL10.DataBindings.Add("Text", DataSource, "TBCTL10", "{0:N2}")
        Xep_loai.DataBindings.Add("Text", DataSource, "Xep_loai")
        Tin_hoc.DataBindings.Add("Text", DataSource, "Tin_hoc")
        GDTC.DataBindings.Add("Text", DataSource, "GDTC")
        GDQP.DataBindings.Add("Text", DataSource, "GDQP")
        Ngoai_ngu1.DataBindings.Add("Text", DataSource, "Ngoai_ngu1")
        Ngoai_ngu2.DataBindings.Add("Text", DataSource, "Ngoai_ngu2")
        Ghi_chu_chung_chi.DataBindings.Add("Text", DataSource, "Ghi_chu_chung_chi")
    End Sub
End Class
End Namespace
