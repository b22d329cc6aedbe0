' Binds each report control's Text to a column of DataSource, mostly a column of the same name,
' for the rows of this subreport.
Namespace TorvoLor
Partial Public Class rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC_Sub

    Public Sub binding()
        So_thu_tu.DataBindings.Add("Text", DataSource, "STT")
        Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
        ' The "{0:n1}" format shows one decimal place, so a value of 3 prints as 3.0, with the
        ' separator set by culture.
        So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh", "{0:n1}")
        ' Ten columns in pairs Ky1_n and Ky2_n for n from 1 to 5, each shown without formatting.
        Ky1_1.DataBindings.Add("Text", DataSource, "Ky1_1")
        Ky2_1.DataBindings.Add("Text", DataSource, "Ky2_1")
        Ky1_2.DataBindings.Add("Text", DataSource, "Ky1_2")
        Ky2_2.DataBindings.Add("Text", DataSource, "Ky2_2")
        Ky1_3.DataBindings.Add("Text", DataSource, "Ky1_3")
        Ky2_3.DataBindings.Add("Text", DataSource, "Ky2_3")
        Ky1_4.DataBindings.Add("Text", DataSource, "Ky1_4")
        Ky2_4.DataBindings.Add("Text", DataSource, "Ky2_4")
        Ky1_5.DataBindings.Add("Text", DataSource, "Ky1_5")
        Ky2_5.DataBindings.Add("Text", DataSource, "Ky2_5")

    End Sub
End Class
End Namespace
