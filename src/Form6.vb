' Loads every row of the nat table from the paie.mdb Access database beside the executable into a
' grid, lets the user pick a row, and passes the chosen position and its amount to Form2. data3
' fills the grid on load. A cell click copies columns 1 and 2 into pos and postee. Button1 sends
' them to Form2, reloads Form2, closes this form and shows Form2.
Imports System.Data.OleDb
Public Class Form6
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=<database-password>; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim dp3 As OleDbDataAdapter

    Sub data3()
        con.Open()

        dp3 = New OleDbDataAdapter("Select * From nat ", con)
        Dim ds As New DataSet()
        ds.Clear()
        dp3.Fill(ds, "nat")
        con.Close()

        DataGridView1.DataSource = ds.Tables("nat")
        ' Widths and headers address columns by position, so nat must have at least three columns
        ' in this order.
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 150  'set columnwidth for partcular columnIndex no is 1 for example 
        DataGridView1.Columns(2).Width = 60
        DataGridView1.Columns(0).HeaderText = "الرقم"
        DataGridView1.Columns(1).HeaderText = "       المنصب"
        DataGridView1.Columns(2).HeaderText = "القيمة"
        DataGridView1.Refresh()

    End Sub

    Private Sub Form6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        data3()
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Clicks on the header row give a RowIndex of -1, which Item would reject.
        If e.RowIndex = -1 Then Exit Sub
        pos.Text = DataGridView1.Item(1, e.RowIndex).Value
        postee.Text = DataGridView1.Item(2, e.RowIndex).Value
    End Sub

    Protected Overridable Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim ss As Double
        If pos.Text = "" Then
            MsgBox("قم باختيار منصب الموظف  ", MsgBoxStyle.Information, "renvafen message ")
        Else
            ' Val reads only leading numeric text, so an empty or non-numeric amount counts as
            ' zero and Form2 receives "0,00".
            If Val(postee.Text) = 0 Then
                Form2.poste.Text = "0,00"
                Form2.poss.Text = pos.Text
                Form2.data2()
                Form2.data3()
                Me.Close()
                Form2.Show()
            Else
                ' The amount keeps its fraction. The format adds culture group separators, e.g.
                ' 1500.5 becomes 1,500.50 under en-US.
                ss = postee.Text
                Form2.poste.Text = ss.ToString("##,##,###.00")
                Form2.poss.Text = pos.Text
                Form2.data2()
                Form2.data3()
                Me.Close()
                Form2.Show()
            End If

        End If
    End Sub
End Class
