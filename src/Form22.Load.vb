' Loads the tb1 rows whose n equals dd into the shared ds and binds each control's Text to one of
' its columns, so every control follows the same current row. vid sets the fields back to blanks
' and zero amounts. Button2 passes the ncho value to Form44, but only when TextBox1 has text.
' Button3 releases images, closes this form and hands control back to Form7.
Imports System.Data.OleDb

Partial Public Class Form22
    Inherits System.Windows.Forms.Form

    Private Sub Form22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.Open()
        ' OleDb matches parameters by position, not by name, so the single ? takes the one
        ' parameter added next and the name "@n" plays no part in matching.
        dp = New OleDbDataAdapter("Select * From tb1 where n=?", con)
        dp.SelectCommand.Parameters.AddWithValue("@n", dd)
        ' Clearing ds first drops rows from an earlier fill, so only rows matching dd remain; if
        ' none match, the table is empty and the bound controls show nothing.
        ds.Clear()
        dp.Fill(ds, "tb1")
        con.Close()
        ' Position 0 makes the first matching row current for every binding on ds with member tb1.
        Me.BindingContext(ds, "tb1").Position = 0
        ' Every binding uses the same source ds and a tb1.column path, so all controls share one
        ' currency manager and move together; a column name missing from tb1 makes Add throw.
        n.DataBindings.Add("Text", ds, "tb1.n")
        noma.DataBindings.Add("Text", ds, "tb1.noma")
        prea.DataBindings.Add("Text", ds, "tb1.prea")
        nomf.DataBindings.Add("Text", ds, "tb1.nomf")
        pref.DataBindings.Add("Text", ds, "tb1.pref")
        lieun.DataBindings.Add("Text", ds, "tb1.lieun")
        daten.DataBindings.Add("Text", ds, "tb1.daten")
        ComboBox1.DataBindings.Add("Text", ds, "tb1.nemp")
        ComboBox2.DataBindings.Add("Text", ds, "tb1.sfam")
        nbre.DataBindings.Add("Text", ds, "tb1.nbre")
        ccp.DataBindings.Add("Text", ds, "tb1.ccp")
        datee.DataBindings.Add("Text", ds, "tb1.datee")
        dates.DataBindings.Add("Text", ds, "tb1.dates")
        nss.DataBindings.Add("Text", ds, "tb1.nss")
        adre.DataBindings.Add("Text", ds, "tb1.adre")
        TextBox1.DataBindings.Add("Text", ds, "tb1.cho")
        Label6.DataBindings.Add("Text", ds, "tb1.silke")
        TextBox2.DataBindings.Add("Text", ds, "tb1.roteba")
        Label7.DataBindings.Add("Text", ds, "tb1.categorie")
        Label8.DataBindings.Add("Text", ds, "tb1.echlant")
        poss.DataBindings.Add("Text", ds, "tb1.postes")
        poste.DataBindings.Add("Text", ds, "tb1.postem")
        sbtext.DataBindings.Add("Text", ds, "tb1.sb")
        dara.DataBindings.Add("Text", ds, "tb1.exp")
        exp.DataBindings.Add("Text", ds, "tb1.expm")
        def.DataBindings.Add("Text", ds, "tb1.idr")
        autre.DataBindings.Add("Text", ds, "tb1.deu")
        fam.DataBindings.Add("Text", ds, "tb1.fami")
        monreg.DataBindings.Add("Text", ds, "tb1.monreg")
        monact.DataBindings.Add("Text", ds, "tb1.monact")
        monadm.DataBindings.Add("Text", ds, "tb1.monadm")
        montech.DataBindings.Add("Text", ds, "tb1.montech")
        monrisque.DataBindings.Add("Text", ds, "tb1.monrisque")
        mondom.DataBindings.Add("Text", ds, "tb1.mondom")
        moninsp.DataBindings.Add("Text", ds, "tb1.moninsp")
        mondoc.DataBindings.Add("Text", ds, "tb1.mondoc")
        ftravail.DataBindings.Add("Text", ds, "tb1.ftravail")
        joza.DataBindings.Add("Text", ds, "tb1.joza")
        total.DataBindings.Add("Text", ds, "tb1.total")
        ss.DataBindings.Add("Text", ds, "tb1.ss")
        imp.DataBindings.Add("Text", ds, "tb1.impp")
        ne.DataBindings.Add("Text", ds, "tb1.ne")
        bpri.DataBindings.Add("Text", ds, "tb1.bpri")
        spri.DataBindings.Add("Text", ds, "tb1.spri")
        irgpri.DataBindings.Add("Text", ds, "tb1.irgpri")
        monpri.DataBindings.Add("Text", ds, "tb1.monpri")
        ncho.DataBindings.Add("Text", ds, "tb1.ncho")
        p1.DataBindings.Add("Text", ds, "tb1.p1")
        p2.DataBindings.Add("Text", ds, "tb1.p2")
        p3.DataBindings.Add("Text", ds, "tb1.p3")
        p4.DataBindings.Add("Text", ds, "tb1.p4")
        p5.DataBindings.Add("Text", ds, "tb1.p5")
        p6.DataBindings.Add("Text", ds, "tb1.p6")
        p7.DataBindings.Add("Text", ds, "tb1.p7")
        p8.DataBindings.Add("Text", ds, "tb1.p8")
        p9.DataBindings.Add("Text", ds, "tb1.p9")
        p10.DataBindings.Add("Text", ds, "tb1.p10")
        form()
        noma.Select()
        ComboBox1.Items.Add("موظف مرسم")
        ComboBox1.Items.Add("عامل بالتوقيت الكلي")
        ComboBox1.Items.Add("عامل بالتوقيت الجزئي")
        ComboBox2.Items.Add("متــــزوج")
        ComboBox2.Items.Add("أعــــــزب")
        ' Switches keyboard input to the Arabic (Algeria) culture's layout for typing in the
        ' fields.
        InputLanguage.CurrentInputLanguage = _
       InputLanguage.FromCulture(New System.Globalization.CultureInfo("ar-DZ"))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form33.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' TextBox1 is bound to tb1.cho, so empty text here means the current row has no cho value.
        If TextBox1.Text = "" Then
            MsgBox("قم باختيار شعبة الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
        Else
            ' Val reads only the leading number, so "" gives 0 and "12a" gives 12; d is assigned
            ' before Show so the value is already in place when Form44 appears.
            Form44.d = CInt(Val(ncho.Text))
            Form44.Show()
        End If

    End Sub
    ''' <summary>
    ''' Text fields become "", amounts become "0,00" with a comma decimal mark, and counters such as
    ''' p1 to p9, dara, Label7 and Label8 become "0"; n, p10 and both combo boxes keep their current
    ''' text.
    ''' </summary>
    Sub vid()
        noma.Text = ""
        prea.Text = ""
        nomf.Text = ""
        pref.Text = ""
        lieun.Text = ""
        daten.Text = ""
        nbre.Text = ""
        ccp.Text = ""
        datee.Text = ""
        dates.Text = ""
        nss.Text = ""
        adre.Text = ""

        bpri.Text = "0,00"
        spri.Text = "0,00"
        irgpri.Text = "0,00"
        monpri.Text = "0,00"
        total.Text = "0,00"
        ss.Text = "0,00"
        imp.Text = "0,00"
        ne.Text = "0,00"
        Label6.Text = ""
        Label7.Text = "0"
        Label8.Text = "0"
        sbtext.Text = "0,00"
        poss.Text = "لا شيء"
        poste.Text = "0,00"
        autre.Text = "0,00"
        fam.Text = "0,00"
        def.Text = "0,00"
        exp.Text = "0,00"
        dara.Text = "0"
        p1.Text = "0"
        p2.Text = "0"
        p4.Text = "0"
        p5.Text = "0"
        p8.Text = "0"
        p6.Text = "0"
        p7.Text = "0"
        p9.Text = "0"
        p3.Text = "0"
        TextBox2.Text = ""
        TextBox1.Text = ""
        monpri.Text = "0,00"
        monreg.Text = "0,00"
        monadm.Text = "0,00"
        montech.Text = "0,00"
        moninsp.Text = "0,00"
        mondom.Text = "0,00"
        monrisque.Text = "0,00"
        mondoc.Text = "0,00"
        monact.Text = "0,00"
        joza.Text = "0,00"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The images are released here, before the form closes and before Form7 loads a file.
        If pic2.Image Is Nothing Then
        Else
            pic2.Image.Dispose()
        End If
        If ImageA Is Nothing Then
        Else
            ImageA.Dispose()
        End If
        If ImageB Is Nothing Then
        Else
            ImageB.Dispose()
        End If
        ' Close does not end this handler, so the Form7 calls that follow still run after this
        ' form has closed.
        Me.Close()
        Form7.info()
        ' AddPictureToBox throws if photo\vide.jpg is missing from the startup folder.
        Form7.PictureBox2.Image = Image.FromStream(AddPictureToBox(Application.StartupPath & "\photo\vide.jpg"))
        Form7.Show()
    End Sub


End Class
