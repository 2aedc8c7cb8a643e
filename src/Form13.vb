' Shows the annual report for the single tb1 row whose n equals d22. The year comes from Form18,
' and the wilaya, daira and commune headers come from Form7. The caller sets d22 before the form
' loads. On closing, the form closes Form18 and shows Form7 again.
Imports System
Imports System.Data
Imports System.Data.OleDb

Public Class Form13
    ''' <summary>
    ''' This value is inserted into the query text as a number. If it is never set, it stays 0 and
    ''' the filter becomes n=0.
    ''' </summary>
    Public d22 As Integer
    Dim wilaya, daira, commune, anee As String
    Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        con.Open()
        Dim da As New OleDbDataAdapter("select * from tb1 where n=" & d22, con)

        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.annuelle.rdlc"


        anee = Form18.anee.Text
        ' An empty field is passed as a single space. The wilaya, daira and commune headers below
        ' do the same.
        If Form18.anee.Text = "" Then anee = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("anee", anee))

        wilaya = Form7.wilaya.Text
        If Form7.wilaya.Text = "" Then wilaya = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("wilaya", wilaya))

        daira = Form7.daira.Text
        If Form7.daira.Text = "" Then daira = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("daira", daira))

        commune = Form7.commune.Text
        If Form7.commune.Text = "" Then commune = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("commune", commune))

        Dim ds As New DataSet
        Dim rsd As Microsoft.Reporting.WinForms.ReportDataSource

        ds.Clear()
        da.Fill(ds, "tb1")
        ' The connection is closed right after the fill. From here on the report reads only the
        ' in-memory DataSet.
        con.Close()

        rsd = New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("tb1").DefaultView)

        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(rsd)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ' Print layout at 31 percent zoom.
        ReportViewer1.ZoomPercent = 31
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Form13_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this report also closes Form18, whose year field supplied the anee parameter.
        Form18.Close()
        Form7.Show()

    End Sub
End Class
