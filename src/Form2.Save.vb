' Adds a new employee row to tb1 from the form's fields, copies the employee's photo under the
' employee number, and advances the next-number counter kept in tb3. Button7 picks a photo: it
' shows the photo in Picbox and leaves its path in patch.Text, and Button6 later copies that file
' into the photo folder, falling back to vide.jpg when no image was chosen. Button6 checks the
' required fields and asks for confirmation. It inserts only when the number in n is absent from
' tb1, then writes n to tb3 and reloads n.Text with the stored value plus one. Clicking adre, nomf
' or pref switches the keyboard layout to Arabic or French for typing in those boxes.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only a mouse click triggers the switch, so reaching the box with Tab keeps whatever layout
    ''' was active before.
    ''' </summary>
    Private Sub adre_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles adre.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub

    ''' <summary>
    ''' nomf and pref take French text, and clicking either one switches to the French layout; the
    ''' two handlers do the same thing.
    ''' </summary>
    Private Sub nomf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nomf.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("fr-FR"))
    End Sub

    Private Sub pref_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pref.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("fr-FR"))
    End Sub

  
    ''' <summary>
    ''' Steps run in a fixed order: duplicate check, insert, photo copy, counter update in tb3, then
    ''' reading the next number back into n.Text. The photo copy and the counter update both read
    ''' n.Text before it is replaced at the end.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        ' If any of the three is empty, only a message is shown and no connection is opened.
        If (noma.Text = "") Or (prea.Text = "") Or (TextBox2.Text = "") Then
            MsgBox("يجب ادخال معطيات الموظف اولا  ", MsgBoxStyle.Information, "nadir message")
        Else
            Dim yes As MsgBoxResult = MsgBox("هــل  تريـد  فعـلا إضافة الموظف " & noma.Text & "  " & prea.Text & " ؟ ", MsgBoxStyle.YesNo, "samir message")
            Try
            If yes = vbYes Then


                ' Without a chosen photo, the default vide.jpg path goes into patch.Text so the
                ' later File.Copy has a source file, and the form shows the matching built-in
                ' image.
                If Picbox.Image Is Nothing Then
                    patch.Text = Application.StartupPath & "\photo\vide.jpg"
                    Picbox.Image = My.Resources.vide
                End If


                ' The connection is opened only after the user confirms. Closing it at the end
                ' also runs when the user answered No or a step below failed, and Close on a
                ' connection that was never opened does nothing.
                Dim cmd As OleDbCommand = New OleDbCommand
                cmd.Connection = con
                con.Open()
                cmd.Parameters.Clear()
                ' Checks whether the number in n is already used. Here the value is passed as the
                ' text of n, while the insert below converts it with CInt.
                cmd.CommandText = "select n from tb1 where n=@uuu"
                cmd.Parameters.AddWithValue("@uuu", n.Text)
                Dim dr As OleDbDataReader
                dr = cmd.ExecuteReader
                ' Read returns False when no row matches, and that is the only case in which the
                ' employee is inserted. The reader is closed first because the connection can't
                ' run another command while a reader is open on it.
                If dr.Read = False Then
                    dr.Close()
                    cmd.Parameters.Clear()
                    ' OleDb binds these parameters by position, not by name, so the AddWithValue
                    ' calls below must stay in the same order as the column list. Adding, removing
                    ' or moving a column means changing both lists in step.
                    cmd.CommandText = ("insert into tb1(n,noma,prea,nomf,pref,lieun,daten,nemp,sfam,nbre,ccp,datee,dates,nss,adre,cho,silke,roteba,categorie,echlant,postes,postem,sb,fami,exp,expm,idr,deu,monreg,monact,monadm,montech,monrisque,mondom,moninsp,mondoc,ftravail,joza,total,ss,impp,ne,bpri,spri,irgpri,monpri,ncho,p1,p2,p3,p4,p5,p6,p7,p8,p9,p10) values (@n,@noma,@prea,@nomf,@pref,@lieun,@daten,@nemp,@sfam,@nbre,@ccp,@datee,@dates,@nss,@adre,@cho,@silke,@roteba,@categorie,@echlant,@postes,@postem,@sb,@fami,@exp,@expm,@idr,@deu,@monreg,@monact,@monadm,@montech,@monrisque,@mondom,@moninsp,@mondoc,@ftravail,@joza,@total,@ss,@imp,@ne,@bpri,@spri,@irgpri,@monpri,@ncho,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)")
                    cmd.Parameters.AddWithValue("@n", CInt(Trim(n.Text)))
                    cmd.Parameters.AddWithValue("@noma", (noma.Text))
                    cmd.Parameters.AddWithValue("@prea", (prea.Text))
                    cmd.Parameters.AddWithValue("@nomf", (nomf.Text))
                    cmd.Parameters.AddWithValue("@pref", (pref.Text))
                    cmd.Parameters.AddWithValue("@lieun", (lieun.Text))
                    cmd.Parameters.AddWithValue("@daten", (daten.Text))
                    cmd.Parameters.AddWithValue("@nemp", (ComboBox1.Text))
                    cmd.Parameters.AddWithValue("@sfam", (ComboBox2.Text))
                    cmd.Parameters.AddWithValue("@nbre", (nbre.Text))
                    cmd.Parameters.AddWithValue("@ccp", (ccp.Text))
                    cmd.Parameters.AddWithValue("@datee", (datee.Text))
                    cmd.Parameters.AddWithValue("@dates", (dates.Text))
                    cmd.Parameters.AddWithValue("@nss", (nss.Text))
                    cmd.Parameters.AddWithValue("@adre", (adre.Text))
                    cmd.Parameters.AddWithValue("@cho", (TextBox1.Text))
                    cmd.Parameters.AddWithValue("@silke", (Label6.Text))
                    cmd.Parameters.AddWithValue("@roteba", (TextBox2.Text))
                    ' CDbl and CInt throw InvalidCastException on empty or non-numeric text, and
                    ' by then the connection is already open; the Finally below closes it. Only
                    ' noma, prea and TextBox2 are checked beforehand.
                    cmd.Parameters.AddWithValue("@categorie", CDbl(Trim(Label7.Text)))
                    cmd.Parameters.AddWithValue("@echlant", CDbl(Trim(Label8.Text)))
                    cmd.Parameters.AddWithValue("@postes", (poss.Text))
                    cmd.Parameters.AddWithValue("@postem", CDbl(Trim(poste.Text)))
                    cmd.Parameters.AddWithValue("@sb", CDbl(Trim(sbtext.Text)))
                    ' Unlike CDbl, Val never throws: empty text gives 0 and "3 x" gives 3. Val
                    ' reads only a period as the decimal point, while CDbl follows the current
                    ' culture, so "2,5" gives 2 with Val but 2.5 with CDbl under a comma-decimal
                    ' culture.
                    cmd.Parameters.AddWithValue("@fami", Val(Trim(fam.Text)))
                    cmd.Parameters.AddWithValue("@exp", CDbl(Trim(dara.Text)))
                    cmd.Parameters.AddWithValue("@expm", CDbl(Trim(exp.Text)))
                    cmd.Parameters.AddWithValue("@idr", Val(Trim(def.Text)))
                    cmd.Parameters.AddWithValue("@deu", Val(Trim(autre.Text)))
                    cmd.Parameters.AddWithValue("@monreg", CDbl(Trim(monreg.Text)))
                    cmd.Parameters.AddWithValue("@monact", CDbl(Trim(monact.Text)))
                    cmd.Parameters.AddWithValue("@monadm", CDbl(Trim(monadm.Text)))
                    cmd.Parameters.AddWithValue("@montech", CDbl(Trim(montech.Text)))
                    cmd.Parameters.AddWithValue("@monrisque", CDbl(Trim(monrisque.Text)))
                    cmd.Parameters.AddWithValue("@mondom", CDbl(Trim(mondom.Text)))
                    cmd.Parameters.AddWithValue("@moninsp", CDbl(Trim(moninsp.Text)))
                    cmd.Parameters.AddWithValue("@mondoc", CDbl(Trim(mondoc.Text)))
                    cmd.Parameters.AddWithValue("@ftravail", CDbl(Trim(ftravail.Text)))
                    cmd.Parameters.AddWithValue("@joza", CDbl(Trim(joza.Text)))
                    cmd.Parameters.AddWithValue("@total", CDbl(Trim(total.Text)))
                    cmd.Parameters.AddWithValue("@ss", CDbl(Trim(ss.Text)))
                    cmd.Parameters.AddWithValue("@imp", CDbl(Trim(imp.Text)))
                    cmd.Parameters.AddWithValue("@ne", CDbl(Trim(ne.Text)))
                    cmd.Parameters.AddWithValue("@bpri", CDbl(Trim(bpri.Text)))
                    cmd.Parameters.AddWithValue("@spri", CDbl(Trim(spri.Text)))
                    cmd.Parameters.AddWithValue("@irgpri", CDbl(Trim(irgpri.Text)))
                    cmd.Parameters.AddWithValue("@monpri", CDbl(Trim(monpri.Text)))
                    cmd.Parameters.AddWithValue("@nncho", CInt(Trim(ncho.Text)))
                    cmd.Parameters.AddWithValue("@p1", CInt(Trim(p1.Text)))
                    cmd.Parameters.AddWithValue("@p2", CInt(Trim(p2.Text)))
                    cmd.Parameters.AddWithValue("@p3", CInt(Trim(p3.Text)))
                    cmd.Parameters.AddWithValue("@p4", CInt(Trim(p4.Text)))
                    cmd.Parameters.AddWithValue("@p5", CInt(Trim(p5.Text)))
                    cmd.Parameters.AddWithValue("@p6", CInt(Trim(p6.Text)))
                    cmd.Parameters.AddWithValue("@p7", CInt(Trim(p7.Text)))
                    cmd.Parameters.AddWithValue("@p8", CInt(Trim(p8.Text)))
                    cmd.Parameters.AddWithValue("@p9", CInt(Trim(p9.Text)))
                    cmd.Parameters.AddWithValue("@p10", CInt(Trim(p10.Text)))
                    ' If the insert throws, the photo copy and the counter update are skipped, and
                    ' the Finally still closes the connection.
                    cmd.ExecuteNonQuery()
                    MsgBox("تــم إضافة الموظف  " & noma.Text & "  " & prea.Text & " بنجاح  ", MsgBoxStyle.Information, "samir message ")

                    ' A photo file left under this number, by an employee deleted since, is
                    ' overwritten.
                    File.Copy(patch.Text, Application.StartupPath + "\photo\" & n.Text & ".jpg", True)

                    ' tb3 keeps the last number saved. This update has no WHERE clause, so every
                    ' row in tb3 receives the new value.
                    cmd.Parameters.Clear()
                    cmd.CommandText = "update tb3 set n=@a"
                    cmd.Parameters.AddWithValue("@a", CInt(Trim(n.Text)))
                    cmd.ExecuteNonQuery()

                    vid()

                    ' dp is a form-level adapter, replaced here on each save and filled over the
                    ' same open connection.
                    dp = New OleDbDataAdapter("Select * From tb3 ", con)
                    Dim ds As DataSet = New DataSet


                    ds.Clear()
                    dp.Fill(ds, "tb3")

                    ' The next number is the first column of tb3's first row plus one: after
                    ' saving employee 17, tb3 holds 17 and n.Text shows 18. An empty tb3 would
                    ' make Rows(0) throw.
                    n.Text = ds.Tables(0).Rows(0).Item(0) + 1
                Else
                    ' When the number is taken, the reader is closed and a warning is shown. The
                    ' form keeps its data, so the number can be changed and the employee saved
                    ' again.
                    dr.Close()
                    MsgBox("عفوا رقم الموظف  موجود ", MsgBoxStyle.Information, "nadir message")

                End If

                ' cmd is disposed only when no step above threw; the Finally closes the connection
                ' either way.
                cmd.Dispose()




            Else
            End If

            Finally
            con.Close()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Lets the user pick a JPEG and shows it in Picbox. Cancelling the dialog leaves both the
    ''' previous image and patch.Text as they were.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim OpenFileDialog1 As New OpenFileDialog()
        OpenFileDialog1.Filter = "image file|*.jpg"
        OpenFileDialog1.Title = "Select Picture"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' If reading or decoding the file throws, Picbox and patch.Text keep their old values,
            ' because both are assigned only after the image is built.
            Dim FilePath As String = OpenFileDialog1.FileName
            ' The stream holds the file's bytes in memory, so the file is not held open while the
            ' image lives.
            Picbox.Image = System.Drawing.Image.FromStream(AddPictureToBox(FilePath))
            ' Button6 copies the file named in patch.Text into the photo folder, so it must name
            ' the same file that Picbox shows.
            patch.Text = OpenFileDialog1.FileName
        End If

    End Sub

    ''' <summary>
    ''' Returns a stream over the file's bytes, read into memory, so the file itself is closed
    ''' when this returns.
    ''' </summary>
    Public Function AddPictureToBox(ByVal filename As String) As MemoryStream

        ' When FromStream is called, the stream is left open for the life of the Bitmap; it holds
        ' no file handle.

        Dim s As New MemoryStream(File.ReadAllBytes(filename))
        ' A MemoryStream built from a byte array starts at position 0, which is where FromStream
        ' begins reading; a missing or unreadable file throws from ReadAllBytes before any stream
        ' exists.
        Return s
    End Function

End Class
