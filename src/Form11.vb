''' <summary>
''' Shows a printable badge for the employee currently loaded in Form7. It reads the names, employee
''' number, post and commune from Form7's text boxes, plus a photo file path, and passes each one to
''' the embedded report as a parameter. It then renders the report at half size in print layout.
''' Closing the form brings Form7 back.
''' </summary>
Public Class Form11
    Dim nomArabe, nomFrancais, prenomArabe, prenomFrancais, numeroEmploye, poste, commune As String
    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The parameter names set below (ee, a to f and commune) must match the ones this embedded
        ' report definition declares.
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.Badge.rdlc"
        ' Without this the report cannot load the photo from a file path on disk.
        Me.ReportViewer1.LocalReport.EnableExternalImages = True
        ' The photo path is built from the raw employee number, even when it is empty. For number
        ' 42 it reads StartupPath\photo\42.jpg.
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ee", Application.StartupPath & "\photo\" & Form7.nemp.Text & ".jpg"))
        nomArabe = Form7.noma.Text
        ' An empty text box is passed as a single space instead. Every field below repeats this
        ' pattern.
        If Form7.noma.Text = "" Then nomArabe = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("a", nomArabe))
        nomFrancais = Form7.nomf.Text
        If Form7.nomf.Text = "" Then nomFrancais = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("b", nomFrancais))
        prenomArabe = Form7.prea.Text
        If Form7.prea.Text = "" Then prenomArabe = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("c", prenomArabe))
        prenomFrancais = Form7.pref.Text
        If Form7.pref.Text = "" Then prenomFrancais = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("d", prenomFrancais))
        numeroEmploye = Form7.nemp.Text
        If Form7.nemp.Text = "" Then numeroEmploye = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("e", numeroEmploye))
        poste = Form7.poste.Text
        If Form7.poste.Text = "" Then poste = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("f", poste))
        commune = Form7.commune.Text
        If Form7.commune.Text = "" Then commune = " "
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("commune", commune))
        ' Print layout at 50 percent zoom shows the whole badge page at once.
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 50
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub Form11_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Form7.Show()
    End Sub
End Class
