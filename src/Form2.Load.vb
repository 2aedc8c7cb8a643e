Imports System.Data.OleDb

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Proposes the next employee number, the stored counter in tb3 plus 1, and fills the same
    ''' choices as Form22.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.Open()
        dp = New OleDbDataAdapter("Select * From tb3 ", con)
        Dim ds As DataSet = New DataSet
        dp.Fill(ds, "tb3")
        con.Close()
        ' tb3's first cell holds the last number used, so 12 stored proposes 13. The + 1 works on
        ' the cell's Object value.
        n.Text = ds.Tables(0).Rows(0).Item(0) + 1
        ' The chosen texts are saved unchanged into nemp and sfam.
        ComboBox1.Items.Add("موظف مرسم")
        ComboBox1.Items.Add("عامل بالتوقيت الكلي")
        ComboBox1.Items.Add("عامل بالتوقيت الجزئي")
        ComboBox2.Items.Add("متــــزوج")
        ComboBox2.Items.Add("أعــــــزب")
        ' Select moves the cursor without a mouse click, so noma's MouseClick handler does not
        ' switch the layout here.
        noma.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox1.Text = "" Then
            MsgBox("قم باختيار شعبة الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
        Else
            ' Val turns a blank or non-numeric ncho into 0 before CInt, so this line cannot throw.
            Form4.d = CInt(Val(ncho.Text))
            Form4.Show()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox2.Text = "" Then
            MsgBox("قم باختيار رتبة الموظف أولا  ", MsgBoxStyle.Information, "renvafen message ")
        Else
            ' vid resets Label7 to "0", so Val gives 0 until Label7 is set again.
            Form5.a = Val(Label7.Text)
            Form5.Show()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Close does not end this handler. Form7 then refreshes and shows the default photo, read
        ' through memory so the file stays unlocked.
        Me.Close()
        Form7.info()
        Form7.PictureBox2.Image = Image.FromStream(AddPictureToBox(Application.StartupPath & "\photo\vide.jpg"))
        Form7.Show()
    End Sub

    ''' <summary>
    ''' Clears the fields and the photo for the next employee, as Form22.vid clears Form22's; n,
    ''' ncho, p10, ftravail and both combo boxes keep their values.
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
        ' With no image and no path, the next save falls back to the default photo.
        Picbox.Image = Nothing
        patch.Text = ""

        bpri.Text = "0,00"
        spri.Text = "0,00"
        irgpri.Text = "0,00"
        monpri.Text = "0,00"
        total.Text = "0,00"
        ss.Text = "0,00"
        imp.Text = "0,00"
        ne.Text = "0,00"
        Label6.Text = ""
        ' These are set to "0" rather than blank because the save reads them with CDbl, which
        ' throws on empty text.
        Label7.Text = "0"
        Label8.Text = "0"
        sbtext.Text = "0,00"
        poss.Text = "لا شيء"
        poste.Text = "0,00"
        exp.Text = "0,00"
        dara.Text = "0"
        ' The rate fields get "0" because data2 reads them with CInt, and "0" sends each amount
        ' down its zero branch.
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
        monreg.Text = "0,00"
        monadm.Text = "0,00"
        montech.Text = "0,00"
        moninsp.Text = "0,00"
        mondom.Text = "0,00"
        monrisque.Text = "0,00"
        mondoc.Text = "0,00"
        monact.Text = "0,00"
        joza.Text = "0,00"
        ' Each of these reruns data3, so they come last, once what it reads is cleared.
        autre.Text = "0,00"
        fam.Text = "0,00"
        def.Text = "0,00"
    End Sub
End Class
