Imports System.Data.OleDb
''' <summary>
''' The payslip of the employee selected on Form7: that employee's tb1 row is the report's DataSet1,
''' and the employer's heading comes from Form7.
''' </summary>
Public Class Form17
    ''' <summary>
    ''' These hold copies of Form7's heading fields, filled on load and passed to the report as
    ''' parameters.
    ''' </summary>
    Dim nomh, adresh, wilaya, commune As String
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The report definition is read from a resource embedded in the executable.
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.Salaire.rdlc"
        nomh = Form7.nomh.Text
        ' A blank field is passed as a single space, never as an empty string; the three fields
        ' below follow the same rule.
        If Form7.nomh.Text = "" Then nomh = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("nomh", nomh))
        adresh = Form7.adresh.Text
        If Form7.adresh.Text = "" Then adresh = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("adresh", adresh))
        wilaya = Form7.wilaya.Text
        If Form7.wilaya.Text = "" Then wilaya = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("wilaya", wilaya))
        commune = Form7.commune.Text
        If Form7.commune.Text = "" Then commune = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("commune", commune))

        con.Open()
        ' CInt throws if Form7.nemp is blank or not numeric, and with no matching n the report
        ' gets an empty table.
        Dim da As New OleDbDataAdapter("select * from tb1 where n=?", con)
        da.SelectCommand.Parameters.AddWithValue("@n", CInt(Form7.nemp.Text))
        Dim ds As New DataSet
        da.Fill(ds, "tb1")
        con.Close()
        ' The sources are cleared first, so the report has exactly one, DataSet1, bound to the
        ' view of the filled table.
        Me.ReportViewer1.LocalReport.DataSources.Clear()
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", ds.Tables("tb1").DefaultView))
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 50
        ' The report renders only after the parameters and the data source above are set, in print
        ' layout at 50%.
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Form17_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Form7 is shown again however this form closes.
        Form7.Show()
    End Sub
End Class
