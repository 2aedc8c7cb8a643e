<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.p8 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.nemp = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.nomf = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.noma = New System.Windows.Forms.Label()
        Me.lieun = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.daten = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.poste = New System.Windows.Forms.Label()
        Me.datee = New System.Windows.Forms.Label()
        Me.sf = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.natemp = New System.Windows.Forms.Label()
        Me.adres = New System.Windows.Forms.Label()
        Me.prea = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pref = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ccp = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ss = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dates = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nomh = New System.Windows.Forms.Label()
        Me.neh = New System.Windows.Forms.Label()
        Me.nh = New System.Windows.Forms.Label()
        Me.adresh = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.daira = New System.Windows.Forms.Label()
        Me.wilaya = New System.Windows.Forms.Label()
        Me.monsb = New System.Windows.Forms.Label()
        Me.monss = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.commune = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.SuspendLayout()
        '
        'p8
        '
        Me.p8.BackColor = System.Drawing.Color.Transparent
        Me.p8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.p8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.p8.Location = New System.Drawing.Point(570, 151)
        Me.p8.Name = "p8"
        Me.p8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p8.Size = New System.Drawing.Size(29, 26)
        Me.p8.TabIndex = 112
        Me.p8.Text = "0"
        Me.p8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.p8.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightGray
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeight = 40
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(12, 16)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 60
        Me.DataGridView1.Size = New System.Drawing.Size(277, 317)
        Me.DataGridView1.TabIndex = 144
        '
        'nemp
        '
        Me.nemp.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nemp.ForeColor = System.Drawing.Color.White
        Me.nemp.Location = New System.Drawing.Point(68, 23)
        Me.nemp.Name = "nemp"
        Me.nemp.Size = New System.Drawing.Size(49, 31)
        Me.nemp.TabIndex = 145
        Me.nemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(711, 187)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(191, 29)
        Me.TextBox1.TabIndex = 146
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(708, 224)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(299, 343)
        Me.GroupBox1.TabIndex = 147
        Me.GroupBox1.TabStop = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.nomf)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.noma)
        Me.GroupBox7.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox7.Location = New System.Drawing.Point(362, 181)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox7.Size = New System.Drawing.Size(338, 65)
        Me.GroupBox7.TabIndex = 153
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "لقـــــب الموظــــف"
        '
        'nomf
        '
        Me.nomf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nomf.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomf.ForeColor = System.Drawing.Color.White
        Me.nomf.Location = New System.Drawing.Point(14, 25)
        Me.nomf.Name = "nomf"
        Me.nomf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomf.Size = New System.Drawing.Size(150, 28)
        Me.nomf.TabIndex = 55
        Me.nomf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(148, -94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 22)
        Me.Label3.TabIndex = 43
        '
        'noma
        '
        Me.noma.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.noma.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noma.ForeColor = System.Drawing.Color.White
        Me.noma.Location = New System.Drawing.Point(170, 25)
        Me.noma.Name = "noma"
        Me.noma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.noma.Size = New System.Drawing.Size(161, 28)
        Me.noma.TabIndex = 51
        Me.noma.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lieun
        '
        Me.lieun.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lieun.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lieun.ForeColor = System.Drawing.Color.White
        Me.lieun.Location = New System.Drawing.Point(28, 25)
        Me.lieun.Name = "lieun"
        Me.lieun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lieun.Size = New System.Drawing.Size(303, 28)
        Me.lieun.TabIndex = 47
        Me.lieun.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox12.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Controls.Add(Me.nemp)
        Me.GroupBox12.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox12.Location = New System.Drawing.Point(176, 181)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox12.Size = New System.Drawing.Size(179, 65)
        Me.GroupBox12.TabIndex = 159
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "رقم الموظف"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.Location = New System.Drawing.Point(68, -94)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 22)
        Me.Label25.TabIndex = 43
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.Label9)
        Me.GroupBox11.Controls.Add(Me.daten)
        Me.GroupBox11.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox11.Location = New System.Drawing.Point(176, 246)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox11.Size = New System.Drawing.Size(179, 65)
        Me.GroupBox11.TabIndex = 157
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "تاريخ الميلاد"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(68, -94)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 22)
        Me.Label9.TabIndex = 43
        '
        'daten
        '
        Me.daten.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.daten.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daten.ForeColor = System.Drawing.Color.White
        Me.daten.Location = New System.Drawing.Point(20, 27)
        Me.daten.Name = "daten"
        Me.daten.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.daten.Size = New System.Drawing.Size(150, 28)
        Me.daten.TabIndex = 49
        Me.daten.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Controls.Add(Me.poste)
        Me.GroupBox10.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox10.Location = New System.Drawing.Point(176, 376)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox10.Size = New System.Drawing.Size(524, 65)
        Me.GroupBox10.TabIndex = 154
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "الوظيفة"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(241, -94)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 22)
        Me.Label20.TabIndex = 43
        '
        'poste
        '
        Me.poste.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.poste.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.poste.ForeColor = System.Drawing.Color.White
        Me.poste.Location = New System.Drawing.Point(15, 24)
        Me.poste.Name = "poste"
        Me.poste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.poste.Size = New System.Drawing.Size(502, 28)
        Me.poste.TabIndex = 49
        Me.poste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'datee
        '
        Me.datee.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.datee.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datee.ForeColor = System.Drawing.Color.White
        Me.datee.Location = New System.Drawing.Point(10, 24)
        Me.datee.Name = "datee"
        Me.datee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.datee.Size = New System.Drawing.Size(159, 28)
        Me.datee.TabIndex = 49
        Me.datee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'sf
        '
        Me.sf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.sf.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sf.ForeColor = System.Drawing.Color.White
        Me.sf.Location = New System.Drawing.Point(20, 25)
        Me.sf.Name = "sf"
        Me.sf.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sf.Size = New System.Drawing.Size(150, 28)
        Me.sf.TabIndex = 49
        Me.sf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox16
        '
        Me.GroupBox16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.Label31)
        Me.GroupBox16.Controls.Add(Me.sf)
        Me.GroupBox16.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox16.Location = New System.Drawing.Point(177, 311)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox16.Size = New System.Drawing.Size(179, 65)
        Me.GroupBox16.TabIndex = 155
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "الحالة العائلية"
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(68, -94)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 22)
        Me.Label31.TabIndex = 43
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.natemp)
        Me.GroupBox8.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox8.Location = New System.Drawing.Point(13, 376)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox8.Size = New System.Drawing.Size(157, 65)
        Me.GroupBox8.TabIndex = 152
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "طبيعة الموظف"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Yellow
        Me.Label16.Location = New System.Drawing.Point(57, -94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 22)
        Me.Label16.TabIndex = 43
        '
        'natemp
        '
        Me.natemp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.natemp.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.natemp.ForeColor = System.Drawing.Color.White
        Me.natemp.Location = New System.Drawing.Point(18, 24)
        Me.natemp.Name = "natemp"
        Me.natemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.natemp.Size = New System.Drawing.Size(130, 28)
        Me.natemp.TabIndex = 49
        Me.natemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'adres
        '
        Me.adres.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.adres.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adres.ForeColor = System.Drawing.Color.White
        Me.adres.Location = New System.Drawing.Point(14, 28)
        Me.adres.Name = "adres"
        Me.adres.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adres.Size = New System.Drawing.Size(316, 28)
        Me.adres.TabIndex = 51
        Me.adres.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'prea
        '
        Me.prea.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.prea.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prea.ForeColor = System.Drawing.Color.White
        Me.prea.Location = New System.Drawing.Point(166, 27)
        Me.prea.Name = "prea"
        Me.prea.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.prea.Size = New System.Drawing.Size(161, 28)
        Me.prea.TabIndex = 51
        Me.prea.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.pref)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.prea)
        Me.GroupBox2.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox2.Location = New System.Drawing.Point(362, 246)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(338, 65)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "إســــم الموظـــــف"
        '
        'pref
        '
        Me.pref.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pref.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pref.ForeColor = System.Drawing.Color.White
        Me.pref.Location = New System.Drawing.Point(14, 27)
        Me.pref.Name = "pref"
        Me.pref.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pref.Size = New System.Drawing.Size(150, 28)
        Me.pref.TabIndex = 48
        Me.pref.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Yellow
        Me.Label13.Location = New System.Drawing.Point(148, -94)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 22)
        Me.Label13.TabIndex = 43
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.Label29)
        Me.GroupBox15.Controls.Add(Me.datee)
        Me.GroupBox15.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox15.Location = New System.Drawing.Point(177, 441)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox15.Size = New System.Drawing.Size(178, 65)
        Me.GroupBox15.TabIndex = 150
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "تاريخ الدخول"
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Yellow
        Me.Label29.Location = New System.Drawing.Point(68, -94)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(0, 22)
        Me.Label29.TabIndex = 43
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.lieun)
        Me.GroupBox3.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox3.Location = New System.Drawing.Point(362, 311)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(338, 65)
        Me.GroupBox3.TabIndex = 149
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "مكان الميلاد"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.Location = New System.Drawing.Point(148, -94)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 22)
        Me.Label18.TabIndex = 43
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.adres)
        Me.GroupBox5.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox5.Location = New System.Drawing.Point(361, 441)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox5.Size = New System.Drawing.Size(339, 65)
        Me.GroupBox5.TabIndex = 151
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "العنوان"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Yellow
        Me.Label19.Location = New System.Drawing.Point(148, -94)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 22)
        Me.Label19.TabIndex = 43
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.Label26)
        Me.GroupBox13.Controls.Add(Me.PictureBox2)
        Me.GroupBox13.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Red
        Me.GroupBox13.Location = New System.Drawing.Point(16, 180)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox13.Size = New System.Drawing.Size(154, 179)
        Me.GroupBox13.TabIndex = 161
        Me.GroupBox13.TabStop = False
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(56, -38)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 22)
        Me.Label26.TabIndex = 43
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox2.Location = New System.Drawing.Point(2, 14)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(149, 162)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 160
        Me.PictureBox2.TabStop = False
        '
        'ccp
        '
        Me.ccp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ccp.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccp.ForeColor = System.Drawing.Color.White
        Me.ccp.Location = New System.Drawing.Point(10, 27)
        Me.ccp.Name = "ccp"
        Me.ccp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ccp.Size = New System.Drawing.Size(321, 28)
        Me.ccp.TabIndex = 51
        Me.ccp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.ccp)
        Me.GroupBox4.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox4.Location = New System.Drawing.Point(364, 506)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox4.Size = New System.Drawing.Size(338, 65)
        Me.GroupBox4.TabIndex = 162
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "رقم الحساب"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(148, -94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 22)
        Me.Label2.TabIndex = 43
        '
        'ss
        '
        Me.ss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ss.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ss.ForeColor = System.Drawing.Color.White
        Me.ss.Location = New System.Drawing.Point(12, 27)
        Me.ss.Name = "ss"
        Me.ss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ss.Size = New System.Drawing.Size(321, 28)
        Me.ss.TabIndex = 51
        Me.ss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.ss)
        Me.GroupBox6.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox6.Location = New System.Drawing.Point(13, 506)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox6.Size = New System.Drawing.Size(343, 65)
        Me.GroupBox6.TabIndex = 163
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "رقم الضمان"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(150, -94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 22)
        Me.Label7.TabIndex = 43
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.dates)
        Me.GroupBox9.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Yellow
        Me.GroupBox9.Location = New System.Drawing.Point(13, 441)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox9.Size = New System.Drawing.Size(158, 65)
        Me.GroupBox9.TabIndex = 151
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "تاريخ الخروج"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(58, -94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 22)
        Me.Label8.TabIndex = 43
        '
        'dates
        '
        Me.dates.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.dates.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dates.ForeColor = System.Drawing.Color.White
        Me.dates.Location = New System.Drawing.Point(8, 27)
        Me.dates.Name = "dates"
        Me.dates.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dates.Size = New System.Drawing.Size(143, 28)
        Me.dates.TabIndex = 49
        Me.dates.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button11)
        Me.GroupBox14.Controls.Add(Me.Button8)
        Me.GroupBox14.Controls.Add(Me.Button10)
        Me.GroupBox14.Controls.Add(Me.Button9)
        Me.GroupBox14.Controls.Add(Me.Button12)
        Me.GroupBox14.Controls.Add(Me.Button7)
        Me.GroupBox14.Controls.Add(Me.Button5)
        Me.GroupBox14.Controls.Add(Me.Button1)
        Me.GroupBox14.Controls.Add(Me.Button4)
        Me.GroupBox14.Controls.Add(Me.Button6)
        Me.GroupBox14.Controls.Add(Me.Label1)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 571)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(992, 70)
        Me.GroupBox14.TabIndex = 164
        Me.GroupBox14.TabStop = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button11.Image = My.Resources.Resources._exit
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(699, 15)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(93, 46)
        Me.Button11.TabIndex = 151
        Me.Button11.Text = "حذف"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Image = My.Resources.Resources.Har
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(103, 15)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(94, 46)
        Me.Button8.TabIndex = 149
        Me.Button8.Text = "ش.عمل"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button10.Image = My.Resources.Resources.dd__3_1
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(400, 15)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(97, 46)
        Me.Button10.TabIndex = 145
        Me.Button10.Text = "BADGE"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button9.Image = My.Resources.Resources.folder_print_128x128
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(501, 15)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(94, 46)
        Me.Button9.TabIndex = 147
        Me.Button9.Text = "السنوي"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button12.Image = My.Resources.Resources.Files_icon
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(302, 15)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(95, 46)
        Me.Button12.TabIndex = 148
        Me.Button12.Text = "معلومات"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Image = My.Resources.Resources.att
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(203, 15)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(95, 46)
        Me.Button7.TabIndex = 144
        Me.Button7.Text = "A.T.S"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button5.Image = My.Resources.Resources.Pri
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(600, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(94, 46)
        Me.Button5.TabIndex = 138
        Me.Button5.Text = " الراتب"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Image = My.Resources.Resources._22255555
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(894, 15)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 46)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "إضافة"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button4.Image = My.Resources.Resources.ap
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(12, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(85, 46)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "خروج"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button6.Image = My.Resources.Resources.application_icone_5690_32
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(797, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(92, 46)
        Me.Button6.TabIndex = 143
        Me.Button6.Text = "تعديل"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(984, 56)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "Label1"
        '
        'nomh
        '
        Me.nomh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nomh.BackColor = System.Drawing.Color.DarkRed
        Me.nomh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nomh.ForeColor = System.Drawing.Color.Black
        Me.nomh.Location = New System.Drawing.Point(389, 13)
        Me.nomh.Name = "nomh"
        Me.nomh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nomh.Size = New System.Drawing.Size(28, 17)
        Me.nomh.TabIndex = 165
        Me.nomh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.nomh.Visible = False
        '
        'neh
        '
        Me.neh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.neh.BackColor = System.Drawing.Color.DarkRed
        Me.neh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.neh.ForeColor = System.Drawing.Color.Black
        Me.neh.Location = New System.Drawing.Point(349, 13)
        Me.neh.Name = "neh"
        Me.neh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.neh.Size = New System.Drawing.Size(28, 17)
        Me.neh.TabIndex = 166
        Me.neh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.neh.Visible = False
        '
        'nh
        '
        Me.nh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nh.BackColor = System.Drawing.Color.DarkRed
        Me.nh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nh.ForeColor = System.Drawing.Color.Black
        Me.nh.Location = New System.Drawing.Point(280, 13)
        Me.nh.Name = "nh"
        Me.nh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.nh.Size = New System.Drawing.Size(28, 17)
        Me.nh.TabIndex = 167
        Me.nh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.nh.Visible = False
        '
        'adresh
        '
        Me.adresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.adresh.BackColor = System.Drawing.Color.DarkRed
        Me.adresh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.adresh.ForeColor = System.Drawing.Color.Black
        Me.adresh.Location = New System.Drawing.Point(314, 13)
        Me.adresh.Name = "adresh"
        Me.adresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.adresh.Size = New System.Drawing.Size(28, 17)
        Me.adresh.TabIndex = 168
        Me.adresh.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.adresh.Visible = False
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox17.Controls.Add(Me.Label24)
        Me.GroupBox17.Controls.Add(Me.Label27)
        Me.GroupBox17.Controls.Add(Me.Label30)
        Me.GroupBox17.Controls.Add(Me.Label23)
        Me.GroupBox17.Controls.Add(Me.Label17)
        Me.GroupBox17.Controls.Add(Me.Label15)
        Me.GroupBox17.Controls.Add(Me.Label67)
        Me.GroupBox17.Controls.Add(Me.Label65)
        Me.GroupBox17.Controls.Add(Me.Label5)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Controls.Add(Me.Label6)
        Me.GroupBox17.Controls.Add(Me.daira)
        Me.GroupBox17.Controls.Add(Me.wilaya)
        Me.GroupBox17.Controls.Add(Me.monsb)
        Me.GroupBox17.Controls.Add(Me.monss)
        Me.GroupBox17.Controls.Add(Me.adresh)
        Me.GroupBox17.Controls.Add(Me.TextBox1)
        Me.GroupBox17.Controls.Add(Me.Label4)
        Me.GroupBox17.Controls.Add(Me.nomh)
        Me.GroupBox17.Controls.Add(Me.neh)
        Me.GroupBox17.Controls.Add(Me.nh)
        Me.GroupBox17.Controls.Add(Me.GroupBox14)
        Me.GroupBox17.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(1014, 653)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        '
        'Label24
        '
        Me.Label24.Image = My.Resources.Resources.PS
        Me.Label24.Location = New System.Drawing.Point(448, 59)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 24)
        Me.Label24.TabIndex = 192
        '
        'Label27
        '
        Me.Label27.Image = My.Resources.Resources.PS
        Me.Label27.Location = New System.Drawing.Point(250, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 24)
        Me.Label27.TabIndex = 191
        '
        'Label30
        '
        Me.Label30.Image = My.Resources.Resources.PS
        Me.Label30.Location = New System.Drawing.Point(738, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 24)
        Me.Label30.TabIndex = 189
        '
        'Label23
        '
        Me.Label23.Image = My.Resources.Resources.PS
        Me.Label23.Location = New System.Drawing.Point(372, 118)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 24)
        Me.Label23.TabIndex = 184
        '
        'Label17
        '
        Me.Label17.Image = My.Resources.Resources.PS
        Me.Label17.Location = New System.Drawing.Point(610, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 24)
        Me.Label17.TabIndex = 183
        '
        'Label15
        '
        Me.Label15.Image = My.Resources.Resources.PS
        Me.Label15.Location = New System.Drawing.Point(530, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 24)
        Me.Label15.TabIndex = 182
        '
        'Label67
        '
        Me.Label67.Image = My.Resources.Resources.algL
        Me.Label67.Location = New System.Drawing.Point(776, 53)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 83)
        Me.Label67.TabIndex = 180
        '
        'Label65
        '
        Me.Label65.Image = My.Resources.Resources.algL
        Me.Label65.Location = New System.Drawing.Point(176, 53)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(64, 83)
        Me.Label65.TabIndex = 179
        '
        'Label5
        '
        Me.Label5.Image = My.Resources.Resources.LLL
        Me.Label5.Location = New System.Drawing.Point(7, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 162)
        Me.Label5.TabIndex = 176
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(908, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 28)
        Me.Label11.TabIndex = 175
        Me.Label11.Text = "كلمة البحث"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Image = My.Resources.Resources.LLL
        Me.Label6.Location = New System.Drawing.Point(839, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 162)
        Me.Label6.TabIndex = 174
        '
        'daira
        '
        Me.daira.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.daira.BackColor = System.Drawing.Color.DimGray
        Me.daira.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daira.ForeColor = System.Drawing.Color.Lime
        Me.daira.Location = New System.Drawing.Point(466, 13)
        Me.daira.Name = "daira"
        Me.daira.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.daira.Size = New System.Drawing.Size(33, 17)
        Me.daira.TabIndex = 173
        Me.daira.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.daira.Visible = False
        '
        'wilaya
        '
        Me.wilaya.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.wilaya.BackColor = System.Drawing.Color.DimGray
        Me.wilaya.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wilaya.ForeColor = System.Drawing.Color.Lime
        Me.wilaya.Location = New System.Drawing.Point(422, 13)
        Me.wilaya.Name = "wilaya"
        Me.wilaya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.wilaya.Size = New System.Drawing.Size(38, 17)
        Me.wilaya.TabIndex = 171
        Me.wilaya.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.wilaya.Visible = False
        '
        'monsb
        '
        Me.monsb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.monsb.BackColor = System.Drawing.Color.DarkRed
        Me.monsb.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monsb.ForeColor = System.Drawing.Color.Black
        Me.monsb.Location = New System.Drawing.Point(601, 13)
        Me.monsb.Name = "monsb"
        Me.monsb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monsb.Size = New System.Drawing.Size(28, 17)
        Me.monsb.TabIndex = 169
        Me.monsb.Text = "0"
        Me.monsb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.monsb.Visible = False
        '
        'monss
        '
        Me.monss.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.monss.BackColor = System.Drawing.Color.DarkRed
        Me.monss.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.monss.ForeColor = System.Drawing.Color.Black
        Me.monss.Location = New System.Drawing.Point(567, 13)
        Me.monss.Name = "monss"
        Me.monss.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.monss.Size = New System.Drawing.Size(28, 17)
        Me.monss.TabIndex = 170
        Me.monss.Text = "0"
        Me.monss.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.monss.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arabic Transparent", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Image = My.Resources.Resources.lolo
        Me.Label4.Location = New System.Drawing.Point(283, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(461, 94)
        Me.Label4.TabIndex = 3
        '
        'commune
        '
        Me.commune.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.commune.BackColor = System.Drawing.Color.Transparent
        Me.commune.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commune.ForeColor = System.Drawing.Color.Lime
        Me.commune.Location = New System.Drawing.Point(670, 658)
        Me.commune.Name = "commune"
        Me.commune.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.commune.Size = New System.Drawing.Size(308, 29)
        Me.commune.TabIndex = 172
        Me.commune.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Silver
        Me.Button3.Image = My.Resources.Resources.Home_icon
        Me.Button3.Location = New System.Drawing.Point(983, 658)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 28)
        Me.Button3.TabIndex = 6
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Lime
        Me.Label10.Location = New System.Drawing.Point(8, 659)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(290, 28)
        Me.Label10.TabIndex = 173
        Me.Label10.Text = "EMPLOYE V.1.0 -DORVELIX-RENVAFEN"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(531, 658)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 28)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "برنامج مجاني "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.BackgroundImage = My.Resources.Resources.rop
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1020, 690)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.commune)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الواجهة الرئيسية"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents p8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents nemp As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents nomf As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents noma As System.Windows.Forms.Label
    Friend WithEvents lieun As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents daten As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents poste As System.Windows.Forms.Label
    Friend WithEvents datee As System.Windows.Forms.Label
    Friend WithEvents sf As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents natemp As System.Windows.Forms.Label
    Friend WithEvents adres As System.Windows.Forms.Label
    Friend WithEvents prea As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pref As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ccp As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ss As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dates As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents nomh As System.Windows.Forms.Label
    Friend WithEvents neh As System.Windows.Forms.Label
    Friend WithEvents nh As System.Windows.Forms.Label
    Friend WithEvents adresh As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents monsb As System.Windows.Forms.Label
    Friend WithEvents monss As System.Windows.Forms.Label
    Friend WithEvents commune As System.Windows.Forms.Label
    Friend WithEvents daira As System.Windows.Forms.Label
    Friend WithEvents wilaya As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
