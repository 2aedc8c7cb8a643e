Imports Microsoft.Reporting.WinForms

''' <summary>
''' Each test stores employee 1, selects it in Form7 and opens a report form with one of Form7's
''' buttons. It then collects every control Text under the ReportViewer with Texts. Assert.Subset
''' passes when every expected value is among those texts, so values the viewer does not expose as a
''' control Text cannot be checked this way.
''' </summary>
Public Class DocumentTests

    <Fact>
    Public Sub BadgeShowsTheEmployeeAndPhoto()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button10.PerformClick()
                Dim shown As List(Of String) = Texts(Forms.Form11.ReportViewer1)
                Assert.Subset(New HashSet(Of String)(shown), New HashSet(Of String) From {"بن علي", "أحمد", "BENALI", "AHMED", "1", "ملحق إدارة", "الجزائر الوسطى"})
                ' The picture's size matches the 37 by 41 bitmap that StoreEmployee writes to
                ' photo/1.jpg, so the badge shows the employee's own photo.
                Assert.Equal(New Size(37, 41), Forms.Form11.ReportViewer1.Controls.OfType(Of PictureBox)().Single().Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub InformationSheetShowsTheEmployee()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button12.PerformClick()
                Assert.Subset(New HashSet(Of String)(Texts(Forms.Form14.ReportViewer1)), New HashSet(Of String) From {"بن علي", "وهران", "متــــزوج", "موظف مرسم", "01/09/2010", "الجزائر"})
            End Sub)
    End Sub

    <Fact>
    Public Sub CertificateShowsTheEmployeeAndRefusesAnUndeclaredParameter()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button8.PerformClick()
                Assert.Subset(New HashSet(Of String)(Texts(Forms.Form15.ReportViewer1)), New HashSet(Of String) From {"بن علي", "12/03/1985", "01/09/2010", "يومنا هذا"})
                ' Setting a parameter the report does not declare throws an ArgumentException.
                Assert.Throws(Of ArgumentException)(Sub() Forms.Form15.ReportViewer1.LocalReport.SetParameters(New ReportParameter("ee", "x")))
            End Sub)
    End Sub

    <Fact>
    Public Sub PayslipShowsGrossAndNetPay()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button5.PerformClick()
                ' The total 26044 and the net 22056.4 stored by StoreEmployee appear with
                ' thousands separators and two decimals.
                Assert.Subset(New HashSet(Of String)(Texts(Forms.Form17.ReportViewer1)), New HashSet(Of String) From {"بن علي", "26,044.00", "22,056.40", "بلدية الجزائر الوسطى"})
                Forms.Form17.Close()
                ' Closing the payslip brings Form7 back into view.
                Assert.True(Forms.Form7.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnnualStatementShowsTheYearAndTheEmployee()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button9.PerformClick()
                Forms.Form18.anee.Text = "2025"
                ' The year typed into Form18 must reach the statement, which is why "2025" is
                ' among the expected texts.
                Forms.Form18.Button1.PerformClick()
                Assert.Subset(New HashSet(Of String)(Texts(Forms.Form13.ReportViewer1)), New HashSet(Of String) From {"2025", "بن علي", "26,044.00", "22,056.40"})
                Forms.Form13.Close()
                Assert.True(Forms.Form7.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AttestationListsEachMonthOfThePeriod()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Forms.Form7.Button7.PerformClick()
                Dim form9 As Form9 = Forms.Form9
                ' November 2025 through February 2026 spans four calendar months, which gives the
                ' four rows expected in tb4.
                form9.debt.Text = "01/11/2025"
                form9.fint.Text = "28/02/2026"
                form9.Button1.PerformClick()
                Assert.Subset(New HashSet(Of String)(Texts(Forms.Form10.ReportViewer1)), New HashSet(Of String) From {"بن علي", "01/11/2025", "28/02/2026", "16000000001"})
                ' Button2 opens the second report, Form12, and hides Form9 while it is open.
                form9.Button2.PerformClick()
                Assert.False(form9.Visible)
                ' Ordering by rowid reads the months in the order they were written; n is the
                ' month, unpadded, so January is "2026/1".
                Dim months As DataTable = Query("select annee, n, sb, ss from tb4 order by rowid")
                Assert.Equal({"2025/11", "2025/12", "2026/1", "2026/2"}, months.Rows.Cast(Of DataRow)().Select(Function(r) r("annee") & "/" & r("n")))
                ' Each month carries the base 26040, and its deduction of 2343.6 is 9% of it.
                Assert.Equal({26040, 2343.6}, {months.Rows(0)("sb"), months.Rows(0)("ss")}.Select(Function(v) Math.Round(CDbl(v), 2)))
                ' The deduction appears once per month in Form12, so four times.
                Assert.Equal(4, Texts(Forms.Form12.ReportViewer1).Where(Function(t) t = "2,343.60").Count())
                Forms.Form12.Close()
                ' Closing Form12 empties tb4 and shows Form9 again.
                Assert.Equal(0, Query("select * from tb4").Rows.Count)
                Assert.True(form9.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub AttestationWithoutADateOpensNothing()
        OnScreen(
            Sub()
                Forms.Form9.Show()
                Forms.Form9.fint.Text = "28/02/2026"
                ' With no start date, each button shows one message and opens no report.
                Assert.Single(Answering(Sub() Forms.Form9.Button1.PerformClick()))
                Assert.Single(Answering(Sub() Forms.Form9.Button2.PerformClick()))
                Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is Form10 OrElse TypeOf f Is Form12))
                ' The refused attempts leave tb4 empty as well.
                Assert.Equal(0, Query("select * from tb4").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmployerDetailsSavedAreShownOnTheMainScreen()
        OnScreen(
            Sub()
                LogIn()
                Forms.Form7.Button3.PerformClick()
                ' Form16 opens filled with the stored commune.
                Assert.Equal("الجزائر الوسطى", Forms.Form16.commune.Text)
                Forms.Form16.commune.Text = "باب الواد"
                ' Saving the employer details shows one message.
                Assert.Single(Answering(Sub() Forms.Form16.Button1.PerformClick()))
                Forms.Form16.Button2.PerformClick()
                Assert.True(Forms.Form7.Visible)
                ' Going back to Form7 shows the commune just saved.
                Assert.Equal("باب الواد", Forms.Form7.commune.Text)
            End Sub)
    End Sub
End Class
