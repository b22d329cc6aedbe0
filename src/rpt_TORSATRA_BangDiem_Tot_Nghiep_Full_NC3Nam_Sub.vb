' Binds this report's cells by name to DataSource columns: a subject name, a value with one
' decimal, and Ky1/Ky2 cells, each with a C partner, for suffixes _1 to _3.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.Parameters
Imports TELVILIO.StandardReportTitleInfo
Imports TELVILIO.Objects


Namespace TorvoLor
Public Class rpt_TORSATRA_BangDiem_Tot_Nghiep_Full_NC3Nam_Sub

  ''' <summary>
  ''' Run this only after DataSource is set, since each binding takes the DataSource value at the
  ''' moment it is added.
  ''' </summary>
  Public Sub binding()
    ' The designer gives this cell a report-wide record number, so it prints the row number, not
    ' STT.
    So_thu_tu.DataBindings.Add("Text", DataSource, "STT")
    Ten_mon.DataBindings.Add("Text", DataSource, "Ten_mon")
    ' With n1, 3 prints as 3.0 and 1234.5 prints as 1,234.5 under an en-US culture.
    So_hoc_trinh.DataBindings.Add("Text", DataSource, "So_hoc_trinh", "{0:n1}")
    ' Ky cells and their C partners bind without a format string.
    Ky1_1.DataBindings.Add("Text", DataSource, "Ky1_1")
    Ky1_1C.DataBindings.Add("Text", DataSource, "Ky1_1C")
    Ky2_1.DataBindings.Add("Text", DataSource, "Ky2_1")
    Ky2_1C.DataBindings.Add("Text", DataSource, "Ky2_1C")

    Ky1_2.DataBindings.Add("Text", DataSource, "Ky1_2")
    Ky1_2C.DataBindings.Add("Text", DataSource, "Ky1_2C")
    Ky2_2.DataBindings.Add("Text", DataSource, "Ky2_2")
    Ky2_2C.DataBindings.Add("Text", DataSource, "Ky2_2C")

    Ky1_3.DataBindings.Add("Text", DataSource, "Ky1_3")
    Ky1_3C.DataBindings.Add("Text", DataSource, "Ky1_3C")
    Ky2_3.DataBindings.Add("Text", DataSource, "Ky2_3")
    Ky2_3C.DataBindings.Add("Text", DataSource, "Ky2_3C")
  End Sub

End Class
End Namespace
