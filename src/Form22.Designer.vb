Partial Class Form22
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ncho = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.sbtext = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.p1 = New System.Windows.Forms.Label()
        Me.p2 = New System.Windows.Forms.Label()
        Me.p4 = New System.Windows.Forms.Label()
        Me.p6 = New System.Windows.Forms.Label()
        Me.p8 = New System.Windows.Forms.Label()
        Me.p5 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.p9 = New System.Windows.Forms.Label()
        Me.p7 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.exp = New System.Windows.Forms.Label()
        Me.monpri = New System.Windows.Forms.Label()
        Me.montech = New System.Windows.Forms.Label()
        Me.monrisque = New System.Windows.Forms.Label()
        Me.mondoc = New System.Windows.Forms.Label()
        Me.moninsp = New System.Windows.Forms.Label()
        Me.monreg = New System.Windows.Forms.Label()
        Me.mondom = New System.Windows.Forms.Label()
        Me.monadm = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.total = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.joza = New System.Windows.Forms.Label()
        Me.ss = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.imp = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.aaaa = New System.Windows.Forms.Label()
        Me.ne = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.poste = New System.Windows.Forms.Label()
        Me.poss = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.def = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.bpri = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.spri = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.irgpri = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.p10 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.p3 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ftravail = New System.Windows.Forms.Label()
        Me.monact = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.fam = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.autre = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.dara = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.noma = New System.Windows.Forms.TextBox()
        Me.prea = New System.Windows.Forms.TextBox()
        Me.lieun = New System.Windows.Forms.TextBox()
        Me.daten = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.pref = New System.Windows.Forms.TextBox()
        Me.nomf = New System.Windows.Forms.TextBox()
        Me.adre = New System.Windows.Forms.TextBox()
        Me.dates = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.datee = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ccp = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.nbre = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.nss = New System.Windows.Forms.TextBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.n = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.pic2 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.patch3 = New System.Windows.Forms.Label()
        Me.patch2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(918, 351)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = ":الشعبــــــــــــة"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(650, 345)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(231, 25)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.TabStop = False
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ncho
        '
        Me.ncho.AutoSize = True
        Me.ncho.Location = New System.Drawing.Point(88, 61)
        Me.ncho.Name = "ncho"
        Me.ncho.Size = New System.Drawing.Size(13, 13)
        Me.ncho.TabIndex = 33
        Me.ncho.Text = "1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(918, 380)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 19)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = ":الرتبــــــــــــــة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(650, 375)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(231, 25)
        Me.TextBox2.TabIndex = 20
        Me.TextBox2.TabStop = False
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(548, 351)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 19)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = ":السلـــــــــــك"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(546, 380)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 19)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = ":الصنــــــــــف"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(357, 380)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 19)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = ":الاستدلالـــــي"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.No
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(259, 343)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(280, 27)
        Me.Label6.TabIndex = 19
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.No
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(460, 375)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(79, 24)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.No
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(259, 375)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(92, 24)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(544, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 17)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = ":الاجر القاعدي"
        '
        'sbtext
        '
        Me.sbtext.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sbtext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sbtext.Cursor = System.Windows.Forms.Cursors.No
        Me.sbtext.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sbtext.ForeColor = System.Drawing.Color.Black
        Me.sbtext.Location = New System.Drawing.Point(460, 404)
        Me.sbtext.Name = "sbtext"
        Me.sbtext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sbtext.Size = New System.Drawing.Size(79, 24)
        Me.sbtext.TabIndex = 25
        Me.sbtext.Text = "0,00"
        Me.sbtext.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Gray
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.Location = New System.Drawing.Point(106, 126)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "صافي03 أشهر"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(852, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(140, 23)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = ":التعويض الخاص الإقليمي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Lime
        Me.Label12.Location = New System.Drawing.Point(858, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(130, 23)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "تعويض الخدمات الإدارية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Gray
        Me.p1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p1.ForeColor = System.Drawing.Color.Lime
        Me.p1.Location = New System.Drawing.Point(101, 24)
        Me.p1.Name = "p1"
        Me.p1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p1.Size = New System.Drawing.Size(30, 26)
        Me.p1.TabIndex = 29
        Me.p1.Text = "0"
        Me.p1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p2.ForeColor = System.Drawing.Color.Cyan
        Me.p2.Location = New System.Drawing.Point(805, 20)
        Me.p2.Name = "p2"
        Me.p2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p2.Size = New System.Drawing.Size(32, 26)
        Me.p2.TabIndex = 20
        Me.p2.Text = "0"
        Me.p2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Transparent
        Me.p4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p4.ForeColor = System.Drawing.Color.Cyan
        Me.p4.Location = New System.Drawing.Point(805, 87)
        Me.p4.Name = "p4"
        Me.p4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p4.Size = New System.Drawing.Size(32, 26)
        Me.p4.TabIndex = 21
        Me.p4.Text = "0"
        Me.p4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p6
        '
        Me.p6.BackColor = System.Drawing.Color.Transparent
        Me.p6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p6.ForeColor = System.Drawing.Color.Cyan
        Me.p6.Location = New System.Drawing.Point(805, 155)
        Me.p6.Name = "p6"
        Me.p6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p6.Size = New System.Drawing.Size(32, 26)
        Me.p6.TabIndex = 27
        Me.p6.Text = "0"
        Me.p6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p8
        '
        Me.p8.BackColor = System.Drawing.Color.Transparent
        Me.p8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p8.ForeColor = System.Drawing.Color.Cyan
        Me.p8.Location = New System.Drawing.Point(526, 54)
        Me.p8.Name = "p8"
        Me.p8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p8.Size = New System.Drawing.Size(32, 26)
        Me.p8.TabIndex = 26
        Me.p8.Text = "0"
        Me.p8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.Transparent
        Me.p5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p5.ForeColor = System.Drawing.Color.Cyan
        Me.p5.Location = New System.Drawing.Point(805, 121)
        Me.p5.Name = "p5"
        Me.p5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p5.Size = New System.Drawing.Size(32, 26)
        Me.p5.TabIndex = 25
        Me.p5.Text = "0"
        Me.p5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Lime
        Me.Label19.Location = New System.Drawing.Point(852, 158)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 23)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "تعويـــــــض الخطـــــــــر"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Lime
        Me.Label20.Location = New System.Drawing.Point(572, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(146, 23)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = ":تعويض التفتيش  والمراقبة"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Lime
        Me.Label21.Location = New System.Drawing.Point(855, 121)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(137, 23)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = " تعويض الخدمات  التقنية"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p9
        '
        Me.p9.BackColor = System.Drawing.Color.Transparent
        Me.p9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p9.Location = New System.Drawing.Point(526, 87)
        Me.p9.Name = "p9"
        Me.p9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p9.Size = New System.Drawing.Size(32, 26)
        Me.p9.TabIndex = 32
        Me.p9.Text = "0"
        Me.p9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.p9.Visible = False
        '
        'p7
        '
        Me.p7.BackColor = System.Drawing.Color.Transparent
        Me.p7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p7.ForeColor = System.Drawing.Color.Cyan
        Me.p7.Location = New System.Drawing.Point(526, 20)
        Me.p7.Name = "p7"
        Me.p7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p7.Size = New System.Drawing.Size(32, 26)
        Me.p7.TabIndex = 31
        Me.p7.Text = "0"
        Me.p7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Lime
        Me.Label26.Location = New System.Drawing.Point(572, 87)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(146, 23)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "تعويـــــــض التوثيــــــــــق"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Lime
        Me.Label27.Location = New System.Drawing.Point(572, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(146, 23)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = " تعويـــــض الضــــــــــــرر"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Gray
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(129, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(17, 26)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(837, 121)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(23, 26)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "%"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(558, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(23, 26)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(837, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(23, 26)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "%"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(559, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(23, 26)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(837, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(23, 26)
        Me.Label22.TabIndex = 40
        Me.Label22.Text = "%"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(837, 155)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(23, 26)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "%"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(918, 433)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 19)
        Me.Label25.TabIndex = 44
        Me.Label25.Text = ":الخبرة المهنية"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'exp
        '
        Me.exp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.exp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.exp.Cursor = System.Windows.Forms.Cursors.No
        Me.exp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exp.ForeColor = System.Drawing.Color.Black
        Me.exp.Location = New System.Drawing.Point(800, 433)
        Me.exp.Name = "exp"
        Me.exp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.exp.Size = New System.Drawing.Size(81, 24)
        Me.exp.TabIndex = 26
        Me.exp.Text = "0,00"
        Me.exp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'monpri
        '
        Me.monpri.BackColor = System.Drawing.Color.White
        Me.monpri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monpri.Cursor = System.Windows.Forms.Cursors.No
        Me.monpri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monpri.ForeColor = System.Drawing.Color.Black
        Me.monpri.Location = New System.Drawing.Point(13, 126)
        Me.monpri.Name = "monpri"
        Me.monpri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monpri.Size = New System.Drawing.Size(87, 23)
        Me.monpri.TabIndex = 46
        Me.monpri.Text = "0,00"
        Me.monpri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'montech
        '
        Me.montech.BackColor = System.Drawing.Color.White
        Me.montech.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.montech.Cursor = System.Windows.Forms.Cursors.No
        Me.montech.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.montech.ForeColor = System.Drawing.Color.Black
        Me.montech.Location = New System.Drawing.Point(722, 121)
        Me.montech.Name = "montech"
        Me.montech.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.montech.Size = New System.Drawing.Size(81, 26)
        Me.montech.TabIndex = 47
        Me.montech.Text = "0,00"
        Me.montech.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'monrisque
        '
        Me.monrisque.BackColor = System.Drawing.Color.White
        Me.monrisque.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monrisque.Cursor = System.Windows.Forms.Cursors.No
        Me.monrisque.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monrisque.ForeColor = System.Drawing.Color.Black
        Me.monrisque.Location = New System.Drawing.Point(722, 155)
        Me.monrisque.Name = "monrisque"
        Me.monrisque.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monrisque.Size = New System.Drawing.Size(81, 26)
        Me.monrisque.TabIndex = 48
        Me.monrisque.Text = "0,00"
        Me.monrisque.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mondoc
        '
        Me.mondoc.BackColor = System.Drawing.Color.White
        Me.mondoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mondoc.Cursor = System.Windows.Forms.Cursors.No
        Me.mondoc.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mondoc.ForeColor = System.Drawing.Color.Black
        Me.mondoc.Location = New System.Drawing.Point(446, 87)
        Me.mondoc.Name = "mondoc"
        Me.mondoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mondoc.Size = New System.Drawing.Size(79, 26)
        Me.mondoc.TabIndex = 51
        Me.mondoc.Text = "0,00"
        Me.mondoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'moninsp
        '
        Me.moninsp.BackColor = System.Drawing.Color.White
        Me.moninsp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.moninsp.Cursor = System.Windows.Forms.Cursors.No
        Me.moninsp.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.moninsp.ForeColor = System.Drawing.Color.Black
        Me.moninsp.Location = New System.Drawing.Point(446, 54)
        Me.moninsp.Name = "moninsp"
        Me.moninsp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.moninsp.Size = New System.Drawing.Size(79, 26)
        Me.moninsp.TabIndex = 50
        Me.moninsp.Text = "0,00"
        Me.moninsp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'monreg
        '
        Me.monreg.BackColor = System.Drawing.Color.White
        Me.monreg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monreg.Cursor = System.Windows.Forms.Cursors.No
        Me.monreg.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monreg.ForeColor = System.Drawing.Color.Black
        Me.monreg.Location = New System.Drawing.Point(722, 20)
        Me.monreg.Name = "monreg"
        Me.monreg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monreg.Size = New System.Drawing.Size(81, 26)
        Me.monreg.TabIndex = 49
        Me.monreg.Text = "0,00"
        Me.monreg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mondom
        '
        Me.mondom.BackColor = System.Drawing.Color.White
        Me.mondom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mondom.Cursor = System.Windows.Forms.Cursors.No
        Me.mondom.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mondom.ForeColor = System.Drawing.Color.Black
        Me.mondom.Location = New System.Drawing.Point(446, 20)
        Me.mondom.Name = "mondom"
        Me.mondom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mondom.Size = New System.Drawing.Size(79, 26)
        Me.mondom.TabIndex = 53
        Me.mondom.Text = "0,00"
        Me.mondom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'monadm
        '
        Me.monadm.BackColor = System.Drawing.Color.White
        Me.monadm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monadm.Cursor = System.Windows.Forms.Cursors.No
        Me.monadm.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monadm.ForeColor = System.Drawing.Color.Black
        Me.monadm.Location = New System.Drawing.Point(722, 87)
        Me.monadm.Name = "monadm"
        Me.monadm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monadm.Size = New System.Drawing.Size(81, 26)
        Me.monadm.TabIndex = 52
        Me.monadm.Text = "0,00"
        Me.monadm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Gray
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(101, 26)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(92, 23)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "  الخام الشهري"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'total
        '
        Me.total.BackColor = System.Drawing.Color.White
        Me.total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total.Cursor = System.Windows.Forms.Cursors.No
        Me.total.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total.ForeColor = System.Drawing.Color.Black
        Me.total.Location = New System.Drawing.Point(13, 26)
        Me.total.Name = "total"
        Me.total.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.total.Size = New System.Drawing.Size(87, 23)
        Me.total.TabIndex = 55
        Me.total.Text = "0,00"
        Me.total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Lime
        Me.Label29.Location = New System.Drawing.Point(572, 158)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(146, 23)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "المنحـــــــة الجزافيــــــــة"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'joza
        '
        Me.joza.BackColor = System.Drawing.Color.White
        Me.joza.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.joza.Cursor = System.Windows.Forms.Cursors.No
        Me.joza.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.joza.ForeColor = System.Drawing.Color.Black
        Me.joza.Location = New System.Drawing.Point(446, 155)
        Me.joza.Name = "joza"
        Me.joza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.joza.Size = New System.Drawing.Size(79, 26)
        Me.joza.TabIndex = 57
        Me.joza.Text = "0,00"
        Me.joza.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ss
        '
        Me.ss.BackColor = System.Drawing.Color.White
        Me.ss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ss.Cursor = System.Windows.Forms.Cursors.No
        Me.ss.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ss.ForeColor = System.Drawing.Color.Red
        Me.ss.Location = New System.Drawing.Point(13, 61)
        Me.ss.Name = "ss"
        Me.ss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ss.Size = New System.Drawing.Size(87, 23)
        Me.ss.TabIndex = 59
        Me.ss.Text = "0,00"
        Me.ss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Gray
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(101, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(92, 23)
        Me.Label31.TabIndex = 58
        Me.Label31.Text = " اقتطاع الضمان"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imp
        '
        Me.imp.BackColor = System.Drawing.Color.White
        Me.imp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imp.Cursor = System.Windows.Forms.Cursors.No
        Me.imp.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.imp.ForeColor = System.Drawing.Color.Red
        Me.imp.Location = New System.Drawing.Point(13, 91)
        Me.imp.Name = "imp"
        Me.imp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.imp.Size = New System.Drawing.Size(87, 23)
        Me.imp.TabIndex = 61
        Me.imp.Text = "0,00"
        Me.imp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Gray
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Yellow
        Me.Label32.Location = New System.Drawing.Point(101, 91)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(92, 23)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = " الضريبــــــــــة"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'aaaa
        '
        Me.aaaa.BackColor = System.Drawing.Color.Transparent
        Me.aaaa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.aaaa.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aaaa.ForeColor = System.Drawing.Color.Blue
        Me.aaaa.Location = New System.Drawing.Point(259, 127)
        Me.aaaa.Name = "aaaa"
        Me.aaaa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aaaa.Size = New System.Drawing.Size(43, 26)
        Me.aaaa.TabIndex = 62
        Me.aaaa.Text = "0,00"
        Me.aaaa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.aaaa.Visible = False
        '
        'ne
        '
        Me.ne.BackColor = System.Drawing.Color.White
        Me.ne.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ne.Cursor = System.Windows.Forms.Cursors.No
        Me.ne.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ne.ForeColor = System.Drawing.Color.Black
        Me.ne.Location = New System.Drawing.Point(13, 125)
        Me.ne.Name = "ne"
        Me.ne.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ne.Size = New System.Drawing.Size(87, 23)
        Me.ne.TabIndex = 63
        Me.ne.Text = "0,00"
        Me.ne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Gray
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Yellow
        Me.Label33.Location = New System.Drawing.Point(101, 125)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(92, 23)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "صافي الدفـــع"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(918, 404)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(87, 19)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = ":منحة المنصب"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'poste
        '
        Me.poste.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.poste.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.poste.Cursor = System.Windows.Forms.Cursors.No
        Me.poste.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poste.ForeColor = System.Drawing.Color.Black
        Me.poste.Location = New System.Drawing.Point(650, 404)
        Me.poste.Name = "poste"
        Me.poste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.poste.Size = New System.Drawing.Size(87, 24)
        Me.poste.TabIndex = 24
        Me.poste.Text = "0,00"
        Me.poste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'poss
        '
        Me.poss.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.poss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.poss.Cursor = System.Windows.Forms.Cursors.No
        Me.poss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poss.ForeColor = System.Drawing.Color.Black
        Me.poss.Location = New System.Drawing.Point(800, 404)
        Me.poss.Name = "poss"
        Me.poss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.poss.Size = New System.Drawing.Size(81, 24)
        Me.poss.TabIndex = 23
        Me.poss.Text = "لا شيء"
        Me.poss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(545, 433)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(81, 19)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = ":منحة الفـارق"
        '
        'def
        '
        Me.def.BackColor = System.Drawing.Color.White
        Me.def.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.def.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.def.ForeColor = System.Drawing.Color.MediumBlue
        Me.def.Location = New System.Drawing.Point(460, 433)
        Me.def.Multiline = True
        Me.def.Name = "def"
        Me.def.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.def.Size = New System.Drawing.Size(79, 24)
        Me.def.TabIndex = 20
        Me.def.Text = "0,00"
        Me.def.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.p2)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.p10)
        Me.GroupBox1.Controls.Add(Me.p8)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.p6)
        Me.GroupBox1.Controls.Add(Me.p5)
        Me.GroupBox1.Controls.Add(Me.p4)
        Me.GroupBox1.Controls.Add(Me.p7)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.joza)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.monadm)
        Me.GroupBox1.Controls.Add(Me.p3)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.montech)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.monrisque)
        Me.GroupBox1.Controls.Add(Me.moninsp)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.mondoc)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.ftravail)
        Me.GroupBox1.Controls.Add(Me.mondom)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.monact)
        Me.GroupBox1.Controls.Add(Me.monreg)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.p9)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(14, 464)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(995, 195)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label43)
        Me.GroupBox3.Controls.Add(Me.p1)
        Me.GroupBox3.Controls.Add(Me.bpri)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.spri)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.irgpri)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.monpri)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Red
        Me.GroupBox3.Location = New System.Drawing.Point(11, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(211, 165)
        Me.GroupBox3.TabIndex = 130
        Me.GroupBox3.TabStop = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Gray
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Yellow
        Me.Label43.Location = New System.Drawing.Point(141, 27)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(65, 23)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "المردودية"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'bpri
        '
        Me.bpri.BackColor = System.Drawing.Color.White
        Me.bpri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bpri.Cursor = System.Windows.Forms.Cursors.No
        Me.bpri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bpri.ForeColor = System.Drawing.Color.Black
        Me.bpri.Location = New System.Drawing.Point(12, 27)
        Me.bpri.Name = "bpri"
        Me.bpri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bpri.Size = New System.Drawing.Size(87, 23)
        Me.bpri.TabIndex = 85
        Me.bpri.Text = "0,00"
        Me.bpri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Gray
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(105, 62)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(101, 23)
        Me.Label16.TabIndex = 82
        Me.Label16.Text = "اقتطاع الضمان"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'spri
        '
        Me.spri.BackColor = System.Drawing.Color.White
        Me.spri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spri.Cursor = System.Windows.Forms.Cursors.No
        Me.spri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spri.ForeColor = System.Drawing.Color.Red
        Me.spri.Location = New System.Drawing.Point(13, 62)
        Me.spri.Name = "spri"
        Me.spri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.spri.Size = New System.Drawing.Size(87, 23)
        Me.spri.TabIndex = 83
        Me.spri.Text = "0,00"
        Me.spri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Gray
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Yellow
        Me.Label45.Location = New System.Drawing.Point(109, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(97, 23)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "الضريبــــــــــة"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'irgpri
        '
        Me.irgpri.BackColor = System.Drawing.Color.White
        Me.irgpri.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.irgpri.Cursor = System.Windows.Forms.Cursors.No
        Me.irgpri.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.irgpri.ForeColor = System.Drawing.Color.Red
        Me.irgpri.Location = New System.Drawing.Point(13, 92)
        Me.irgpri.Name = "irgpri"
        Me.irgpri.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.irgpri.Size = New System.Drawing.Size(87, 23)
        Me.irgpri.TabIndex = 87
        Me.irgpri.Text = "0,00"
        Me.irgpri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Gray
        Me.Label64.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Gray
        Me.Label64.Location = New System.Drawing.Point(3, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(205, 155)
        Me.Label64.TabIndex = 88
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'p10
        '
        Me.p10.BackColor = System.Drawing.Color.Transparent
        Me.p10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p10.ForeColor = System.Drawing.Color.Cyan
        Me.p10.Location = New System.Drawing.Point(526, 121)
        Me.p10.Name = "p10"
        Me.p10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p10.Size = New System.Drawing.Size(32, 26)
        Me.p10.TabIndex = 127
        Me.p10.Text = "0"
        Me.p10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(837, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(23, 26)
        Me.Label38.TabIndex = 128
        Me.Label38.Text = "%"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(559, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(23, 26)
        Me.Label42.TabIndex = 84
        Me.Label42.Text = "%"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Transparent
        Me.p3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p3.ForeColor = System.Drawing.Color.Cyan
        Me.p3.Location = New System.Drawing.Point(805, 54)
        Me.p3.Name = "p3"
        Me.p3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p3.Size = New System.Drawing.Size(32, 26)
        Me.p3.TabIndex = 83
        Me.p3.Text = "0"
        Me.p3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Lime
        Me.Label56.Location = New System.Drawing.Point(572, 121)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(146, 23)
        Me.Label56.TabIndex = 127
        Me.Label56.Text = ": تعويض جزافي عن الخدمة"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ftravail
        '
        Me.ftravail.BackColor = System.Drawing.Color.White
        Me.ftravail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ftravail.Cursor = System.Windows.Forms.Cursors.No
        Me.ftravail.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ftravail.ForeColor = System.Drawing.Color.Black
        Me.ftravail.Location = New System.Drawing.Point(446, 121)
        Me.ftravail.Name = "ftravail"
        Me.ftravail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ftravail.Size = New System.Drawing.Size(79, 26)
        Me.ftravail.TabIndex = 88
        Me.ftravail.Text = "0,00"
        Me.ftravail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'monact
        '
        Me.monact.BackColor = System.Drawing.Color.White
        Me.monact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.monact.Cursor = System.Windows.Forms.Cursors.No
        Me.monact.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monact.ForeColor = System.Drawing.Color.Black
        Me.monact.Location = New System.Drawing.Point(722, 54)
        Me.monact.Name = "monact"
        Me.monact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monact.Size = New System.Drawing.Size(81, 26)
        Me.monact.TabIndex = 85
        Me.monact.Text = "0,00"
        Me.monact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Lime
        Me.Label44.Location = New System.Drawing.Point(852, 57)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(140, 23)
        Me.Label44.TabIndex = 82
        Me.Label44.Text = "تعويض دعم النشاطـــــات"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.total)
        Me.GroupBox2.Controls.Add(Me.ss)
        Me.GroupBox2.Controls.Add(Me.imp)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.ne)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(235, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(198, 167)
        Me.GroupBox2.TabIndex = 129
        Me.GroupBox2.TabStop = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Gray
        Me.Label63.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Gray
        Me.Label63.Location = New System.Drawing.Point(3, 8)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(192, 156)
        Me.Label63.TabIndex = 65
        Me.Label63.Text = "  الخام الشهري"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fam
        '
        Me.fam.BackColor = System.Drawing.Color.White
        Me.fam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fam.ForeColor = System.Drawing.Color.MediumBlue
        Me.fam.Location = New System.Drawing.Point(259, 404)
        Me.fam.Multiline = True
        Me.fam.Name = "fam"
        Me.fam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fam.Size = New System.Drawing.Size(92, 24)
        Me.fam.TabIndex = 19
        Me.fam.Text = "0,00"
        Me.fam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Yellow
        Me.Label35.Location = New System.Drawing.Point(377, 407)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 19)
        Me.Label35.TabIndex = 72
        Me.Label35.Text = ":اجر وحيد"
        '
        'autre
        '
        Me.autre.BackColor = System.Drawing.Color.White
        Me.autre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.autre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autre.ForeColor = System.Drawing.Color.MediumBlue
        Me.autre.Location = New System.Drawing.Point(259, 433)
        Me.autre.Multiline = True
        Me.autre.Name = "autre"
        Me.autre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.autre.Size = New System.Drawing.Size(92, 24)
        Me.autre.TabIndex = 21
        Me.autre.Text = "0,00"
        Me.autre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.Location = New System.Drawing.Point(392, 433)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 19)
        Me.Label36.TabIndex = 74
        Me.Label36.Text = ":10%"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(743, 433)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 19)
        Me.Label24.TabIndex = 79
        Me.Label24.Text = ":الدرجة"
        '
        'dara
        '
        Me.dara.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dara.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dara.Cursor = System.Windows.Forms.Cursors.No
        Me.dara.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dara.ForeColor = System.Drawing.Color.Black
        Me.dara.Location = New System.Drawing.Point(649, 433)
        Me.dara.Multiline = True
        Me.dara.Name = "dara"
        Me.dara.ReadOnly = True
        Me.dara.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dara.Size = New System.Drawing.Size(88, 24)
        Me.dara.TabIndex = 27
        Me.dara.TabStop = False
        Me.dara.Text = "0"
        Me.dara.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Yellow
        Me.Label46.Location = New System.Drawing.Point(746, 409)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 19)
        Me.Label46.TabIndex = 127
        Me.Label46.Text = ":المبلغ"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Yellow
        Me.Label41.Location = New System.Drawing.Point(657, 228)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(88, 19)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = ":تاريخ الميـلاد"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.Location = New System.Drawing.Point(888, 228)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(117, 19)
        Me.Label47.TabIndex = 130
        Me.Label47.Text = ":مكــــــان الميــــــلاد"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Yellow
        Me.Label48.Location = New System.Drawing.Point(890, 198)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(115, 19)
        Me.Label48.TabIndex = 132
        Me.Label48.Text = ":الإســــــــــــــــــــــــم"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Yellow
        Me.Label49.Location = New System.Drawing.Point(890, 169)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(115, 19)
        Me.Label49.TabIndex = 131
        Me.Label49.Text = ":اللقــــــــــــــــــــــــب"
        '
        'noma
        '
        Me.noma.BackColor = System.Drawing.Color.White
        Me.noma.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.noma.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noma.ForeColor = System.Drawing.Color.MediumBlue
        Me.noma.Location = New System.Drawing.Point(747, 164)
        Me.noma.Multiline = True
        Me.noma.Name = "noma"
        Me.noma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.noma.Size = New System.Drawing.Size(134, 24)
        Me.noma.TabIndex = 1
        Me.noma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'prea
        '
        Me.prea.BackColor = System.Drawing.Color.White
        Me.prea.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prea.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prea.ForeColor = System.Drawing.Color.MediumBlue
        Me.prea.Location = New System.Drawing.Point(747, 193)
        Me.prea.Multiline = True
        Me.prea.Name = "prea"
        Me.prea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prea.Size = New System.Drawing.Size(134, 24)
        Me.prea.TabIndex = 2
        Me.prea.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lieun
        '
        Me.lieun.BackColor = System.Drawing.Color.White
        Me.lieun.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lieun.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lieun.ForeColor = System.Drawing.Color.MediumBlue
        Me.lieun.Location = New System.Drawing.Point(747, 223)
        Me.lieun.Multiline = True
        Me.lieun.Name = "lieun"
        Me.lieun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lieun.Size = New System.Drawing.Size(134, 24)
        Me.lieun.TabIndex = 5
        Me.lieun.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'daten
        '
        Me.daten.BackColor = System.Drawing.Color.White
        Me.daten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.daten.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daten.ForeColor = System.Drawing.Color.MediumBlue
        Me.daten.Location = New System.Drawing.Point(506, 223)
        Me.daten.Multiline = True
        Me.daten.Name = "daten"
        Me.daten.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.daten.Size = New System.Drawing.Size(147, 24)
        Me.daten.TabIndex = 6
        Me.daten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Yellow
        Me.Label50.Location = New System.Drawing.Point(657, 198)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(51, 19)
        Me.Label50.TabIndex = 138
        Me.Label50.Text = "PRE:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Yellow
        Me.Label51.Location = New System.Drawing.Point(657, 169)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 19)
        Me.Label51.TabIndex = 137
        Me.Label51.Text = "NOM:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pref
        '
        Me.pref.BackColor = System.Drawing.Color.White
        Me.pref.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pref.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pref.ForeColor = System.Drawing.Color.MediumBlue
        Me.pref.Location = New System.Drawing.Point(506, 193)
        Me.pref.Multiline = True
        Me.pref.Name = "pref"
        Me.pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pref.Size = New System.Drawing.Size(147, 24)
        Me.pref.TabIndex = 4
        '
        'nomf
        '
        Me.nomf.BackColor = System.Drawing.Color.White
        Me.nomf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomf.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomf.ForeColor = System.Drawing.Color.MediumBlue
        Me.nomf.Location = New System.Drawing.Point(506, 164)
        Me.nomf.Multiline = True
        Me.nomf.Name = "nomf"
        Me.nomf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomf.Size = New System.Drawing.Size(147, 24)
        Me.nomf.TabIndex = 3
        '
        'adre
        '
        Me.adre.BackColor = System.Drawing.Color.White
        Me.adre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.adre.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adre.ForeColor = System.Drawing.Color.MediumBlue
        Me.adre.Location = New System.Drawing.Point(259, 315)
        Me.adre.Multiline = True
        Me.adre.Name = "adre"
        Me.adre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adre.Size = New System.Drawing.Size(622, 24)
        Me.adre.TabIndex = 14
        Me.adre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dates
        '
        Me.dates.BackColor = System.Drawing.Color.White
        Me.dates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dates.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dates.ForeColor = System.Drawing.Color.MediumBlue
        Me.dates.Location = New System.Drawing.Point(506, 286)
        Me.dates.Multiline = True
        Me.dates.Name = "dates"
        Me.dates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dates.Size = New System.Drawing.Size(147, 24)
        Me.dates.TabIndex = 12
        Me.dates.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Yellow
        Me.Label52.Location = New System.Drawing.Point(657, 291)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(85, 19)
        Me.Label52.TabIndex = 142
        Me.Label52.Text = ":تـاريخ الخروج"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Yellow
        Me.Label53.Location = New System.Drawing.Point(890, 291)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(115, 19)
        Me.Label53.TabIndex = 141
        Me.Label53.Text = ":تــــــاريخ الدخـــــول"
        '
        'datee
        '
        Me.datee.BackColor = System.Drawing.Color.White
        Me.datee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.datee.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datee.ForeColor = System.Drawing.Color.MediumBlue
        Me.datee.Location = New System.Drawing.Point(747, 286)
        Me.datee.Multiline = True
        Me.datee.Name = "datee"
        Me.datee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datee.Size = New System.Drawing.Size(134, 24)
        Me.datee.TabIndex = 11
        Me.datee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Yellow
        Me.Label54.Location = New System.Drawing.Point(412, 259)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 19)
        Me.Label54.TabIndex = 147
        Me.Label54.Text = ":حساب بريدي"
        '
        'ccp
        '
        Me.ccp.BackColor = System.Drawing.Color.White
        Me.ccp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ccp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccp.ForeColor = System.Drawing.Color.MediumBlue
        Me.ccp.Location = New System.Drawing.Point(259, 254)
        Me.ccp.Multiline = True
        Me.ccp.Name = "ccp"
        Me.ccp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccp.Size = New System.Drawing.Size(140, 24)
        Me.ccp.TabIndex = 10
        Me.ccp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Yellow
        Me.Label57.Location = New System.Drawing.Point(412, 291)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(88, 19)
        Me.Label57.TabIndex = 145
        Me.Label57.Text = ":رقــم الضمــان"
        '
        'nbre
        '
        Me.nbre.BackColor = System.Drawing.Color.White
        Me.nbre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nbre.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nbre.ForeColor = System.Drawing.Color.MediumBlue
        Me.nbre.Location = New System.Drawing.Point(506, 254)
        Me.nbre.Multiline = True
        Me.nbre.Name = "nbre"
        Me.nbre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nbre.Size = New System.Drawing.Size(147, 24)
        Me.nbre.TabIndex = 9
        Me.nbre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Yellow
        Me.Label58.Location = New System.Drawing.Point(657, 259)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(78, 19)
        Me.Label58.TabIndex = 151
        Me.Label58.Text = ":عدد الاولاد"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Yellow
        Me.Label59.Location = New System.Drawing.Point(890, 259)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(115, 19)
        Me.Label59.TabIndex = 149
        Me.Label59.Text = ":الحالـــــة العائليـــــة"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Yellow
        Me.Label60.Location = New System.Drawing.Point(412, 228)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 19)
        Me.Label60.TabIndex = 153
        Me.Label60.Text = ":طبيعة الموظف"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Yellow
        Me.Label61.Location = New System.Drawing.Point(890, 320)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(115, 19)
        Me.Label61.TabIndex = 155
        Me.Label61.Text = ":العنــــــــــــــــــــــوان"
        '
        'nss
        '
        Me.nss.BackColor = System.Drawing.Color.White
        Me.nss.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nss.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nss.ForeColor = System.Drawing.Color.MediumBlue
        Me.nss.Location = New System.Drawing.Point(259, 286)
        Me.nss.Multiline = True
        Me.nss.Name = "nss"
        Me.nss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nss.Size = New System.Drawing.Size(140, 24)
        Me.nss.TabIndex = 13
        Me.nss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox2
        '
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(747, 253)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox2.Size = New System.Drawing.Size(134, 25)
        Me.ComboBox2.TabIndex = 8
        '
        'ComboBox1
        '
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.Color.MediumBlue
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(259, 222)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(140, 25)
        Me.ComboBox1.TabIndex = 7
        '
        'n
        '
        Me.n.BackColor = System.Drawing.Color.Gainsboro
        Me.n.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.n.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.n.ForeColor = System.Drawing.Color.MediumBlue
        Me.n.Location = New System.Drawing.Point(37, 19)
        Me.n.Multiline = True
        Me.n.Name = "n"
        Me.n.ReadOnly = True
        Me.n.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.n.Size = New System.Drawing.Size(70, 25)
        Me.n.TabIndex = 159
        Me.n.TabStop = False
        Me.n.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Yellow
        Me.Label62.Location = New System.Drawing.Point(124, 24)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(79, 19)
        Me.Label62.TabIndex = 165
        Me.Label62.Text = ":رقم الموظف"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label62)
        Me.GroupBox4.Controls.Add(Me.n)
        Me.GroupBox4.Location = New System.Drawing.Point(259, 157)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 55)
        Me.GroupBox4.TabIndex = 166
        Me.GroupBox4.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label67)
        Me.GroupBox5.Controls.Add(Me.Label65)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.patch3)
        Me.GroupBox5.Controls.Add(Me.patch2)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.ncho)
        Me.GroupBox5.Controls.Add(Me.aaaa)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1011, 711)
        Me.GroupBox5.TabIndex = 167
        Me.GroupBox5.TabStop = False
        '
        'Label67
        '
        Me.Label67.Image = My.Resources.Resources.algL
        Me.Label67.Location = New System.Drawing.Point(768, 45)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 83)
        Me.Label67.TabIndex = 180
        '
        'Label65
        '
        Me.Label65.Image = My.Resources.Resources.algL
        Me.Label65.Location = New System.Drawing.Point(182, 45)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 83)
        Me.Label65.TabIndex = 179
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(704, 677)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(297, 28)
        Me.Label40.TabIndex = 174
        Me.Label40.Text = "EMPLOYE V.1.0 -DORVELIX-RENVAFEN"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.OrangeRed
        Me.Button10.Enabled = False
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Image = My.Resources.Resources.button_blue_first_2
        Me.Button10.Location = New System.Drawing.Point(259, 665)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(28, 33)
        Me.Button10.TabIndex = 163
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.OrangeRed
        Me.Button8.Enabled = False
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = My.Resources.Resources.button_blue_rew_2
        Me.Button8.Location = New System.Drawing.Point(293, 665)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(29, 33)
        Me.Button8.TabIndex = 161
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.pic2)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 156)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(224, 298)
        Me.GroupBox6.TabIndex = 166
        Me.GroupBox6.TabStop = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Blue
        Me.Button12.Image = My.Resources.Resources.Pic
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(11, 252)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(202, 37)
        Me.Button12.TabIndex = 163
        Me.Button12.Text = "تعديل الصورة"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'pic2
        '
        Me.pic2.BackColor = System.Drawing.Color.Honeydew
        Me.pic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic2.Location = New System.Drawing.Point(11, 14)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(202, 235)
        Me.pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic2.TabIndex = 162
        Me.pic2.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.OrangeRed
        Me.Button7.Enabled = False
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Image = My.Resources.Resources.button_blue_rew
        Me.Button7.Location = New System.Drawing.Point(328, 664)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(28, 33)
        Me.Button7.TabIndex = 160
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.OrangeRed
        Me.Button9.Enabled = False
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Image = My.Resources.Resources.button_blue_last
        Me.Button9.Location = New System.Drawing.Point(221, 664)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(23, 33)
        Me.Button9.TabIndex = 162
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FloralWhite
        Me.Button11.Enabled = False
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button11.Image = My.Resources.Resources.add
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(409, 665)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(79, 37)
        Me.Button11.TabIndex = 164
        Me.Button11.Text = "بحث"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'patch3
        '
        Me.patch3.AutoSize = True
        Me.patch3.Location = New System.Drawing.Point(287, 16)
        Me.patch3.Name = "patch3"
        Me.patch3.Size = New System.Drawing.Size(0, 13)
        Me.patch3.TabIndex = 165
        Me.patch3.Visible = False
        '
        'patch2
        '
        Me.patch2.AutoSize = True
        Me.patch2.Location = New System.Drawing.Point(18, 115)
        Me.patch2.Name = "patch2"
        Me.patch2.Size = New System.Drawing.Size(0, 13)
        Me.patch2.TabIndex = 164
        Me.patch2.Visible = False
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Andalus", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label37.Image = My.Resources.Resources.edd
        Me.Label37.Location = New System.Drawing.Point(273, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(473, 133)
        Me.Label37.TabIndex = 76
        '
        'Label55
        '
        Me.Label55.Image = My.Resources.Resources.LLL
        Me.Label55.Location = New System.Drawing.Point(833, 11)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(170, 146)
        Me.Label55.TabIndex = 126
        '
        'Label39
        '
        Me.Label39.Image = My.Resources.Resources.LLL
        Me.Label39.Location = New System.Drawing.Point(9, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(177, 144)
        Me.Label39.TabIndex = 125
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FloralWhite
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Image = My.Resources.Resources.kkk
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(115, 666)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 36)
        Me.Button6.TabIndex = 158
        Me.Button6.Text = "حفظ"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FloralWhite
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button3.Image = My.Resources.Resources.ap
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(19, 666)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 36)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "عــــودة"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Image = My.Resources.Resources.aa
        Me.Button5.Location = New System.Drawing.Point(884, 404)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(34, 26)
        Me.Button5.TabIndex = 17
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Image = My.Resources.Resources.aa
        Me.Button4.Location = New System.Drawing.Point(884, 433)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 26)
        Me.Button4.TabIndex = 18
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.Image = My.Resources.Resources.aa
        Me.Button2.Location = New System.Drawing.Point(884, 373)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(34, 26)
        Me.Button2.TabIndex = 16
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Image = My.Resources.Resources.aa
        Me.Button1.Location = New System.Drawing.Point(884, 344)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 26)
        Me.Button1.TabIndex = 15
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form22
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gray
        Me.BackgroundImage = My.Resources.Resources.rop
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.nss)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.nbre)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.datee)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.ccp)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.adre)
        Me.Controls.Add(Me.dates)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.pref)
        Me.Controls.Add(Me.nomf)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.lieun)
        Me.Controls.Add(Me.daten)
        Me.Controls.Add(Me.prea)
        Me.Controls.Add(Me.noma)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.dara)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.autre)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.fam)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.def)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.poss)
        Me.Controls.Add(Me.poste)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.exp)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.sbtext)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.GroupBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form22"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعديل البيانات"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.pic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
