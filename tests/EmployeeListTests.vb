''' <summary>
''' Tests Form7's employee list on a new database. Each test stores employee 1 with StoreEmployee
''' and logs in, then checks the grid, the details and photo of the clicked row, the surname search,
''' and deletion. The last test checks, through Screens.Adapter, how the program's OleDb command
''' binds its parameters.
''' </summary>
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
                ' The base shown is 26040, compared to six decimal places.
                Assert.Equal(26040, CDbl(Forms.Form7.monsb.Text), 6)
                Assert.Equal(New Size(37, 41), Forms.Form7.PictureBox2.Image.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub SearchKeepsTheSurnamesThatStartWithTheText()
        OnScreen(
            Sub()
                StoreEmployee()
                LogIn()
                ' The search keeps surnames that start with the text; a word found only later in
                ' the surname leaves the grid empty.
                Forms.Form7.TextBox1.Text = "بن"
                Assert.Equal(1, Forms.Form7.DataGridView1.Rows.Count)
                Forms.Form7.TextBox1.Text = "علي"
                Assert.Equal(0, Forms.Form7.DataGridView1.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeletedEmployeeLeavesTheListAndThePhoto()
        OnScreen(
            Sub()
                StoreEmployee()
                SelectEmployee()
                ' Deleting asks Yes and then reports with OK, two boxes in all.
                Assert.Equal(2, Answering(Sub() Forms.Form7.Button11.PerformClick(), DialogResult.Yes, DialogResult.OK).Count)
                Assert.Equal(0, Query("select * from tb1").Rows.Count)
                Assert.Equal(0, Forms.Form7.DataGridView1.Rows.Count)
                ' After the deletion, the picture box holds a 202 by 235 image instead of the 37
                ' by 41 photo.
                Assert.Equal(New Size(202, 235), Forms.Form7.PictureBox2.Image.Size)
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
                ' Values bind in the order they were added, whatever their names, so @second
                ' receives 1 and @first receives 3.
                Assert.Equal({1L, 2L, 3L}, ds.Tables(0).Rows(0).ItemArray.Cast(Of Long)())
            End Sub)
    End Sub
End Class
