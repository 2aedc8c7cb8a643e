' Loads every row of tb4 from the Access database into the ATSP2 report, sorted by annee and then
' by n. When the viewer closes, it empties tb4 and shows Form9. The table is therefore a holding
' area: its rows are shown once and then deleted.
Imports System
Imports System.Data
Imports System.Data.OleDb

Public Class Form12
    ''' <summary>
    ''' Both the load and closing handlers share this connection, and each opens and closes it
    ''' around its own work.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim dp As OleDbDataAdapter

    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con.Open()
        Dim da As New OleDbDataAdapter("select * from tb4 order by annee,n", con)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.ATSP2.rdlc"
        Dim ds As New DataSet
        Dim rsd As Microsoft.Reporting.WinForms.ReportDataSource
        ds.Clear()

        da.Fill(ds, "tb4")
        con.Close()

        ' Binding under the name DataSet1 links the table view to the report's dataset of that
        ' name.
        rsd = New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("tb4").DefaultView)
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(rsd)
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 25
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Form12_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim dc As New OleDb.OleDbCommand
        dc.Connection = con
        con.Open()
        ' This removes every row of tb4, so the next load only sees rows written after this form
        ' closes.
        dc.CommandText = "delete from tb4"

        dc.ExecuteNonQuery()
        dc.Dispose()
        con.Close()
        Form9.Show()
    End Sub
End Class
