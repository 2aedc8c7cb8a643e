Public Class EmployeeListTests

    <Fact>
    Public Sub StoredEmployeeIsListedWithDetailsAndPhoto()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                Assert.Equal(1, Forms.Form7.DataGridView1.Rows.Count)
                Assert.Equal("بن علي", Forms.Form7.noma.Text)
                Assert.Equal("ملحق إدارة", Forms.Form7.poste.Text)
                Assert.Equal(26040, CDbl(Forms.Form7.monsb.Text), 6)
                Assert.Equal(New Size(37, 41), Forms.Form7.PictureBox2.Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub ParametersBindByPositionNotByName()
        OnScreen(
            Sub()
                Dim adapter As Object = Screens.Adapter("select @second as a, ? as b, @first as c")
                adapter.SelectCommand.Parameters.AddWithValue("@first", 1)
                adapter.SelectCommand.Parameters.AddWithValue("@x", 2)
                adapter.SelectCommand.Parameters.AddWithValue("@second", 3)
                Dim ds As New DataSet
                adapter.Fill(ds, "t")
                Assert.Equal({1L, 2L, 3L}, ds.Tables(0).Rows(0).ItemArray.Cast(Of Long)())
            End Sub)
    End Sub
End Class
