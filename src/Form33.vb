' Lists the rows of the cho table from the paie.mdb Access file beside the executable and lets the
' user pick one for Form22. Loading fills the grid, and clicking a row copies its first two
' columns into ncho and cho. Button1 confirms the pick, writes it into Form22, resets many Form22
' fields to zero text and switches to that form. Button2 goes back to Form22 without changing
' anything there. The one connection is opened and closed inside data().
Imports System.Data.OleDb
Public Class Form33
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    Dim dp As OleDbDataAdapter
    '----------------- loading data to Datagridview----------------------

    Private Sub Form33_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        data()
    End Sub
    Public Sub data()

        con.Open()
        ' Rows come back sorted by the cod column, so the grid shows them in that order.
        dp = New OleDbDataAdapter("Select * From cho ORDER BY cod", con)
        Dim ds As New DataSet
        ds.Clear()
        dp.Fill(ds, "cho")
        con.Close()

        DataGridView1.DataSource = ds.Tables("cho")
        ' The widths and headers below address columns by position, so the query must return at
        ' least three columns. Fewer would raise an index error.
        DataGridView1.Columns(0).Width = 40
        DataGridView1.Columns(1).Width = 266
        DataGridView1.Columns(2).Width = 300

        DataGridView1.Columns(0).HeaderText = "الرقم"
        DataGridView1.Columns(1).HeaderText = "                  الشعبة            "
        DataGridView1.Columns(2).HeaderText = "         القطاع        "
        DataGridView1.Refresh()


    End Sub
    '-------------ok button-----------------

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If ncho still holds exactly this text, no row has been chosen yet. The user gets a
        ' prompt, and Form22 is left untouched.
        If ncho.Text = "you123" Then
            MsgBox("قم باختيار الشعبة للموظف  ", MsgBoxStyle.Information, "renvafen message ")
        Else
            ' The chosen name goes into the question, and Form22 is only changed when the answer
            ' is Yes.
            Dim choix As MsgBoxResult = MsgBox("لقد قمت باختيار شعبة  " & cho.Text & " هل تريد تاكيد الاختيار ", MsgBoxStyle.YesNo, "renvafen message")
            If choix = MsgBoxResult.Yes Then
                Form22.TextBox2.Text = ""
                Form22.ncho.Text = ncho.Text
                Form22.TextBox1.Text = cho.Text
                ' Form22 is a separate form, so its fields can still be set and shown after this
                ' one closes.
                Me.Close()
                Form22.bpri.Text = "0,00"
                Form22.spri.Text = "0,00"
                Form22.irgpri.Text = "0,00"
                Form22.monpri.Text = "0,00"
                Form22.total.Text = "0,00"


                Form22.ss.Text = "0,00"
                Form22.imp.Text = "0,00"
                Form22.ne.Text = "0,00"
                Form22.Label6.Text = ""
                Form22.Label7.Text = "0"
                Form22.Label8.Text = "0"
                Form22.sbtext.Text = "0,00"
                Form22.poss.Text = "لا شيء"

                Form22.poste.Text = "0,00"
                Form22.autre.Text = "0.00"
                Form22.fam.Text = "0.00"
                Form22.def.Text = "0.00"
                Form22.exp.Text = "0,00"
                Form22.dara.Text = "0"
                Form22.p1.Text = "0"
                Form22.p2.Text = "0"
                Form22.p3.Text = "0"
                Form22.p4.Text = "0"
                Form22.p5.Text = "0"
                Form22.p6.Text = "0"
                Form22.p7.Text = "0"
                Form22.p8.Text = "0"
                Form22.p9.Text = "0"
                Form22.p10.Text = "0"
                Form22.monpri.Text = "0,00"
                Form22.monreg.Text = "0,00"
                Form22.monact.Text = "0,00"
                Form22.monadm.Text = "0,00"
                Form22.montech.Text = "0,00"
                Form22.monrisque.Text = "0,00"
                Form22.mondom.Text = "0,00"
                Form22.moninsp.Text = "0,00"
                Form22.mondoc.Text = "0,00"
                Form22.ftravail.Text = "0,00"
                Form22.joza.Text = "0,00"
                Form22.Show()

            End If
        End If

    End Sub

    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' A click on the column header row gives index -1. Leaving here avoids reading a row that
        ' does not exist.
        If e.RowIndex = -1 Then Exit Sub
        ' Column 0 feeds ncho and column 1 feeds cho. Button1 later passes these two values to
        ' Form22.
        ncho.Text = DataGridView1.Item(0, e.RowIndex).Value
        cho.Text = DataGridView1.Item(1, e.RowIndex).Value

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Form22.Show()
    End Sub

    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ''  مقياس الالوان 
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.Snow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub
End Class
