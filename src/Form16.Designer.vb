<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form16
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nomh = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.neh = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.nh = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.adresh = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.wilaya = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.daira = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.commune = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(420, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "الهيئة المستخدمة"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nomh
        '
        Me.nomh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nomh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.nomh.Location = New System.Drawing.Point(30, 25)
        Me.nomh.Name = "nomh"
        Me.nomh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.nomh.Size = New System.Drawing.Size(380, 29)
        Me.nomh.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(420, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "رقم المستخدم"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'neh
        '
        Me.neh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.neh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.neh.Location = New System.Drawing.Point(30, 70)
        Me.neh.Name = "neh"
        Me.neh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.neh.Size = New System.Drawing.Size(380, 29)
        Me.neh.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(420, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 29)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "رقم الانخراط"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nh
        '
        Me.nh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.nh.Location = New System.Drawing.Point(30, 115)
        Me.nh.Name = "nh"
        Me.nh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.nh.Size = New System.Drawing.Size(380, 29)
        Me.nh.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(420, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 29)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "العنوان"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'adresh
        '
        Me.adresh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.adresh.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.adresh.Location = New System.Drawing.Point(30, 160)
        Me.adresh.Name = "adresh"
        Me.adresh.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.adresh.Size = New System.Drawing.Size(380, 29)
        Me.adresh.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(420, 205)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 29)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "الولاية"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'wilaya
        '
        Me.wilaya.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.wilaya.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.wilaya.Location = New System.Drawing.Point(30, 205)
        Me.wilaya.Name = "wilaya"
        Me.wilaya.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wilaya.Size = New System.Drawing.Size(380, 29)
        Me.wilaya.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(420, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 29)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "الدائرة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'daira
        '
        Me.daira.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.daira.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.daira.Location = New System.Drawing.Point(30, 250)
        Me.daira.Name = "daira"
        Me.daira.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.daira.Size = New System.Drawing.Size(380, 29)
        Me.daira.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(420, 295)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 29)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "البلدية"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'commune
        '
        Me.commune.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.commune.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.commune.Location = New System.Drawing.Point(30, 295)
        Me.commune.Name = "commune"
        Me.commune.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.commune.Size = New System.Drawing.Size(380, 29)
        Me.commune.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Image = My.Resources.Resources.ok
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(170, 350)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 40)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "حفظ"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.Image = My.Resources.Resources.ap
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(30, 350)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 40)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "عودة"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Form16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Tan
        Me.ClientSize = New System.Drawing.Size(600, 410)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nomh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.neh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.nh)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.adresh)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.wilaya)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.daira)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.commune)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "Form16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معلومات الهيئة المستخدمة"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nomh As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents neh As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nh As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents adresh As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents wilaya As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents daira As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents commune As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
