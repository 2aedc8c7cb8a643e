''' <summary>
''' Tests Form2, the new-employee screen, by driving it as a user would, inside OnScreen, so each
''' test starts on a new database, an emptied photo folder and fresh default forms. Most tests log
''' in and open Form2 from Form7. They fill its fields, pick rows in the picker forms Form3 to Form6
''' with ClickRow, and answer its message boxes through Answering. Then they read the result back
''' from tb1 and tb3 with Query, or from Form2's own labels. Other tests set Form2's fields or call
''' its methods directly on the default instance, without logging in, to check one calculation.
''' </summary>
Public Class AddEmployeeTests

    ''' <summary>
    ''' Form7's Button1 opens the default Form2 instance, which the tests then reach through
    ''' Forms.Form2.
    ''' </summary>
    Private Shared Sub OpenForm2()
        LogIn()
        Forms.Form7.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub AddedEmployeeIsStoredWithPayWorkedOut()
        OnScreen(
            Sub()
                OpenForm2()
                Dim form2 As Form2 = Forms.Form2
                ' On the new database the first proposed employee number is 1.
                Assert.Equal("1", form2.n.Text)
                form2.noma.Text = "بن علي"
                form2.prea.Text = "أحمد"
                form2.Button1.PerformClick()
                ClickRow(Forms.Form3.DataGridView1, 0)
                ' Picking a row in Form3 asks a question, and the test answers it Yes.
                Answering(Sub() Forms.Form3.Button1.PerformClick(), DialogResult.Yes)
                form2.Button2.PerformClick()
                ClickRow(Forms.Form4.DataGridView1, 1)
                Forms.Form4.Button1.PerformClick()
                form2.Button4.PerformClick()
                ClickRow(Forms.Form5.DataGridView1, 3)
                Forms.Form5.Button1.PerformClick()
                form2.Button5.PerformClick()
                ClickRow(Forms.Form6.DataGridView1, 2)
                Forms.Form6.Button1.PerformClick()
                ' Saving opens two boxes, a question answered Yes and then a notice answered OK;
                ' the count of two checked below depends on exactly these.
                Dim shown As List(Of String) = Answering(Sub() form2.Button6.PerformClick(), DialogResult.Yes, DialogResult.OK)

                Assert.Equal(2, shown.Count)
                Dim row As DataRow = Query("select * from tb1").Rows.Cast(Of DataRow)().Single()
                Assert.Equal({"بن علي", "الإدارة العامة", "ملحق إدارة", "رئيس مكتب"}, {row("noma"), row("cho"), row("roteba"), row("postes")}.Select(Function(v) CStr(v)))
                ' The stored amounts add up as follows: total 26044 is 17055 + 2565 + 2500 + 3924,
                ' and net ne 22056.4 is 26044 less 2343.6 less 1644.
                Assert.Equal({17055, 3, 2565, 2500, 3924, 26044, 2343.6, 1644, 22056.4, 17658, 14461.74},
                             {row("sb"), row("exp"), row("expm"), row("postem"), row("monadm"), row("total"), row("ss"), row("impp"), row("ne"), row("bpri"), row("monpri")}.Select(Function(v) Math.Round(CDbl(v), 2)))
                ' After the save, tb3 holds 1, the number just used.
                Assert.Equal(1L, Query("select n from tb3").Rows(0)(0))
                ' OnScreen removed every photo except vide.jpg beforehand, so 1.jpg, named after
                ' the employee number, can only come from this save.
                Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "photo", "1.jpg")))
                ' After a successful save, the form is reset for the next employee: the number
                ' moves on and the name and amounts are cleared.
                Assert.Equal({"2", "", "0,00", "0,00"}, {form2.n.Text, form2.noma.Text, form2.total.Text, form2.ne.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAfterAFailedOneStoresTheEmployeeOverADeletedOnesPhoto()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                ' Deleting employee 1 empties tb1, so Form2 proposes number 1 again.
                Answering(Sub() Forms.Form7.Button11.PerformClick(), DialogResult.Yes, DialogResult.OK)
                OpenForm2()
                Dim form2 As Form2 = Forms.Form2
                Assert.Equal("1", form2.n.Text)
                form2.noma.Text = "بن علي"
                form2.prea.Text = "أحمد"
                form2.TextBox2.Text = "ملحق إدارة"
                ' With no division number in ncho, the save fails with an InvalidCastException
                ' raised out of the click.
                Assert.Throws(Of InvalidCastException)(Sub() Answering(Sub() form2.Button6.PerformClick(), DialogResult.Yes))
                form2.ncho.Text = "1"
                Answering(Sub() form2.Button6.PerformClick(), DialogResult.Yes, DialogResult.OK)
                ' The retry leaves exactly one row and a counter of 1, so the failed attempt
                ' stored no row and did not advance the number.
                Assert.Equal(1, Query("select * from tb1").Rows.Count)
                Assert.Equal(1L, Query("select n from tb3").Rows(0)(0))
                Assert.Equal("2", form2.n.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FractionalRatesAndPostAmountsAreShownAsTheyAreTotalled()
        OnScreen(
            Sub()
                Dim form2 As Form2 = Forms.Form2
                form2.sbtext.Text = "10,000.00"
                form2.p3.Text = "2.5"
                form2.p10.Text = "0.5"
                Forms.Form6.Show()
                Forms.Form6.pos.Text = "رئيس مكتب"
                Forms.Form6.postee.Text = "1500.5"
                Forms.Form6.Button1.PerformClick()
                ' 2.5% and 0.5% of the base 10000 give 250 and 50, and the total is 10000 + 250 +
                ' 50 + 1500.5 = 11800.5.
                Assert.Equal({250, 50, 1500.5, 11800.5}, {form2.monact, form2.ftravail, form2.poste, form2.total}.Select(Function(l) CDbl(l.Text)))
                Forms.Form6.Show()
                Forms.Form6.pos.Text = "رئيس مكتب"
                ' An empty post amount is shown as zero rather than rejected.
                Forms.Form6.postee.Text = ""
                Forms.Form6.Button1.PerformClick()
                Assert.Equal("0,00", form2.poste.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithoutNameSaysSoAndWritesNothing()
        OnScreen(
            Sub()
                OpenForm2()
                ' With no name entered, the save shows a single message and writes no row.
                Assert.Equal({"يجب ادخال معطيات الموظف اولا  "}, Answering(Sub() Forms.Form2.Button6.PerformClick()))
                Assert.Equal(0, Query("select * from tb1").Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub IncomeTaxFollowsTheBracketsAndTheAbatement()
        OnScreen(
            Sub()
                Dim form2 As Form2 = Forms.Form2
                ' 120000 a year and less pays nothing; 20000 a month is taxed 2000, less the
                ' abatement's floor of 1000; 30000 is taxed 4000, less its cap of 1500; 150000 a
                ' month falls in the 35% bracket, and so does 1000000, past the table's last bound.
                Assert.Equal({0, 1000, 2500, 40000, 337500}, {10000, 20000, 30000, 150000, 1000000}.Select(Function(m) CDbl(form2.IRG2008(m))))
                Assert.Equal(337500, CDbl(Forms.Form22.IRG2008(1000000)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Division11IsPaidByTheHour()
        OnScreen(
            Sub()
                Dim form2 As Form2 = Forms.Form2
                form2.ncho.Text = "11"
                form2.sbtext.Text = "9,000.00"
                form2.p1.Text = "30"
                form2.p6.Text = "10"
                ' The test calls data2 and then data3 directly to fill the labels read below, with
                ' no screen opened.
                form2.data2()
                form2.data3()
                ' 9000 a month is 51.92 an hour for 173.33 hours, paid for 108.33 hours.
                Assert.Equal({5060.09, 5.19, 6186.72, 557.1, 0, 5629.62},
                             {form2.bpri, form2.monrisque, form2.total, form2.ss, form2.imp, form2.ne}.Select(Function(l) CDbl(l.Text)))
            End Sub)
    End Sub
End Class
