''' <summary>
''' Tests Form22, the edit screen, which each test opens through OpenForm22 on employee 1, stored
''' and selected in Form7 on a new database. Pickers set the division (Form33), grade (Form44),
''' echelon (Form55) and post (Form66). The tests check the pay Form22 recomputes, the rows its save
''' writes to tb1, and how its buttons close or keep the screens. PickersAskForARowFirst opens the
''' pickers alone, with no employee stored.
''' </summary>
Public Class EditEmployeeTests

    ''' <summary>Form22 opened on stored employee 1 from Form7.</summary>
    Private Shared Function OpenForm22() As Form22
        StoreEmployee()
        SelectEmployee()
        ' Form7's Button6 opens Form22 on the employee clicked in the grid.
        Forms.Form7.Button6.PerformClick()
        Return Forms.Form22
    End Function

    <Fact>
    Public Sub NewGradeAndEchelonAreSavedWithTheirPay()
        OnScreen(
            Sub()
                Dim form22 As Form22 = OpenForm22()
                Assert.Equal("بن علي", form22.noma.Text)
                form22.Button2.PerformClick()
                ClickRow(Forms.Form44.DataGridView1, 2)
                Forms.Form44.Button1.PerformClick()
                form22.Button4.PerformClick()
                ClickRow(Forms.Form55.DataGridView1, 5)
                Forms.Form55.Button1.PerformClick()
                ' Unlike Form2, saving here shows a single message and asks no question.
                Assert.Single(Answering(Sub() form22.Button6.PerformClick()))

                Dim row As DataRow = Query("select * from tb1 where n=1").Rows(0)
                Assert.Equal("متصرف", row("roteba"))
                ' Base 26010 and echelon 5 (145 points, 6525) of category 13, with 25% of
                ' administration allowance and the post's 2500 kept.
                Assert.Equal({13, 5, 6525, 8133.75, 43168.75, 3885.3, 5284, 33999.45},
                             {row("categorie"), row("exp"), row("expm"), row("monadm"), row("total"), row("ss"), row("impp"), row("ne")}.Select(Function(v) Math.Round(CDbl(v), 2)))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAfterAFailedOneStoresTheChange()
        OnScreen(
            Sub()
                Dim form22 As Form22 = OpenForm22()
                form22.noma.Text = "بن عمر"
                ' An empty Label7 makes the save throw an InvalidCastException.
                form22.Label7.Text = ""
                Assert.Throws(Of InvalidCastException)(Sub() form22.Button6.PerformClick())
                ' With Label7 set back to 8, the category StoreEmployee stored, the same save goes
                ' through.
                form22.Label7.Text = "8"
                Assert.Single(Answering(Sub() form22.Button6.PerformClick()))
                Assert.Equal("بن عمر", Query("select noma from tb1 where n=1").Rows(0)(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub FractionalRatesAndPostAmountsAreShownAsTheyAreTotalled()
        OnScreen(
            Sub()
                Dim form22 As Form22 = OpenForm22()
                form22.p3.Text = "2.5"
                form22.p10.Text = "0.5"
                Forms.Form66.Show()
                Forms.Form66.pos.Text = "رئيس مكتب"
                Forms.Form66.postee.Text = "1500.5"
                Forms.Form66.Button1.PerformClick()
                ' 2.5% and 0.5% of base 17055 and echelon 2565.
                Assert.Equal({490.5, 98.1, 1500.5, 25633.1}, {form22.monact, form22.ftravail, form22.poste, form22.total}.Select(Function(l) Math.Round(CDbl(l.Text), 2)))
            End Sub)
    End Sub

    <Fact>
    Public Sub BackAfterANewDivisionClosesTheEditScreen()
        OnScreen(
            Sub()
                Dim form22 As Form22 = OpenForm22()
                form22.Button1.PerformClick()
                ClickRow(Forms.Form33.DataGridView1, 1)
                ' Choosing a division asks a question, answered Yes, before the back button is
                ' tried.
                Answering(Sub() Forms.Form33.Button1.PerformClick(), DialogResult.Yes)
                form22.Button3.PerformClick()
                ' After a new division, Button3 disposes Form22 and shows Form7 again.
                Assert.True(form22.IsDisposed)
                Assert.True(Forms.Form7.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub PickersAskForARowFirst()
        OnScreen(
            Sub()
                For Each picker As Form In {Forms.Form44, Forms.Form55, Forms.Form66}
                    picker.Show()
                    ' Each picker has exactly one button; clicking it with no row chosen shows one
                    ' message and leaves the picker open.
                    Dim ok As Button = picker.Controls.OfType(Of Button)().Single()
                    Assert.Single(Answering(Sub() ok.PerformClick()))
                    Assert.True(picker.Visible)
                Next
            End Sub)
    End Sub
End Class
