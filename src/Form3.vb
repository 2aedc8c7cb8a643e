' Lists the rows of the cho table in a grid, lets the user pick one by clicking a row, and on
' confirmation hands the picked code and name to Form2, resets Form2's amount fields and shows it.
' The grid click fills ncho and cho, and Button1 reads them back, so a row click must come before
' a confirmed choice.
Imports System.Data.OleDb
Public Class Form3
    ''' <summary>
    ''' One connection is shared by the form and is opened and closed inside data() on each load;
    ''' the database file is expected in the application's startup folder.
    ''' </summary>
    Private con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" + Application.StartupPath + "\paie.mdb")
    Private dp As OleDbDataAdapter

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call data()
    End Sub
    Sub data()
        Dim ds As DataSet
        ' Open happens before Try, so if opening fails there is nothing to close; once the
        ' connection is open, Finally closes it even if Fill throws, and the grid is then not
        ' rebound.
        con.Open()
        Try
        dp = New OleDbDataAdapter("Select * From cho ORDER BY cod", con)
        ds = New DataSet
        ds.Clear()
        dp.Fill(ds, "cho")
        Finally
        con.Close()
        End Try
        ' The table is bound directly, so the grid columns follow the SELECT * column order: index
        ' 0 is taken as the code, 1 as the name and 2 as the sector, and the width and header
        ' setup below needs at least three columns.
        DataGridView1.DataSource = ds.Tables("cho")

        DataGridView1.Columns(0).Width = 40
        DataGridView1.Columns(1).Width = 266
        DataGridView1.Columns(2).Width = 300
        DataGridView1.Columns(0).HeaderText = "الرقم"
        DataGridView1.Columns(1).HeaderText = "                  الشعبة            "
        DataGridView1.Columns(2).HeaderText = "         القطاع        "

        DataGridView1.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rep As MsgBoxResult
        ' The text "-1" in ncho is treated as no row picked yet.
        If ncho.Text = "-1" Then
            MsgBox("قم باختيار الشعبة للموظف  ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Karim message ")
        Else
            rep = MsgBox("لقد قمت باختيار شعبة  " + cho.Text + " هل تريد تاكيد الاختيار ", MsgBoxStyle.YesNo, "Karim message")
            If rep = MsgBoxResult.Yes Then
                Form2.TextBox2.Text = ""
                Form2.ncho.Text = ncho.Text
                Form2.TextBox1.Text = cho.Text

                ' Closing does not end this handler; the Form2 assignments below still run before
                ' Form2 is shown.
                Me.Close()
                Form2.bpri.Text = "0,00"
                Form2.spri.Text = "0,00"
                Form2.irgpri.Text = "0,00"
                Form2.monpri.Text = "0,00"
                Form2.total.Text = "0,00"

                Form2.ss.Text = "0,00"
                Form2.imp.Text = "0,00"
                Form2.ne.Text = "0,00"
                Form2.Label6.Text = ""
                Form2.Label7.Text = "0"
                Form2.Label8.Text = "0"
                Form2.sbtext.Text = "0,00"
                Form2.poss.Text = "لا شيء"
                Form2.poste.Text = "0,00"
                Form2.autre.Text = "0.00"
                Form2.fam.Text = "0.00"
                Form2.def.Text = "0.00"
                Form2.exp.Text = "0,00"
                Form2.dara.Text = "0"
                Form2.p1.Text = "0"
                Form2.p2.Text = "0"
                Form2.p3.Text = "0"
                Form2.p4.Text = "0"
                Form2.p5.Text = "0"
                Form2.p6.Text = "0"
                Form2.p7.Text = "0"
                Form2.p8.Text = "0"
                Form2.p9.Text = "0"
                Form2.p10.Text = "0"

                Form2.monpri.Text = "0,00"
                Form2.monreg.Text = "0,00"
                Form2.monact.Text = "0,00"
                Form2.monadm.Text = "0,00"
                Form2.montech.Text = "0,00"
                Form2.monrisque.Text = "0,00"

                Form2.mondom.Text = "0,00"
                Form2.moninsp.Text = "0,00"
                Form2.mondoc.Text = "0,00"
                Form2.ftravail.Text = "0,00"
                Form2.joza.Text = "0,00"


                Form2.Show()
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks give RowIndex -1 and are ignored, so Item is never read with an invalid
        ' row.
        If e.RowIndex = -1 Then
            Exit Sub
        End If
        ' Column 0 goes to ncho and column 1 to cho, the same pair that Button1_Click later copies
        ' to Form2.
        ncho.Text = DataGridView1.Item(0, e.RowIndex).Value
        cho.Text = DataGridView1.Item(1, e.RowIndex).Value

    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Runs on every cell formatting event and assigns the same two colors each time: Snow for
        ' rows and Ivory for alternating rows.
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.Snow
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub
End Class
