''' <summary>
''' Fills and shows a local report of one record's details whenever the form loads, taking every
''' value from the controls on Form7. Each value is copied from a Form7 control, and an empty text
''' is replaced by a single space. It is then passed to the embedded report under its own parameter
''' name, along with a photo file path. The class-level strings only hold these values during
''' loading. Closing this form shows Form7 again, so both forms rely on Form7 still existing.
''' </summary>
Public Class Form14
    Dim a, bf, af, b, ss, adr, fn, dn, ln, aa, datee, wilaya, daira, commune As String
    Private Sub Form14_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The report definition must be chosen before any SetParameters call, because parameters
        ' are checked against the names declared in that definition, and an undeclared name makes
        ' the call fail.
        ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.Info.rdlc"
        ' Without external images enabled, the report cannot load the photo from the file path
        ' passed in "ee".
        ReportViewer1.LocalReport.EnableExternalImages = True
        ' The path is the startup folder, then "photo", then Form7.nemp's text plus ".jpg". For
        ' example, nemp "12" gives StartupPath\photo\12.jpg. No check is made that the file
        ' exists.
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ee", Application.StartupPath & "\photo\" & Form7.nemp.Text & ".jpg"))
        ' The same pattern repeats for each field below: copy, replace empty with one space, then
        ' set the parameter. The parameter names do not always follow the control names: ln comes
        ' from sf, fn from poste, aa from natemp and dn from daten.
        a = Form7.noma.Text
        If Form7.noma.Text = "" Then
            a = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("a", a))
        af = Form7.nomf.Text
        If Form7.nomf.Text = "" Then
            af = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("af", af))
        b = Form7.prea.Text
        If Form7.prea.Text = "" Then
            b = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("b", b))
        bf = Form7.pref.Text
        If Form7.pref.Text = "" Then
            bf = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("bf", bf))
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
        ln = Form7.sf.Text
        If Form7.sf.Text = "" Then
            ln = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ln", ln))
        adr = Form7.adres.Text
        If Form7.adres.Text = "" Then
            adr = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("adr", adr))
        fn = Form7.poste.Text
        If Form7.poste.Text = "" Then
            fn = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("fn", fn))
        aa = Form7.natemp.Text
        If Form7.natemp.Text = "" Then
            aa = " "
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
        ' The display settings are applied before RefreshReport, which renders the report with
        ' every parameter already set, shown in print layout at 35 percent.
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        ReportViewer1.ZoomPercent = 35
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Form7 is shown again on every close, whatever the close reason.
    ''' </summary>
    Private Sub Form14_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form7.Show()
    End Sub
End Class
