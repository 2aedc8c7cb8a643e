''' <summary>
''' Fills and shows a certificate-style local report when the form loads, reading a subset of the
''' same Form7 controls used for the details report. Each value is copied from Form7 and passed
''' under its parameter name, with empty texts replaced by a single space. The one exception is the
''' date value, which falls back to a fixed Arabic phrase. No photo parameter is passed here.
''' Closing the form shows Form7 again.
''' </summary>
Public Class Form15
    Dim a, bf, af, b, ss, adr, fn, dn, ln, aa, datee, wilaya, daira, commune As String
    Private Sub Form15_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting this definition first lets the following SetParameters calls be checked against
        ' its declared parameter names.
        ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.Certificat.rdlc"
        a = Form7.noma.Text
        If Form7.noma.Text = "" Then
            a = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("a", a))
        b = Form7.prea.Text
        If Form7.prea.Text = "" Then
            b = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("b", b))
        ss = Form7.lieun.Text
        If Form7.lieun.Text = "" Then
            ss = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ss", ss))
        dn = Form7.daten.Text
        If Form7.daten.Text = "" Then
            dn = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("dn", dn))
        fn = Form7.poste.Text
        If Form7.poste.Text = "" Then
            fn = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("fn", fn))
        ' Unlike the other fields, aa here comes from Form7.dates. When that text is empty it
        ' becomes a fixed Arabic phrase rather than a space, so the report prints words in place
        ' of a missing date.
        aa = Form7.dates.Text
        If Form7.dates.Text = "" Then
            aa = "يومنا هذا"
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("aa", aa))
        datee = Form7.datee.Text
        If Form7.datee.Text = "" Then
            datee = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("datee", datee))
        wilaya = Form7.wilaya.Text
        If Form7.wilaya.Text = "" Then
            wilaya = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("wilaya", wilaya))
        daira = Form7.daira.Text
        If Form7.daira.Text = "" Then
            daira = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("daira", daira))
        commune = Form7.commune.Text
        If Form7.commune.Text = "" Then
            commune = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("commune", commune))
        ' This uses the same layout as the details report, but at 30 percent zoom instead of 35.
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 30
        ReportViewer1.RefreshReport()
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Form7 is redisplayed whenever this report window closes.
    ''' </summary>
    Private Sub Form15_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form7.Show()
    End Sub

End Class
