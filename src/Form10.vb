''' <summary>
''' Builds an embedded RDLC report from text fields on Form7 and Form9 and displays it in
''' ReportViewer1 when the form loads. Each field is copied into its own string and passed as a
''' report parameter. An empty field is sent as a single space instead. Because Form7 and Form9 are
''' read through their default instances, their fields should be filled before this form is opened.
''' Once every parameter is set, the viewer switches to print layout at 35 percent zoom and
''' refreshes.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Each string holds one parameter value. Each is overwritten on every load, so a value from an
    ''' earlier load is never reused.
    ''' </summary>
    Dim a, bf, af, b, ss, adr, fn, dn, ln, dae, nomh, neh, nh, adresh, fint, debt As String

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The report source is set first because SetParameters only accepts parameter names that
        ' this report defines; any unknown name makes the call fail.
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "paie.ATSP1.rdlc"

        a = Form7.noma.Text
        ' For example, a blank noma sends " " as parameter a. The same empty-to-space rule is
        ' repeated for every parameter below.
        If Form7.noma.Text = "" Then
            a = " "
        End If


        ' Each call adds or replaces one named parameter on the local report, so all the values
        ' build up before the report is rendered.
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("a", a))

        '-------------------------------------------------------------------------------------
        af = Form7.nomf.Text
        If Form7.nomf.Text = "" Then
            af = " "
        End If


        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("af", af))

        '----------------------------------------------------

        b = Form7.prea.Text
        If Form7.prea.Text = "" Then
            b = " "
        End If


        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("b", b))

        '--------------------------------------------------------
        bf = Form7.pref.Text
        If Form7.pref.Text = "" Then
            bf = " "
        End If


        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("bf", bf))

        '-----------------------------------------------------------



        '------------------------------------------------------

        ss = Form7.ss.Text
        If Form7.ss.Text = "" Then
            ss = " "
        End If

        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ss", ss))

        '-------------------------------------------------------
        dn = Form7.daten.Text
        If Form7.daten.Text = "" Then
            dn = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("dn", dn))
        '-------------------------------------------------------
        ln = Form7.lieun.Text
        If Form7.lieun.Text = "" Then
            ln = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("ln", ln))
        '-------------------------------------------------------
        adr = Form7.adres.Text
        If Form7.adres.Text = "" Then
            adr = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("adr", adr))
        '--------------------------------------------------------
        fn = Form7.poste.Text
        If Form7.poste.Text = "" Then
            fn = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("fn", fn))

        '------------------------------------

        dae = Form7.datee.Text
        If Form7.datee.Text = "" Then
            dae = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("dae", dae))

        '----------------------nomh-----------

        nomh = Form7.nomh.Text
        If Form7.nomh.Text = "" Then
            nomh = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("nomh", nomh))

        '-----------------------------------------neh-------------------------
        neh = Form7.neh.Text
        If Form7.neh.Text = "" Then
            neh = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("neh", neh))
        '-------------------------------------------------------------nh
        nh = Form7.nh.Text
        If Form7.nh.Text = "" Then
            nh = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("nh", nh))

        '-------------------------------------------------
        adresh = Form7.adresh.Text
        If Form7.adresh.Text = "" Then
            adresh = " "
        End If
        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("adresh", adresh))

        '-----------------------------------------------fint
        fint = Form9.fint.Text
        ' These last two values, fint and debt, come from Form9 rather than Form7, so both forms
        ' must have been filled before this load runs.
        If Form9.fint.Text = "" Then
            fint = " "
        End If

        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("fint", fint))
        '--------------------debt-------------------------
        debt = Form9.debt.Text
        If Form9.debt.Text = "" Then
            debt = " "
        End If

        Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter("debt", debt))


        ' Print layout shows paged output the way it would print. ZoomMode must be Percent before
        ' ZoomPercent is applied, otherwise the 35 value is ignored.
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
        Me.ReportViewer1.ZoomPercent = 35
        ' The report is rendered only here, after all sixteen parameters have been set, so every
        ' page uses the same set of values.
        Me.ReportViewer1.RefreshReport()


    End Sub
End Class
