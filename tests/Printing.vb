Imports System.IO
Imports System.Text
Imports DevExpress.XtraReports.UI

' The report titles live in one module that the tests set: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Helpers the tests share: a DataTable from rows, and the text a report prints.</summary>
Public Module Printing
    ''' <summary>A table whose columns are named by the first array and typed by the first row's values.</summary>
    Public Function Table(columns As String(), ParamArray rows As Object()()) As DataTable
        Dim dt As New DataTable()
        For i = 0 To columns.Length - 1
            Dim column = i
            Dim sample = rows.Select(Function(r) r(column)).FirstOrDefault(Function(v) v IsNot Nothing AndAlso TypeOf v IsNot DBNull)
            dt.Columns.Add(columns(i), If(sample Is Nothing, GetType(String), sample.GetType()))
        Next
        For Each r In rows
            dt.Rows.Add(r.Select(Function(v) If(v, DBNull.Value)).ToArray())
        Next
        Return dt
    End Function

    ''' <summary>Prints the report through ExportToText and returns its lines.</summary>
    Public Function Print(report As XtraReport) As String()
        Using ms As New MemoryStream()
            report.ExportToText(ms)
            Return Encoding.UTF8.GetString(ms.ToArray()).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>Builds and prints the report on a machine whose language is the culture named.</summary>
    Public Function PrintIn(culture As String, build As Func(Of XtraReport)) As String()
        Dim saved = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(culture)
        Try
            Return Print(build())
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Function
End Module
