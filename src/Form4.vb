Imports System.Data.OleDb
''' <summary>
''' Grade picker of Form2: lists the grades in rot of division d. Clicking a row chooses it, and
''' OK copies the grade, its base pay, flat bonus and allowance rates into Form2.
''' </summary>
Public Class Form4
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim dp As OleDbDataAdapter
    ''' <summary>
    ''' The division code; it must be set before the form loads.
    ''' </summary>
    Public d As Integer
    ''' <summary>
    ''' The grid row that was clicked; rot.Text = "" means none yet.
    ''' </summary>
    Protected srow As Integer

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        data()
    End Sub

    Sub data()
        con.Open()
        dp = New OleDbDataAdapter("Select * From rot where cod=? ORDER BY categorie", con)
        dp.SelectCommand.Parameters.AddWithValue("@cod", d)
        Dim ds As New DataSet
        dp.Fill(ds, "rot")
        con.Close()
        DataGridView1.DataSource = ds.Tables("rot")
        ' Columns by position: 0 cod, 1 roteba, 2 silke, 3 categorie, 4 indice, 5 sb, 6 joza and
        ' 7 to 16 the rates p1 to p10, which stay hidden with the code.
        DataGridView1.Columns(1).HeaderText = "الرتبة"
        DataGridView1.Columns(2).HeaderText = "السلك"
        DataGridView1.Columns(3).HeaderText = "الصنف"
        DataGridView1.Columns(4).HeaderText = "الرقم الاستدلالي"
        DataGridView1.Columns(5).HeaderText = "الأجر القاعدي"
        DataGridView1.Columns(6).HeaderText = "الجزافي"
        DataGridView1.Columns(1).Width = 200
        DataGridView1.Columns(2).Width = 150
        For c As Integer = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Columns(c).Visible = c >= 1 And c <= 6
        Next
        DataGridView1.Refresh()
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A click on the column header gives row index -1, which has no cells.
        If e.RowIndex = -1 Then Exit Sub
        srow = e.RowIndex
        rot.Text = DataGridView1.Item(1, e.RowIndex).Value
    End Sub

    Protected Overridable Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If rot.Text = "" Then
            MsgBox("قم باختيار رتبة الموظف  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Form2.TextBox2.Text = rot.Text
        Form2.Label6.Text = DataGridView1.Item(2, srow).Value
        Form2.Label7.Text = DataGridView1.Item(3, srow).Value
        Form2.Label8.Text = DataGridView1.Item(4, srow).Value
        Form2.sbtext.Text = CDbl(DataGridView1.Item(5, srow).Value).ToString("##,##,###.00")
        Dim joza As Double = DataGridView1.Item(6, srow).Value
        Form2.joza.Text = If(joza = 0, "0,00", joza.ToString("##,##,###.00"))
        Form2.p1.Text = DataGridView1.Item(7, srow).Value
        Form2.p2.Text = DataGridView1.Item(8, srow).Value
        Form2.p3.Text = DataGridView1.Item(9, srow).Value
        Form2.p4.Text = DataGridView1.Item(10, srow).Value
        Form2.p5.Text = DataGridView1.Item(11, srow).Value
        Form2.p6.Text = DataGridView1.Item(12, srow).Value
        Form2.p7.Text = DataGridView1.Item(13, srow).Value
        Form2.p8.Text = DataGridView1.Item(14, srow).Value
        Form2.p9.Text = DataGridView1.Item(15, srow).Value
        Form2.p10.Text = DataGridView1.Item(16, srow).Value
        ' The echelon belonged to the old category, so it is chosen again.
        Form2.exp.Text = "0,00"
        Form2.dara.Text = "0"
        Form2.data2()
        Form2.data3()
        Me.Close()
        Form2.Show()
    End Sub
End Class
