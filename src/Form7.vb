' Lists employees from table tb1 of paie.mdb in a grid, lets the user narrow the list by a prefix
' of noma typed in TextBox1, and shows the clicked employee's fields and photo in labels. On load,
' info fills the grid and clears the labels, then datahome copies the first tb2 row into the
' header labels. The labels, above all nemp, are the shared state: a row click sets them, info
' clears them, and most buttons refuse to navigate while nemp is empty. Every query opens and
' closes the single shared connection itself, so no query may start while another still holds it
' open.
Imports System.Data
Imports System.Data.OleDb
Public Class Form7
    'decleration de la connection
    Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Jet OLEDB:Database Password=YOUR_DB_PASSWORD; Data Source=" & Application.StartupPath & "\paie.mdb")
    ''' <summary>
    ''' Reassigned by info, datasr and datahome on each call, so it only ever holds the SELECT of
    ''' the most recent query.
    ''' </summary>
    Dim dp As OleDbDataAdapter
    ''' <summary>
    ''' Only info fills this DataSet, and it clears it first so a reload replaces the rows instead
    ''' of appending them; datasr and datahome each use a local DataSet that shadows this field.
    ''' </summary>
    Dim ds As New DataSet
    Dim srow As Integer
#Region "Effects"
    ''' <summary>
    ''' Hides rather than closes, so this instance and its selected employee stay in memory while
    ''' Form2 is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Application.Exit()
    End Sub
    ''' <summary>
    ''' Opens Form16 without requiring a selected employee, unlike most other navigation buttons
    ''' here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Form16.Show()
    End Sub
    ''' <summary>
    ''' nemp is filled only by a grid row click and emptied by info, so an empty nemp means no
    ''' employee is selected; the same guard repeats in the handlers for Button6, 8, 9, 10, 11 and
    ''' 12.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        Form17.Show()
    End Sub
    ''' <summary>
    ''' Hover effect: each MouseMove handler paints its button red and the matching MouseLeave
    ''' restores the resting colour, which is WhiteSmoke for every button except Button3, which
    ''' returns to Silver.
    ''' </summary>
    Private Sub Button4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button4.MouseMove
        Button4.BackColor = Color.Red
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Button4.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        Button1.BackColor = Color.Red
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        Button3.BackColor = Color.Red
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Button3.BackColor = Color.Silver
    End Sub

    Private Sub Button5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        Button5.BackColor = Color.Red
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Button5.BackColor = Color.WhiteSmoke
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        ' The photo is read into memory, so photo\<n>.jpg is not held open; the image itself is
        ' released here while this form is hidden, and taken out of the box so it is not painted.
        If PictureBox2.Image Is Nothing Then
        Else
            PictureBox2.Image.Dispose()
            PictureBox2.Image = Nothing
        End If
        ' The guard above only rules out empty text, so nemp must hold digits for CInt to succeed.
        Form22.dd = CInt(nemp.Text)
        Form22.Show()
    End Sub
#End Region

    ''' <summary>
    ''' info must finish and close con before datahome opens it again, because opening an
    ''' OleDbConnection that is already open throws.
    ''' </summary>
    Private Sub Form7_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        info()
        datahome()
    End Sub

#Region "FUNCTIONS"
    ''' <summary>
    ''' Reloads every tb1 row ordered by n, binds it to the grid with only the first three columns
    ''' shown, then resets the search box and every employee label, which is what empties the
    ''' selection after a delete.
    ''' </summary>
    Sub info()
        con.Open()
        dp = New OleDbDataAdapter("Select * From tb1 ORDER BY n ", con)
        ds.Clear()
        dp.Fill(ds, "tb1")
        con.Close()

        ' Binding replaces whatever datasr bound earlier; columns are addressed by position, so
        ' tb1 must yield at least 57 columns or the Columns(n) calls throw.
        DataGridView1.DataSource = ds.Tables("tb1")
        DataGridView1.Columns(0).HeaderText = "الرقم"
        DataGridView1.Columns(1).HeaderText = "    اللقب     "
        DataGridView1.Columns(2).HeaderText = "  الاسم   "
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 110
        DataGridView1.Columns(2).Width = 110
        DataGridView1.Columns(3).Visible = False
        DataGridView1.Columns(4).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(8).Visible = False
        DataGridView1.Columns(9).Visible = False
        DataGridView1.Columns(10).Visible = False
        DataGridView1.Columns(11).Visible = False
        DataGridView1.Columns(12).Visible = False
        DataGridView1.Columns(13).Visible = False
        DataGridView1.Columns(14).Visible = False
        DataGridView1.Columns(15).Visible = False
        DataGridView1.Columns(16).Visible = False
        DataGridView1.Columns(17).Visible = False
        DataGridView1.Columns(18).Visible = False
        DataGridView1.Columns(19).Visible = False
        DataGridView1.Columns(20).Visible = False
        DataGridView1.Columns(21).Visible = False
        DataGridView1.Columns(22).Visible = False
        DataGridView1.Columns(23).Visible = False
        DataGridView1.Columns(24).Visible = False
        DataGridView1.Columns(25).Visible = False
        DataGridView1.Columns(26).Visible = False
        DataGridView1.Columns(27).Visible = False
        DataGridView1.Columns(28).Visible = False
        DataGridView1.Columns(29).Visible = False
        DataGridView1.Columns(30).Visible = False
        DataGridView1.Columns(31).Visible = False
        DataGridView1.Columns(32).Visible = False
        DataGridView1.Columns(33).Visible = False
        DataGridView1.Columns(34).Visible = False
        DataGridView1.Columns(35).Visible = False
        DataGridView1.Columns(36).Visible = False
        DataGridView1.Columns(37).Visible = False
        DataGridView1.Columns(38).Visible = False
        DataGridView1.Columns(39).Visible = False
        DataGridView1.Columns(40).Visible = False
        DataGridView1.Columns(41).Visible = False
        DataGridView1.Columns(42).Visible = False
        DataGridView1.Columns(43).Visible = False
        DataGridView1.Columns(44).Visible = False
        DataGridView1.Columns(45).Visible = False
        DataGridView1.Columns(46).Visible = False
        DataGridView1.Columns(47).Visible = False
        DataGridView1.Columns(48).Visible = False
        DataGridView1.Columns(49).Visible = False
        DataGridView1.Columns(50).Visible = False
        DataGridView1.Columns(51).Visible = False
        DataGridView1.Columns(52).Visible = False
        DataGridView1.Columns(53).Visible = False
        DataGridView1.Columns(54).Visible = False
        DataGridView1.Columns(55).Visible = False
        DataGridView1.Columns(56).Visible = False
        DataGridView1.Refresh()
        ' Clearing a non-empty search box raises TextChanged, so datasr runs once with the pattern
        ' % and rebinds the grid to its own DataSet.
        TextBox1.Text = ""
        TextBox1.Select()
        ' Clearing nemp is what blocks the guarded buttons until another row is clicked.
        nemp.Text = ""
        noma.Text = ""
        prea.Text = ""
        nomf.Text = ""
        pref.Text = ""
        nemp.Text = ""
        lieun.Text = ""
        daten.Text = ""
        sf.Text = ""
        poste.Text = ""
        natemp.Text = ""
        adres.Text = ""
        datee.Text = ""
        dates.Text = ""
        ccp.Text = ""
        ss.Text = ""
        monsb.Text = ""
        monss.Text = ""
        ' Switches the keyboard input language to the ar-DZ culture so typing in the search box
        ' needs no manual layout change; TextBox1_MouseClick does the same on every click in the
        ' box.
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    ''' <summary>
    ''' Copies the clicked row into the labels by column position and loads photo\&lt;nemp&gt;.jpg
    ''' from the startup folder. ReadAllBytes throws if that file does not exist.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Row index -1 is the header row, which carries no employee.
        If e.RowIndex = -1 Then Exit Sub
        nemp.Text = DataGridView1.Item(0, e.RowIndex).Value
        noma.Text = DataGridView1.Item(1, e.RowIndex).Value
        prea.Text = DataGridView1.Item(2, e.RowIndex).Value
        nomf.Text = DataGridView1.Item(3, e.RowIndex).Value
        pref.Text = DataGridView1.Item(4, e.RowIndex).Value
        ' Cells are read by position, not by name, so reordering tb1's columns moves data into the
        ' wrong labels; note that daten reads column 6 while lieun reads column 5.
        daten.Text = DataGridView1.Item(6, e.RowIndex).Value
        lieun.Text = DataGridView1.Item(5, e.RowIndex).Value
        sf.Text = DataGridView1.Item(8, e.RowIndex).Value
        poste.Text = DataGridView1.Item(17, e.RowIndex).Value
        natemp.Text = DataGridView1.Item(7, e.RowIndex).Value
        datee.Text = DataGridView1.Item(11, e.RowIndex).Value
        dates.Text = DataGridView1.Item(12, e.RowIndex).Value
        adres.Text = DataGridView1.Item(14, e.RowIndex).Value
        ccp.Text = DataGridView1.Item(10, e.RowIndex).Value
        ss.Text = DataGridView1.Item(13, e.RowIndex).Value
        ' Column 39 is scaled by 100/9: a value of 450 gives 45000 / 9 = 5000 in monsb, while
        ' monss shows 450 unchanged.
        monsb.Text = (DataGridView1.Item(39, e.RowIndex).Value * 100) / 9
        monss.Text = (DataGridView1.Item(39, e.RowIndex).Value)
        '-----------------------------------lecture du photo
        PictureBox2.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Application.StartupPath + "\photo\" + nemp.Text + ".jpg")))

    End Sub

    ''' <summary>
    ''' Filters tb1 by a prefix of noma taken from the search box and rebinds the grid with the same
    ''' column layout as info.
    ''' </summary>
    Sub datasr()
        con.Open()
        dp = New OleDbDataAdapter("Select * From tb1 Where noma Like @noma ORDER BY n", con)
        ' The trailing % makes this a prefix match after trimming spaces: typing " Ben " searches
        ' for Ben%, and an empty box gives %, which matches every non-null noma. The text travels
        ' as a parameter, so quotes typed by the user do not change the SQL.
        dp.SelectCommand.Parameters.AddWithValue("@noma", Trim(TextBox1.Text) & "%")
        ' A fresh local DataSet is bound on each call, so the form's ds field keeps the last full
        ' list loaded by info.
        Dim ds As New DataSet
        ds.Clear()
        dp.Fill(ds, "tb1")
        con.Close()

        ' Unlike info, this does not clear the labels, so the previous selection stays on screen
        ' even when its row is filtered out of the grid.
        DataGridView1.DataSource = ds.Tables("tb1")
        DataGridView1.Columns(0).HeaderText = "الرقم"
        DataGridView1.Columns(1).HeaderText = "    اللقب     "
        DataGridView1.Columns(2).HeaderText = "  الاسم   "
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 110
        DataGridView1.Columns(2).Width = 110
        DataGridView1.Columns(3).Visible = False
        DataGridView1.Columns(4).Visible = False
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        DataGridView1.Columns(7).Visible = False
        DataGridView1.Columns(8).Visible = False
        DataGridView1.Columns(9).Visible = False
        DataGridView1.Columns(10).Visible = False
        DataGridView1.Columns(11).Visible = False
        DataGridView1.Columns(12).Visible = False
        DataGridView1.Columns(13).Visible = False
        DataGridView1.Columns(14).Visible = False
        DataGridView1.Columns(15).Visible = False
        DataGridView1.Columns(16).Visible = False
        DataGridView1.Columns(17).Visible = False
        DataGridView1.Columns(18).Visible = False
        DataGridView1.Columns(19).Visible = False
        DataGridView1.Columns(20).Visible = False
        DataGridView1.Columns(21).Visible = False
        DataGridView1.Columns(22).Visible = False
        DataGridView1.Columns(23).Visible = False
        DataGridView1.Columns(24).Visible = False
        DataGridView1.Columns(25).Visible = False
        DataGridView1.Columns(26).Visible = False
        DataGridView1.Columns(27).Visible = False
        DataGridView1.Columns(28).Visible = False
        DataGridView1.Columns(29).Visible = False
        DataGridView1.Columns(30).Visible = False
        DataGridView1.Columns(31).Visible = False
        DataGridView1.Columns(32).Visible = False
        DataGridView1.Columns(33).Visible = False
        DataGridView1.Columns(34).Visible = False
        DataGridView1.Columns(35).Visible = False
        DataGridView1.Columns(36).Visible = False
        DataGridView1.Columns(37).Visible = False
        DataGridView1.Columns(38).Visible = False
        DataGridView1.Columns(39).Visible = False
        DataGridView1.Columns(40).Visible = False
        DataGridView1.Columns(41).Visible = False
        DataGridView1.Columns(42).Visible = False
        DataGridView1.Columns(43).Visible = False
        DataGridView1.Columns(44).Visible = False
        DataGridView1.Columns(45).Visible = False
        DataGridView1.Columns(46).Visible = False
        DataGridView1.Columns(47).Visible = False
        DataGridView1.Columns(48).Visible = False
        DataGridView1.Columns(49).Visible = False
        DataGridView1.Columns(50).Visible = False
        DataGridView1.Columns(51).Visible = False
        DataGridView1.Columns(52).Visible = False
        DataGridView1.Columns(53).Visible = False
        DataGridView1.Columns(54).Visible = False
        DataGridView1.Columns(55).Visible = False
        DataGridView1.Columns(56).Visible = False
        DataGridView1.Refresh()
    End Sub
    ''' <summary>
    ''' Runs a database query on every keystroke, and also on the change caused when info clears the
    ''' box.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        datasr()
    End Sub
    Private Sub TextBox1_MouseClick(sender As Object, e As MouseEventArgs) Handles TextBox1.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    ''' <summary>
    ''' These are grid-wide styles, so setting them on every cell formatting pass only reapplies the
    ''' same orange and ivory row alternation.
    ''' </summary>
    Private Sub DataGridView1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.Orange
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
    End Sub

    ''' <summary>
    ''' Checks noma rather than nemp; a row click sets both and info clears both, so the effect is
    ''' the same.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If noma.Text = "" Then
            MsgBox("قم باختيار موظف ", MsgBoxStyle.Information, "renvafen message")
        Else
            Form9.Show()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Loads tb2 and copies columns 1 to 7 of its first row into the header labels; column 0 is
    ''' skipped and any further rows are ignored.
    ''' </summary>
    Sub datahome()
        con.Open()
        dp = New OleDbDataAdapter("Select * From tb2 ", con)
        Dim ds As New DataSet
        ds.Clear()
        dp.Fill(ds, "tb2")
        con.Close()
        ' Rows(0) requires tb2 to hold at least one row, otherwise loading the form fails here.
        nomh.Text = ds.Tables(0).Rows(0).Item(1)
        neh.Text = ds.Tables(0).Rows(0).Item(2)
        nh.Text = ds.Tables(0).Rows(0).Item(3)
        adresh.Text = ds.Tables(0).Rows(0).Item(4)
        wilaya.Text = ds.Tables(0).Rows(0).Item(5)
        daira.Text = ds.Tables(0).Rows(0).Item(6)
        commune.Text = ds.Tables(0).Rows(0).Item(7)
    End Sub
#End Region

    ''' <summary>
    ''' Same selection guard as Button5, but leading to Form11.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        Form11.Show()
    End Sub

    ''' <summary>
    ''' Same selection guard, leading to Form18.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        Form18.Show()
    End Sub


    Private Sub Button6_MouseMove(sender As Object, e As MouseEventArgs) Handles Button6.MouseMove
        Button6.BackColor = Color.Red
    End Sub

    Private Sub Button11_MouseMove(sender As Object, e As MouseEventArgs) Handles Button11.MouseMove
        Button11.BackColor = Color.Red
    End Sub

    Private Sub Button9_MouseMove(sender As Object, e As MouseEventArgs) Handles Button9.MouseMove
        Button9.BackColor = Color.Red
    End Sub

    Private Sub Button10_MouseMove(sender As Object, e As MouseEventArgs) Handles Button10.MouseMove
        Button10.BackColor = Color.Red
    End Sub

    Private Sub Button12_MouseMove(sender As Object, e As MouseEventArgs) Handles Button12.MouseMove
        Button12.BackColor = Color.Red
    End Sub

    Private Sub Button7_MouseMove(sender As Object, e As MouseEventArgs) Handles Button7.MouseMove
        Button7.BackColor = Color.Red
    End Sub

    Private Sub Button8_MouseMove(sender As Object, e As MouseEventArgs) Handles Button8.MouseMove
        Button8.BackColor = Color.Red
    End Sub

    Private Sub Button6_MouseLeave(sender As Object, e As EventArgs) Handles Button6.MouseLeave
        Button6.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button11_MouseLeave(sender As Object, e As EventArgs) Handles Button11.MouseLeave
        Button11.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button9_MouseLeave(sender As Object, e As EventArgs) Handles Button9.MouseLeave
        Button9.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button10_MouseLeave(sender As Object, e As EventArgs) Handles Button10.MouseLeave
        Button10.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button12_MouseLeave(sender As Object, e As EventArgs) Handles Button12.MouseLeave
        Button12.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button7_MouseLeave(sender As Object, e As EventArgs) Handles Button7.MouseLeave
        Button7.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub Button8_MouseLeave(sender As Object, e As EventArgs) Handles Button8.MouseLeave
        Button8.BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' Same selection guard, leading to Form14.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        Form14.Show()

    End Sub

    ''' <summary>
    ''' Same selection guard, leading to Form15.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
            Exit Sub
        End If
        Me.Hide()
        Form15.Show()
    End Sub

    ''' <summary>
    ''' Deletes the selected employee from tb1 after a Yes/No confirmation that names them, then
    ''' reloads the list and shows the placeholder photo.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If nemp.Text = "" Then
            MsgBox("قم باختيار الموظف المراد حذفه", MsgBoxStyle.Information, "renvafen message")
            Exit Sub
        End If
        Dim x As MsgBoxResult
        x = MsgBox("هــل  تريـد  فعـلا حذف الموظف " & noma.Text & "  " & prea.Text & " ؟ ", MsgBoxStyle.YesNo, "renvafen message")
        If x = vbYes Then
            Dim comm As New OleDbCommand()
            comm.Connection = con
            con.Open()
            Try
            ' One command serves both statements: the @f5 parameter added here stays in Parameters
            ' and binds the same number to the DELETE below.
            comm.CommandText = "select n from tb1 where n=@f5"
            comm.Parameters.AddWithValue("@f5", nemp.Text)
            ' Confirms the row still exists first; if it is already gone, nothing is deleted and
            ' no success message appears.
            Dim dr As OleDbDataReader = comm.ExecuteReader()
            If dr.Read Then
                ' The reader must be closed before ExecuteNonQuery, because the connection cannot
                ' run a second command while a reader is open on it.
                dr.Close()
                comm.CommandText = "delete from tb1 where n=@f5"
                comm.ExecuteNonQuery()
                MsgBox("تم حذف الموظف بنجاح", MsgBoxStyle.Information, "renvafen message")
            Else
                dr.Close()
            End If
            comm.Dispose()
            Finally
            ' Runs even if a query throws, so con is closed before info tries to open it again.
            con.Close()
            End Try
            ' info reloads the grid and clears nemp, so the guarded buttons stay blocked until
            ' another row is clicked.
            info()
            ' The deleted employee's photo is replaced by photo\vide.jpg from the startup folder,
            ' which must exist or ReadAllBytes throws.
            PictureBox2.Image = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Application.StartupPath + "\photo\vide.jpg")))
        Else
            Exit Sub
        End If
    End Sub
End Class
