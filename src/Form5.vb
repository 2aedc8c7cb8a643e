' Shows a grade and experience table for the record index held in the public field a, then passes
' the chosen values back to Form2. data2 fills the grid when the form loads. A row click copies
' its grade and experience into okk and ok. Button1 turns the experience into an amount, writes it
' with the grade into Form2, closes this form, and makes Form2 reload through its data2 and data3.
Imports System.Data.OleDb

Public Class Form5
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=CHANGE_ME; Data Source=" & Application.StartupPath + "\paie.mdb")
    Dim dp2 As OleDbDataAdapter
    ''' <summary>
    ''' The division of the employee being edited: Form2's here, Form22's in Form55.
    ''' </summary>
    Protected Overridable Function division() As Integer
        Return Val(Form2.ncho.Text)
    End Function
    Public Sub data2()
        ' Divisions 10 and 11 read table expc sorted by echalant; any other division reads exp
        ' with no ordering.
        If division() = 11 Or division() = 10 Then
            con.Open()

            dp2 = New OleDbDataAdapter("Select * From expc where indice=" & a & " ORDER BY echalant", con)
            Dim ds As New DataSet
            ds.Clear()
            dp2.Fill(ds, "expc")
            con.Close()
            DataGridView1.DataSource = ds.Tables("expc")
            DataGridView1.Columns.Item(0).Width = 50
            DataGridView1.Columns.Item(1).Width = 50
            DataGridView1.Columns.Item(2).Width = 59

            DataGridView1.Columns.Item(0).HeaderText = "الصنف"
            DataGridView1.Columns.Item(1).HeaderText = "الدرجة"
            DataGridView1.Columns.Item(2).HeaderText = "الخبرة"
            ' Column 0 is hidden, and the click handler reads only columns 1 and 2.
            DataGridView1.Columns.Item(0).Visible = False
            DataGridView1.Refresh()

        Else
            con.Open()
            dp2 = New OleDbDataAdapter("Select * From exp where indice=" & a, con)
            Dim ds As New DataSet
            ds.Clear()
            dp2.Fill(ds, "exp")
            con.Close()
            DataGridView1.DataSource = ds.Tables("exp")
            DataGridView1.Columns.Item(0).Width = 50
            DataGridView1.Columns.Item(1).Width = 50
            DataGridView1.Columns.Item(2).Width = 59

            DataGridView1.Columns.Item(0).HeaderText = "الصنف"
            DataGridView1.Columns.Item(1).HeaderText = "الدرجة"
            DataGridView1.Columns.Item(2).HeaderText = "الخبرة"
            DataGridView1.Columns.Item(0).Visible = False
            DataGridView1.Refresh()

        End If

    End Sub

    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        data2()

    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A click on a column header gives RowIndex -1, which has no data row to copy.
        If e.RowIndex = -1 Then
            Exit Sub
        End If
        okk.Text = DataGridView1(1, e.RowIndex).Value
        ok.Text = DataGridView1(2, e.RowIndex).Value
    End Sub


    ''' <summary>
    ''' The value of a is joined straight into the queries in data2, so callers must set it before
    ''' the form loads.
    ''' </summary>
    Public a As Integer
    Public aaa As Integer
    Protected Overridable Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If ok.Text = "" Then
            MsgBox("قم باختيار درجة الموظف  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        ' An experience of zero sets the amount to the literal "0,00" and skips the rate
        ' calculation.
        If Val(ok.Text) = 0 Then
            Form2.exp.Text = "0,00"
            Form2.dara.Text = okk.Text

            Me.Close()
            Form2.Show()
            Form2.data2()
            Form2.data3()

            Exit Sub
        End If
        ' For example, ok = 3 gives 3 × 90 × 1.4 = 378 in division 11, and 3 × 45 = 135 otherwise,
        ' before formatting.
        If Val(Form2.ncho.Text) = 11 Then
            Form2.exp.Text = (Val(ok.Text) * 90 * 1.4).ToString("##,##,###.00")

        Else
            Form2.exp.Text = (Val(ok.Text) * 45).ToString("##,##,###.00")

        End If
        Form2.dara.Text = okk.Text

        Me.Close()
        Form2.Show()
        Form2.data2()
        Form2.data3()
    End Sub
End Class
