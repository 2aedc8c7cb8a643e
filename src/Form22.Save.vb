' Saves edits to one employee row of table tb1 and keeps that employee's photo file in step with
' them. Clicking certain text boxes switches the keyboard layout to Arabic or French. Button12
' lets the user pick a new .jpg, shows it at once and keeps its path in patch3. Button6 then
' copies that file over the photo named after n, writes every field back with an UPDATE, reloads
' the row into ds and calls form(). form() shows the saved photo, keeps its path in patch2 for the
' next comparison, and reformats the amount boxes.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    Private Sub noma_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles noma.MouseClick
        ' InputLanguage.FromCulture looks for an installed keyboard layout matching the culture;
        ' noma, prea, lieun and adre each switch to the Arabic layout this way when clicked.
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    Private Sub prea_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles prea.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    Private Sub lieun_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lieun.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    Private Sub adre_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles adre.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub
    '<<<<<<<<<<<<<<<<<<<<frensh language>>>>>>>>>>>>>>>>>>>>>>>>>

    Private Sub nomf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles nomf.MouseClick
        ' nomf and pref switch to the French layout in the same way.
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("fr-FR"))

    End Sub
    Private Sub pref_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pref.MouseClick
        InputLanguage.CurrentInputLanguage = InputLanguage.FromCulture(New System.Globalization.CultureInfo("fr-FR"))

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If pic2.Image Is Nothing Then
        Else
            pic2.Image.Dispose()
        End If
        ' The box must not paint the disposed image while the message below is shown; form()
        ' gives it the saved photo again.
        pic2.Image = Nothing
        data3()
        Dim cmd As New OleDbCommand
        cmd.Connection = con
        ' The connection is opened before the Try, so a failed Open leaves nothing for the Finally
        ' to close.
        con.Open()
        Try
        cmd.Parameters.Clear()
        ' This checks the image again after data3() has run, in case a new image was set.
        If pic2.Image Is Nothing Then
        Else
            pic2.Image.Dispose()
        End If
        ' Both images are released before the photo file below is replaced.
        If ImageA Is Nothing Then
        Else
            ImageA.Dispose()
        End If
        If ImageB Is Nothing Then
        Else
            ImageB.Dispose()
        End If

        ' patch2 holds the path of the saved photo, set by form(); patch3 holds the file picked in
        ' Button12. If they are equal, no new photo was picked and the file is left alone.
        If patch2.Text = patch3.Text Then
        Else
            If patch3.Text = "" Then
            Else
                ' File.Delete does not throw when the file is missing. The delete is needed
                ' because File.Copy without overwrite throws when the target exists.
                System.IO.File.Delete(Application.StartupPath & "\photo\" & n.Text & ".jpg")
                System.IO.File.Copy(patch3.Text, Application.StartupPath & "\photo\" & n.Text & ".jpg")
            End If
            ' Cleared in both branches, so a later save does not copy the same file again.
            patch3.Text = ""
        End If

        ' OleDb ignores parameter names and binds values by position, so the AddWithValue calls
        ' below must stay in the same order as the placeholders here. @ll, added last, fills the
        ' WHERE clause.
        cmd.CommandText = "update tb1 set noma=@noma,prea=@prea,nomf=@nomf,pref=@pref,lieun=@lieun,daten=@daten,nemp=@nemp,sfam=@sfam,nbre=@nbre,ccp=@ccp,datee=@datee,dates=@dates,nss=@nss,adre=@adre,cho=@cho,silke=@silke,roteba=@roteba,categorie=@categorie,echlant=@echlant,postes=@postes,postem=@postem,sb=@sb,fami=@fami,exp=@exp,expm=@expm,idr=@idr,deu=@deu,monreg=@monreg,monact=@monact,monadm=@monadm,montech=@montech,monrisque=@monrisque,mondom=@mondom,moninsp=@moninsp,mondoc=@mondoc,ftravail=@ftravail,joza=@joza,total=@total,ss=@ss,impp=@imp,ne=@ne,bpri=@bpri,spri=@spri,irgpri=@irgpri,monpri=@monpri,ncho=@ncho,p1=@p1,p2=@p2,p3=@p3,p4=@p4,p5=@p5,p6=@p6,p7=@p7,p8=@p8,p9=@p9,p10=@p10 where n=@ll"
        cmd.Parameters.AddWithValue("@noma", noma.Text)
        cmd.Parameters.AddWithValue("@prea", prea.Text)
        cmd.Parameters.AddWithValue("@nomf", nomf.Text)
        cmd.Parameters.AddWithValue("@pref", pref.Text)
        cmd.Parameters.AddWithValue("@lieun", lieun.Text)
        cmd.Parameters.AddWithValue("@daten", daten.Text)
        cmd.Parameters.AddWithValue("@nemp", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@sfam", ComboBox2.Text)
        cmd.Parameters.AddWithValue("@nbre", nbre.Text)
        cmd.Parameters.AddWithValue("@ccp", ccp.Text)
        cmd.Parameters.AddWithValue("@datee", datee.Text)
        cmd.Parameters.AddWithValue("@dates", dates.Text)
        cmd.Parameters.AddWithValue("@nss", nss.Text)
        cmd.Parameters.AddWithValue("@adre", adre.Text)
        cmd.Parameters.AddWithValue("@cho", TextBox1.Text)
        cmd.Parameters.AddWithValue("@silke", Label6.Text)
        cmd.Parameters.AddWithValue("@roteba", TextBox2.Text)
        ' CDbl parses in the current culture and throws on empty or non-numeric text. Any such
        ' failure stops the save before ExecuteNonQuery runs, and the Finally below closes the
        ' connection.
        cmd.Parameters.AddWithValue("@categorie", CDbl(Trim(Label7.Text)))
        cmd.Parameters.AddWithValue("@echlant", CDbl(Trim(Label8.Text)))
        cmd.Parameters.AddWithValue("@postes", poss.Text)
        cmd.Parameters.AddWithValue("@postem", CDbl(Trim(poste.Text)))
        cmd.Parameters.AddWithValue("@sb", CDbl(Trim(sbtext.Text)))
        cmd.Parameters.AddWithValue("@fami", CDbl(Trim(fam.Text)))
        cmd.Parameters.AddWithValue("@exp", CDbl(Trim(dara.Text)))
        cmd.Parameters.AddWithValue("@expm", CDbl(Trim(exp.Text)))
        cmd.Parameters.AddWithValue("@idr", CDbl(Trim(def.Text)))
        cmd.Parameters.AddWithValue("@deu", CDbl(Trim(autre.Text)))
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
        ' Integer fields use CInt. It rounds decimal text and throws on empty or non-numeric text,
        ' like CDbl above.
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
        cmd.Parameters.AddWithValue("@ll", CInt(Trim(n.Text)))

        ' The affected-row count is not checked. If no row has this n, nothing changes and the
        ' message below is still shown.
        cmd.ExecuteNonQuery()
        MsgBox("تــم تعديل بيانات الموظف  " & noma.Text & "  " & prea.Text & " بنجاح  ", MsgBoxStyle.Information, Title:="samir message ")
        cmd.Dispose()
        Finally
        con.Close()
        End Try
        ' This reload runs only when the Try finishes without an exception. An exception passes
        ' through the Finally and skips it, so the form keeps its old data and pic2 stays empty.
        con.Open()
        ' The table is cleared before Fill so the single row is not appended to the rows loaded
        ' before.
        dp = New OleDbDataAdapter("Select * From tb1 where n=" & dd, con)
        ds.Clear()
        dp.Fill(ds, "tb1")
        con.Close()
        ' Position 0 makes the controls bound to ds show the reloaded row.
        BindingContext(ds, "tb1").Position = 0
        ' form() runs after the rebind because it reads n and the amount boxes that the binding
        ' has just filled.
        form()


    End Sub
    Sub form()
        ' This disposes whichever image is shown, ImageA from an earlier load or ImageB from a
        ' pick, before ImageA is replaced.
        If pic2.Image Is Nothing Then
        Else
            pic2.Image.Dispose()
        End If

        ' Throws if no photo file exists for n. The file is read into memory, so it is not held
        ' open while ImageA is in use.
        ImageA = Image.FromStream(AddPictureToBox(Application.StartupPath & "\photo\" & n.Text & ".jpg"))
        pic2.Image = ImageA
        ' The path recorded here is what Button6 compares patch3 against.
        patch2.Text = Application.StartupPath & "\photo\" & n.Text & ".jpg"
        ' The pattern gives two fixed decimals, with group separators from the current culture. In
        ' en-US, 1234567.5 becomes "1,234,567.50" and 0.5 becomes ".50" because no integer digit
        ' is forced. Each box must already hold numeric text, or CDbl throws and the boxes after
        ' it stay unformatted.
        exp.Text = CDbl(exp.Text).ToString("##,##,###.00")
        poste.Text = CDbl(poste.Text).ToString("##,##,###.00")
        sbtext.Text = CDbl(sbtext.Text).ToString("##,##,###.00")
        monreg.Text = CDbl(monreg.Text).ToString("##,##,###.00")
        monact.Text = CDbl(monact.Text).ToString("##,##,###.00")
        monadm.Text = CDbl(monadm.Text).ToString("##,##,###.00")
        montech.Text = CDbl(montech.Text).ToString("##,##,###.00")
        monrisque.Text = CDbl(monrisque.Text).ToString("##,##,###.00")
        mondom.Text = CDbl(mondom.Text).ToString("##,##,###.00")
        moninsp.Text = CDbl(moninsp.Text).ToString("##,##,###.00")
        mondoc.Text = CDbl(mondoc.Text).ToString("##,##,###.00")
        ftravail.Text = CDbl(ftravail.Text).ToString("##,##,###.00")
        joza.Text = CDbl(joza.Text).ToString("##,##,###.00")
        total.Text = CDbl(total.Text).ToString("##,##,###.00")
        ss.Text = CDbl(ss.Text).ToString("##,##,###.00")
        imp.Text = CDbl(imp.Text).ToString("##,##,###.00")
        ne.Text = CDbl(ne.Text).ToString("##,##,###.00")
        bpri.Text = CDbl(bpri.Text).ToString("##,##,###.00")
        spri.Text = CDbl(spri.Text).ToString("##,##,###.00")
        irgpri.Text = CDbl(irgpri.Text).ToString("##,##,###.00")
        monpri.Text = CDbl(monpri.Text).ToString("##,##,###.00")

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim dig As New OpenFileDialog()

        ' Only .jpg files are offered, matching the fixed .jpg name the save writes to.
        dig.Filter = "image file|*.jpg"
        dig.Title = "Select Picture"
        If dig.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim imagePath As String = dig.FileName
            ' The stream holds the file's bytes in memory, as form() reads them, so the file is
            ' not held open while ImageB lives.
            ImageB = Image.FromStream(AddPictureToBox(imagePath))
            ' The new image is only shown here. The photo file on disk changes only when Button6
            ' saves.
            pic2.Image = ImageB


        End If
        ' Set even when the dialog is cancelled. A cancelled dialog gives an empty file name,
        ' which Button6 treats as no new photo.
        patch3.Text = dig.FileName
    End Sub
    ''' <summary>
    ''' Reads the file into memory. Ownership of the stream passes to the caller; the file itself
    ''' is closed when this returns.
    ''' </summary>
    Public Function AddPictureToBox(ByVal filename As String) As MemoryStream
        ' Image.FromStream needs its stream to stay open for as long as the image is used, so the
        ' stream is returned open and not disposed here.
        Dim srcFileStream As New MemoryStream(File.ReadAllBytes(filename))
        Return srcFileStream
    End Function
End Class
