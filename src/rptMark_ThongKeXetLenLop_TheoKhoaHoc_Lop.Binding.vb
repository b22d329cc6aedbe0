' Binds the Text of each table cell in this DevExpress report to a column of the report's
' DataSource, so each class row's statistics print in a fixed grid. The single method binding
' wires three parallel cell families: unprefixed, K-prefixed and Z-prefixed. All three share the
' same count columns, but they take their ratios from PT-, KPT- and HPT-named columns
' respectively. Every ratio cell uses the format {0:0.00%}, so a stored fraction is scaled by 100
' for display. Each binding passes whatever Me.DataSource holds at the moment binding runs, so the
' report's DataSource has to be assigned first.
Imports DevExpress.XtraReports.UI
Namespace TorvoLor
Partial Public Class rptMark_ThongKeXetLenLop_TheoKhoaHoc_Lop
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Cells without a prefix form the first family bound in binding; each count cell named So_
    ''' pairs with a ratio cell named Tyle_ for the same position, XS through Yeu.
    ''' </summary>
    Friend WithEvents Ten_lop As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_Yeu As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Tyle_TB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents So_Yeu As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Z-prefixed cells take the same count columns as the unprefixed cells, but binding points
    ''' their ratio cells at HPT-named columns instead of PT.
    ''' </summary>
    Friend WithEvents ZSo_sv As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_XS As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_Gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_gioi As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZSo_Kha As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ZTyle_Kha As DevExpress.XtraReports.UI.XRTableCell

    ''' <summary>
    ''' Each Add call attaches one Text binding. Only calls that pass the format string reformat the
    ''' value, so count cells show the column value as it is, while ratio cells go through 0.00%.
    ''' For example, a PT1 of 0.0857 prints as 8.57%.
    ''' </summary>
    Public Sub binding()
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        So_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        So_XS.DataBindings.Add("Text", Me.DataSource, "SL1")
        ' With {0:0.00%} the value is multiplied by 100 and shown with two decimals: 0.5 prints
        ' 50.00% and 1 prints 100.00%. The column must hold a fraction rather than a ready-made
        ' percent, or a stored 50 would print as 5000.00%.
        Tyle_XS.DataBindings.Add("Text", Me.DataSource, "PT1", "{0:0.00%}")
        So_Gioi.DataBindings.Add("Text", Me.DataSource, "SL2")
        Tyle_gioi.DataBindings.Add("Text", Me.DataSource, "PT2", "{0:0.00%}")
        So_Kha.DataBindings.Add("Text", Me.DataSource, "SL3")
        Tyle_Kha.DataBindings.Add("Text", Me.DataSource, "PT3", "{0:0.00%}")
        So_TB.DataBindings.Add("Text", Me.DataSource, "SL4")
        Tyle_TB.DataBindings.Add("Text", Me.DataSource, "PT4", "{0:0.00%}")
        So_Yeu.DataBindings.Add("Text", Me.DataSource, "SL5")
        Tyle_Yeu.DataBindings.Add("Text", Me.DataSource, "PT5", "{0:0.00%}")

        ' The K family reads the same So_sv_lop and SL1 to SL5 columns as above, so its counts
        ' match the unprefixed row. Only the ratios differ, coming from KPT1 to KPT5.
        KSo_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        KSo_XS.DataBindings.Add("Text", Me.DataSource, "SL1")
        KTyle_XS.DataBindings.Add("Text", Me.DataSource, "KPT1", "{0:0.00%}")
        KSo_Gioi.DataBindings.Add("Text", Me.DataSource, "SL2")
        KTyle_gioi.DataBindings.Add("Text", Me.DataSource, "KPT2", "{0:0.00%}")
        KSo_Kha.DataBindings.Add("Text", Me.DataSource, "SL3")
        KTyle_Kha.DataBindings.Add("Text", Me.DataSource, "KPT3", "{0:0.00%}")
        KSo_TB.DataBindings.Add("Text", Me.DataSource, "SL4")
        KTyle_TB.DataBindings.Add("Text", Me.DataSource, "KPT4", "{0:0.00%}")
        KSo_Yeu.DataBindings.Add("Text", Me.DataSource, "SL5")
        KTyle_Yeu.DataBindings.Add("Text", Me.DataSource, "KPT5", "{0:0.00%}")


        ' The Z family likewise reuses So_sv_lop and SL1 to SL5 for counts and reads its ratios
        ' from HPT1 to HPT5.
        ZSo_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        ZSo_XS.DataBindings.Add("Text", Me.DataSource, "SL1")
        ZTyle_XS.DataBindings.Add("Text", Me.DataSource, "HPT1", "{0:0.00%}")
        ZSo_Gioi.DataBindings.Add("Text", Me.DataSource, "SL2")
        ZTyle_gioi.DataBindings.Add("Text", Me.DataSource, "HPT2", "{0:0.00%}")
        ZSo_Kha.DataBindings.Add("Text", Me.DataSource, "SL3")
        ZTyle_Kha.DataBindings.Add("Text", Me.DataSource, "HPT3", "{0:0.00%}")
        ZSo_TB.DataBindings.Add("Text", Me.DataSource, "SL4")
        ZTyle_TB.DataBindings.Add("Text", Me.DataSource, "HPT4", "{0:0.00%}")
        ZSo_Yeu.DataBindings.Add("Text", Me.DataSource, "SL5")
        ZTyle_Yeu.DataBindings.Add("Text", Me.DataSource, "HPT5", "{0:0.00%}")

        ' This block binds the unprefixed cells to XL-prefixed columns: XLSL1 to XLSL5 for counts
        ' and XLPT1 to XLPT5 for ratios. Khoa_hoc, Ten_lop and So_sv keep the same columns as in
        ' the first block.
        Khoa_hoc.DataBindings.Add("Text", Me.DataSource, "Khoa_hoc")
        Ten_lop.DataBindings.Add("Text", Me.DataSource, "Ten_lop")
        So_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        So_XS.DataBindings.Add("Text", Me.DataSource, "XLSL1")
        Tyle_XS.DataBindings.Add("Text", Me.DataSource, "XLPT1", "{0:0.00%}")
        So_Gioi.DataBindings.Add("Text", Me.DataSource, "XLSL2")
        Tyle_gioi.DataBindings.Add("Text", Me.DataSource, "XLPT2", "{0:0.00%}")
        So_Kha.DataBindings.Add("Text", Me.DataSource, "XLSL3")
        Tyle_Kha.DataBindings.Add("Text", Me.DataSource, "XLPT3", "{0:0.00%}")
        So_TB.DataBindings.Add("Text", Me.DataSource, "XLSL4")
        Tyle_TB.DataBindings.Add("Text", Me.DataSource, "XLPT4", "{0:0.00%}")
        So_Yeu.DataBindings.Add("Text", Me.DataSource, "XLSL5")
        Tyle_Yeu.DataBindings.Add("Text", Me.DataSource, "XLPT5", "{0:0.00%}")

        ' The K cells are bound to XLSL counts and XLKPT ratios here. The digit keeps So_XS at
        ' position 1 through So_Yeu at position 5, matching the unprefixed cells.
        KSo_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        KSo_XS.DataBindings.Add("Text", Me.DataSource, "XLSL1")
        KTyle_XS.DataBindings.Add("Text", Me.DataSource, "XLKPT1", "{0:0.00%}")
        KSo_Gioi.DataBindings.Add("Text", Me.DataSource, "XLSL2")
        KTyle_gioi.DataBindings.Add("Text", Me.DataSource, "XLKPT2", "{0:0.00%}")
        KSo_Kha.DataBindings.Add("Text", Me.DataSource, "XLSL3")
        KTyle_Kha.DataBindings.Add("Text", Me.DataSource, "XLKPT3", "{0:0.00%}")
        KSo_TB.DataBindings.Add("Text", Me.DataSource, "XLSL4")
        KTyle_TB.DataBindings.Add("Text", Me.DataSource, "XLKPT4", "{0:0.00%}")
        KSo_Yeu.DataBindings.Add("Text", Me.DataSource, "XLSL5")
        KTyle_Yeu.DataBindings.Add("Text", Me.DataSource, "XLKPT5", "{0:0.00%}")

        ' The Z cells follow the same scheme with XLSL counts and XLHPT ratios.
        ZSo_sv.DataBindings.Add("Text", Me.DataSource, "So_sv_lop")
        ZSo_XS.DataBindings.Add("Text", Me.DataSource, "XLSL1")
        ZTyle_XS.DataBindings.Add("Text", Me.DataSource, "XLHPT1", "{0:0.00%}")
        ZSo_Gioi.DataBindings.Add("Text", Me.DataSource, "XLSL2")
        ZTyle_gioi.DataBindings.Add("Text", Me.DataSource, "XLHPT2", "{0:0.00%}")
        ZSo_Kha.DataBindings.Add("Text", Me.DataSource, "XLSL3")
        ZTyle_Kha.DataBindings.Add("Text", Me.DataSource, "XLHPT3", "{0:0.00%}")
        ZSo_TB.DataBindings.Add("Text", Me.DataSource, "XLSL4")
        ZTyle_TB.DataBindings.Add("Text", Me.DataSource, "XLHPT4", "{0:0.00%}")
        ZSo_Yeu.DataBindings.Add("Text", Me.DataSource, "XLSL5")
        ZTyle_Yeu.DataBindings.Add("Text", Me.DataSource, "XLHPT5", "{0:0.00%}")
        'HT
        So_HT.DataBindings.Add("Text", Me.DataSource, "HTSL")
        KSo_HT.DataBindings.Add("Text", Me.DataSource, "HTSL")
        ZSo_HT.DataBindings.Add("Text", Me.DataSource, "HTSL")

        ' The middle of the ratio column name selects the family: HTPT feeds the unprefixed cell,
        ' HTKPT the K cell and HTHPT the Z cell.
        Tyle_HT.DataBindings.Add("Text", Me.DataSource, "HTPT", "{0:0.00%}")
        KTyle_HT.DataBindings.Add("Text", Me.DataSource, "HTKPT", "{0:0.00%}")
        ZTyle_HT.DataBindings.Add("Text", Me.DataSource, "HTHPT", "{0:0.00%}")
        'CB
        So_CB.DataBindings.Add("Text", Me.DataSource, "CBSL")
        KSo_CB.DataBindings.Add("Text", Me.DataSource, "CBSL")
        ZSo_CB.DataBindings.Add("Text", Me.DataSource, "CBSL")

        ' The CB ratios use the same PT, KPT and HPT naming, so a CB cell in each family shows a
        ' different fraction of the same CBSL count.
        Tyle_CB.DataBindings.Add("Text", Me.DataSource, "CBPT", "{0:0.00%}")
        KTyle_CB.DataBindings.Add("Text", Me.DataSource, "CBKPT", "{0:0.00%}")
        ZTyle_CB.DataBindings.Add("Text", Me.DataSource, "CBHPT", "{0:0.00%}")
        'TH
        So_TH.DataBindings.Add("Text", Me.DataSource, "THSL")
        KSo_TH.DataBindings.Add("Text", Me.DataSource, "THSL")
        ZSo_TH.DataBindings.Add("Text", Me.DataSource, "THSL")

        Tyle_TH.DataBindings.Add("Text", Me.DataSource, "THPT", "{0:0.00%}")
        KTyle_TH.DataBindings.Add("Text", Me.DataSource, "THKPT", "{0:0.00%}")
        ZTyle_TH.DataBindings.Add("Text", Me.DataSource, "THHPT", "{0:0.00%}")

    End Sub

    Private Sub GroupHeader1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint

    End Sub
End Class
End Namespace
