Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.s3s3t = New System.Windows.Forms.CheckBox()
        Me.s3s3g = New System.Windows.Forms.CheckBox()
        Me.s3s3r = New System.Windows.Forms.CheckBox()
        Me.s3s2t = New System.Windows.Forms.CheckBox()
        Me.s3s2g = New System.Windows.Forms.CheckBox()
        Me.s3s2r = New System.Windows.Forms.CheckBox()
        Me.s3s1t = New System.Windows.Forms.CheckBox()
        Me.s3s1g = New System.Windows.Forms.CheckBox()
        Me.s3s1r = New System.Windows.Forms.CheckBox()
        Me.s3s3 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.s3s2 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.s3s1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.s3name = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Set3DD = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.s2s3t = New System.Windows.Forms.CheckBox()
        Me.s2s3g = New System.Windows.Forms.CheckBox()
        Me.s2s3r = New System.Windows.Forms.CheckBox()
        Me.s2s2t = New System.Windows.Forms.CheckBox()
        Me.s2s2g = New System.Windows.Forms.CheckBox()
        Me.s2s2r = New System.Windows.Forms.CheckBox()
        Me.s2s1t = New System.Windows.Forms.CheckBox()
        Me.s2s1g = New System.Windows.Forms.CheckBox()
        Me.s2s1r = New System.Windows.Forms.CheckBox()
        Me.s2s3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.s2s2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.s2s1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.s2name = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Set2DD = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.s1s3t = New System.Windows.Forms.CheckBox()
        Me.s1s3g = New System.Windows.Forms.CheckBox()
        Me.s1s3r = New System.Windows.Forms.CheckBox()
        Me.s1s2t = New System.Windows.Forms.CheckBox()
        Me.s1s2g = New System.Windows.Forms.CheckBox()
        Me.s1s2r = New System.Windows.Forms.CheckBox()
        Me.s1s1t = New System.Windows.Forms.CheckBox()
        Me.s1s1g = New System.Windows.Forms.CheckBox()
        Me.s1s1r = New System.Windows.Forms.CheckBox()
        Me.s1s3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.s1s2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.s1s1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.s1name = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Set1DD = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.d1s3t = New System.Windows.Forms.CheckBox()
        Me.d1s3g = New System.Windows.Forms.CheckBox()
        Me.d1s3r = New System.Windows.Forms.CheckBox()
        Me.d1s2t = New System.Windows.Forms.CheckBox()
        Me.d1s2g = New System.Windows.Forms.CheckBox()
        Me.d1s2r = New System.Windows.Forms.CheckBox()
        Me.d1s1t = New System.Windows.Forms.CheckBox()
        Me.d1s1g = New System.Windows.Forms.CheckBox()
        Me.d1s1r = New System.Windows.Forms.CheckBox()
        Me.d1s3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.d1s2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.d1s1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.d1name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DefaultDD = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TellText = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.GroupText = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.RaidText = New System.Windows.Forms.TextBox()
        Me.b_RestoreDefaults = New System.Windows.Forms.Button()
        Me.b_UndoChanges = New System.Windows.Forms.Button()
        Me.b_SaveData = New System.Windows.Forms.Button()
        Me.b_close = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.s6s3t = New System.Windows.Forms.CheckBox()
        Me.s6s3g = New System.Windows.Forms.CheckBox()
        Me.s6s3r = New System.Windows.Forms.CheckBox()
        Me.s6s2t = New System.Windows.Forms.CheckBox()
        Me.s6s2g = New System.Windows.Forms.CheckBox()
        Me.s6s2r = New System.Windows.Forms.CheckBox()
        Me.s6s1t = New System.Windows.Forms.CheckBox()
        Me.s6s1g = New System.Windows.Forms.CheckBox()
        Me.s6s1r = New System.Windows.Forms.CheckBox()
        Me.s6s3 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.s6s2 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.s6s1 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.s6name = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Set6DD = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.s5s3t = New System.Windows.Forms.CheckBox()
        Me.s5s3g = New System.Windows.Forms.CheckBox()
        Me.s5s3r = New System.Windows.Forms.CheckBox()
        Me.s5s2t = New System.Windows.Forms.CheckBox()
        Me.s5s2g = New System.Windows.Forms.CheckBox()
        Me.s5s2r = New System.Windows.Forms.CheckBox()
        Me.s5s1t = New System.Windows.Forms.CheckBox()
        Me.s5s1g = New System.Windows.Forms.CheckBox()
        Me.s5s1r = New System.Windows.Forms.CheckBox()
        Me.s5s3 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.s5s2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.s5s1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.s5name = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Set5DD = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.s4s3t = New System.Windows.Forms.CheckBox()
        Me.s4s3g = New System.Windows.Forms.CheckBox()
        Me.s4s3r = New System.Windows.Forms.CheckBox()
        Me.s4s2t = New System.Windows.Forms.CheckBox()
        Me.s4s2g = New System.Windows.Forms.CheckBox()
        Me.s4s2r = New System.Windows.Forms.CheckBox()
        Me.s4s1t = New System.Windows.Forms.CheckBox()
        Me.s4s1g = New System.Windows.Forms.CheckBox()
        Me.s4s1r = New System.Windows.Forms.CheckBox()
        Me.s4s3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.s4s2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.s4s1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.s4name = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Set4DD = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.d1s1n = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.d1s2n = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.d1s3n = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.s1s3n = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.s1s2n = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.s1s1n = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.s2s3n = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.s2s2n = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.s2s1n = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.s3s3n = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.s3s2n = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.s3s1n = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.s4s3n = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.s4s2n = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.s4s1n = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.s5s3n = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.s5s2n = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.s5s1n = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.s6s3n = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.s6s2n = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.s6s1n = New System.Windows.Forms.TextBox()
        Me.UseNum = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(534, 646)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.UseNum)
        Me.TabPage1.Controls.Add(Me.Label55)
        Me.TabPage1.Controls.Add(Me.s3s3n)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.s3s2n)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.s3s1n)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.s2s3n)
        Me.TabPage1.Controls.Add(Me.Label53)
        Me.TabPage1.Controls.Add(Me.s2s2n)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.s2s1n)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.s1s3n)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.s1s2n)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.s1s1n)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.d1s3n)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.d1s2n)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.d1s1n)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.s3s3t)
        Me.TabPage1.Controls.Add(Me.s3s3g)
        Me.TabPage1.Controls.Add(Me.s3s3r)
        Me.TabPage1.Controls.Add(Me.s3s2t)
        Me.TabPage1.Controls.Add(Me.s3s2g)
        Me.TabPage1.Controls.Add(Me.s3s2r)
        Me.TabPage1.Controls.Add(Me.s3s1t)
        Me.TabPage1.Controls.Add(Me.s3s1g)
        Me.TabPage1.Controls.Add(Me.s3s1r)
        Me.TabPage1.Controls.Add(Me.s3s3)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.s3s2)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.s3s1)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.s3name)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Set3DD)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.s2s3t)
        Me.TabPage1.Controls.Add(Me.s2s3g)
        Me.TabPage1.Controls.Add(Me.s2s3r)
        Me.TabPage1.Controls.Add(Me.s2s2t)
        Me.TabPage1.Controls.Add(Me.s2s2g)
        Me.TabPage1.Controls.Add(Me.s2s2r)
        Me.TabPage1.Controls.Add(Me.s2s1t)
        Me.TabPage1.Controls.Add(Me.s2s1g)
        Me.TabPage1.Controls.Add(Me.s2s1r)
        Me.TabPage1.Controls.Add(Me.s2s3)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.s2s2)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.s2s1)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.s2name)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Set2DD)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.s1s3t)
        Me.TabPage1.Controls.Add(Me.s1s3g)
        Me.TabPage1.Controls.Add(Me.s1s3r)
        Me.TabPage1.Controls.Add(Me.s1s2t)
        Me.TabPage1.Controls.Add(Me.s1s2g)
        Me.TabPage1.Controls.Add(Me.s1s2r)
        Me.TabPage1.Controls.Add(Me.s1s1t)
        Me.TabPage1.Controls.Add(Me.s1s1g)
        Me.TabPage1.Controls.Add(Me.s1s1r)
        Me.TabPage1.Controls.Add(Me.s1s3)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.s1s2)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.s1s1)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.s1name)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Set1DD)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.d1s3t)
        Me.TabPage1.Controls.Add(Me.d1s3g)
        Me.TabPage1.Controls.Add(Me.d1s3r)
        Me.TabPage1.Controls.Add(Me.d1s2t)
        Me.TabPage1.Controls.Add(Me.d1s2g)
        Me.TabPage1.Controls.Add(Me.d1s2r)
        Me.TabPage1.Controls.Add(Me.d1s1t)
        Me.TabPage1.Controls.Add(Me.d1s1g)
        Me.TabPage1.Controls.Add(Me.d1s1r)
        Me.TabPage1.Controls.Add(Me.d1s3)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.d1s2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.d1s1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.d1name)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.DefaultDD)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(526, 620)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "RaidAbilities"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 335)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 17)
        Me.Label19.TabIndex = 98
        Me.Label19.Text = "Set 3"
        '
        's3s3t
        '
        Me.s3s3t.AutoSize = True
        Me.s3s3t.Location = New System.Drawing.Point(476, 405)
        Me.s3s3t.Name = "s3s3t"
        Me.s3s3t.Size = New System.Drawing.Size(43, 17)
        Me.s3s3t.TabIndex = 97
        Me.s3s3t.Text = "Tell"
        Me.s3s3t.UseVisualStyleBackColor = True
        '
        's3s3g
        '
        Me.s3s3g.AutoSize = True
        Me.s3s3g.Location = New System.Drawing.Point(415, 405)
        Me.s3s3g.Name = "s3s3g"
        Me.s3s3g.Size = New System.Drawing.Size(55, 17)
        Me.s3s3g.TabIndex = 96
        Me.s3s3g.Text = "Group"
        Me.s3s3g.UseVisualStyleBackColor = True
        '
        's3s3r
        '
        Me.s3s3r.AutoSize = True
        Me.s3s3r.Location = New System.Drawing.Point(361, 405)
        Me.s3s3r.Name = "s3s3r"
        Me.s3s3r.Size = New System.Drawing.Size(48, 17)
        Me.s3s3r.TabIndex = 95
        Me.s3s3r.Text = "Raid"
        Me.s3s3r.UseVisualStyleBackColor = True
        '
        's3s2t
        '
        Me.s3s2t.AutoSize = True
        Me.s3s2t.Location = New System.Drawing.Point(301, 405)
        Me.s3s2t.Name = "s3s2t"
        Me.s3s2t.Size = New System.Drawing.Size(43, 17)
        Me.s3s2t.TabIndex = 94
        Me.s3s2t.Text = "Tell"
        Me.s3s2t.UseVisualStyleBackColor = True
        '
        's3s2g
        '
        Me.s3s2g.AutoSize = True
        Me.s3s2g.Location = New System.Drawing.Point(240, 405)
        Me.s3s2g.Name = "s3s2g"
        Me.s3s2g.Size = New System.Drawing.Size(55, 17)
        Me.s3s2g.TabIndex = 93
        Me.s3s2g.Text = "Group"
        Me.s3s2g.UseVisualStyleBackColor = True
        '
        's3s2r
        '
        Me.s3s2r.AutoSize = True
        Me.s3s2r.Location = New System.Drawing.Point(186, 405)
        Me.s3s2r.Name = "s3s2r"
        Me.s3s2r.Size = New System.Drawing.Size(48, 17)
        Me.s3s2r.TabIndex = 92
        Me.s3s2r.Text = "Raid"
        Me.s3s2r.UseVisualStyleBackColor = True
        '
        's3s1t
        '
        Me.s3s1t.AutoSize = True
        Me.s3s1t.Location = New System.Drawing.Point(127, 405)
        Me.s3s1t.Name = "s3s1t"
        Me.s3s1t.Size = New System.Drawing.Size(43, 17)
        Me.s3s1t.TabIndex = 91
        Me.s3s1t.Text = "Tell"
        Me.s3s1t.UseVisualStyleBackColor = True
        '
        's3s1g
        '
        Me.s3s1g.AutoSize = True
        Me.s3s1g.Location = New System.Drawing.Point(66, 405)
        Me.s3s1g.Name = "s3s1g"
        Me.s3s1g.Size = New System.Drawing.Size(55, 17)
        Me.s3s1g.TabIndex = 90
        Me.s3s1g.Text = "Group"
        Me.s3s1g.UseVisualStyleBackColor = True
        '
        's3s1r
        '
        Me.s3s1r.AutoSize = True
        Me.s3s1r.Location = New System.Drawing.Point(12, 405)
        Me.s3s1r.Name = "s3s1r"
        Me.s3s1r.Size = New System.Drawing.Size(48, 17)
        Me.s3s1r.TabIndex = 89
        Me.s3s1r.Text = "Raid"
        Me.s3s1r.UseVisualStyleBackColor = True
        '
        's3s3
        '
        Me.s3s3.Location = New System.Drawing.Point(379, 356)
        Me.s3s3.Name = "s3s3"
        Me.s3s3.Size = New System.Drawing.Size(133, 20)
        Me.s3s3.TabIndex = 88
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(357, 359)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 13)
        Me.Label20.TabIndex = 87
        Me.Label20.Text = "3:"
        '
        's3s2
        '
        Me.s3s2.Location = New System.Drawing.Point(203, 356)
        Me.s3s2.Name = "s3s2"
        Me.s3s2.Size = New System.Drawing.Size(133, 20)
        Me.s3s2.TabIndex = 86
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(181, 359)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 13)
        Me.Label21.TabIndex = 85
        Me.Label21.Text = "2:"
        '
        's3s1
        '
        Me.s3s1.Location = New System.Drawing.Point(31, 356)
        Me.s3s1.Name = "s3s1"
        Me.s3s1.Size = New System.Drawing.Size(133, 20)
        Me.s3s1.TabIndex = 84
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 359)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 13)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "1:"
        '
        's3name
        '
        Me.s3name.Location = New System.Drawing.Point(379, 328)
        Me.s3name.Name = "s3name"
        Me.s3name.Size = New System.Drawing.Size(133, 20)
        Me.s3name.TabIndex = 82
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(335, 334)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "Name:"
        '
        'Set3DD
        '
        Me.Set3DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set3DD.FormattingEnabled = True
        Me.Set3DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set3DD.Location = New System.Drawing.Point(127, 331)
        Me.Set3DD.Name = "Set3DD"
        Me.Set3DD.Size = New System.Drawing.Size(121, 21)
        Me.Set3DD.TabIndex = 80
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(85, 338)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 13)
        Me.Label24.TabIndex = 79
        Me.Label24.Text = "Class:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 17)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "Set 2"
        '
        's2s3t
        '
        Me.s2s3t.AutoSize = True
        Me.s2s3t.Location = New System.Drawing.Point(476, 298)
        Me.s2s3t.Name = "s2s3t"
        Me.s2s3t.Size = New System.Drawing.Size(43, 17)
        Me.s2s3t.TabIndex = 77
        Me.s2s3t.Text = "Tell"
        Me.s2s3t.UseVisualStyleBackColor = True
        '
        's2s3g
        '
        Me.s2s3g.AutoSize = True
        Me.s2s3g.Location = New System.Drawing.Point(415, 298)
        Me.s2s3g.Name = "s2s3g"
        Me.s2s3g.Size = New System.Drawing.Size(55, 17)
        Me.s2s3g.TabIndex = 76
        Me.s2s3g.Text = "Group"
        Me.s2s3g.UseVisualStyleBackColor = True
        '
        's2s3r
        '
        Me.s2s3r.AutoSize = True
        Me.s2s3r.Location = New System.Drawing.Point(361, 298)
        Me.s2s3r.Name = "s2s3r"
        Me.s2s3r.Size = New System.Drawing.Size(48, 17)
        Me.s2s3r.TabIndex = 75
        Me.s2s3r.Text = "Raid"
        Me.s2s3r.UseVisualStyleBackColor = True
        '
        's2s2t
        '
        Me.s2s2t.AutoSize = True
        Me.s2s2t.Location = New System.Drawing.Point(301, 298)
        Me.s2s2t.Name = "s2s2t"
        Me.s2s2t.Size = New System.Drawing.Size(43, 17)
        Me.s2s2t.TabIndex = 74
        Me.s2s2t.Text = "Tell"
        Me.s2s2t.UseVisualStyleBackColor = True
        '
        's2s2g
        '
        Me.s2s2g.AutoSize = True
        Me.s2s2g.Location = New System.Drawing.Point(240, 298)
        Me.s2s2g.Name = "s2s2g"
        Me.s2s2g.Size = New System.Drawing.Size(55, 17)
        Me.s2s2g.TabIndex = 73
        Me.s2s2g.Text = "Group"
        Me.s2s2g.UseVisualStyleBackColor = True
        '
        's2s2r
        '
        Me.s2s2r.AutoSize = True
        Me.s2s2r.Location = New System.Drawing.Point(186, 298)
        Me.s2s2r.Name = "s2s2r"
        Me.s2s2r.Size = New System.Drawing.Size(48, 17)
        Me.s2s2r.TabIndex = 72
        Me.s2s2r.Text = "Raid"
        Me.s2s2r.UseVisualStyleBackColor = True
        '
        's2s1t
        '
        Me.s2s1t.AutoSize = True
        Me.s2s1t.Location = New System.Drawing.Point(127, 298)
        Me.s2s1t.Name = "s2s1t"
        Me.s2s1t.Size = New System.Drawing.Size(43, 17)
        Me.s2s1t.TabIndex = 71
        Me.s2s1t.Text = "Tell"
        Me.s2s1t.UseVisualStyleBackColor = True
        '
        's2s1g
        '
        Me.s2s1g.AutoSize = True
        Me.s2s1g.Location = New System.Drawing.Point(66, 298)
        Me.s2s1g.Name = "s2s1g"
        Me.s2s1g.Size = New System.Drawing.Size(55, 17)
        Me.s2s1g.TabIndex = 70
        Me.s2s1g.Text = "Group"
        Me.s2s1g.UseVisualStyleBackColor = True
        '
        's2s1r
        '
        Me.s2s1r.AutoSize = True
        Me.s2s1r.Location = New System.Drawing.Point(12, 298)
        Me.s2s1r.Name = "s2s1r"
        Me.s2s1r.Size = New System.Drawing.Size(48, 17)
        Me.s2s1r.TabIndex = 69
        Me.s2s1r.Text = "Raid"
        Me.s2s1r.UseVisualStyleBackColor = True
        '
        's2s3
        '
        Me.s2s3.Location = New System.Drawing.Point(379, 249)
        Me.s2s3.Name = "s2s3"
        Me.s2s3.Size = New System.Drawing.Size(133, 20)
        Me.s2s3.TabIndex = 68
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(357, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "3:"
        '
        's2s2
        '
        Me.s2s2.Location = New System.Drawing.Point(203, 249)
        Me.s2s2.Name = "s2s2"
        Me.s2s2.Size = New System.Drawing.Size(133, 20)
        Me.s2s2.TabIndex = 66
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(181, 252)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 13)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "2:"
        '
        's2s1
        '
        Me.s2s1.Location = New System.Drawing.Point(31, 249)
        Me.s2s1.Name = "s2s1"
        Me.s2s1.Size = New System.Drawing.Size(133, 20)
        Me.s2s1.TabIndex = 64
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 252)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 13)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "1:"
        '
        's2name
        '
        Me.s2name.Location = New System.Drawing.Point(379, 221)
        Me.s2name.Name = "s2name"
        Me.s2name.Size = New System.Drawing.Size(133, 20)
        Me.s2name.TabIndex = 62
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(335, 227)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Name:"
        '
        'Set2DD
        '
        Me.Set2DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set2DD.FormattingEnabled = True
        Me.Set2DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set2DD.Location = New System.Drawing.Point(127, 224)
        Me.Set2DD.Name = "Set2DD"
        Me.Set2DD.Size = New System.Drawing.Size(121, 21)
        Me.Set2DD.TabIndex = 60
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(85, 231)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Class:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 17)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "Set 1"
        '
        's1s3t
        '
        Me.s1s3t.AutoSize = True
        Me.s1s3t.Location = New System.Drawing.Point(476, 191)
        Me.s1s3t.Name = "s1s3t"
        Me.s1s3t.Size = New System.Drawing.Size(43, 17)
        Me.s1s3t.TabIndex = 57
        Me.s1s3t.Text = "Tell"
        Me.s1s3t.UseVisualStyleBackColor = True
        '
        's1s3g
        '
        Me.s1s3g.AutoSize = True
        Me.s1s3g.Location = New System.Drawing.Point(415, 191)
        Me.s1s3g.Name = "s1s3g"
        Me.s1s3g.Size = New System.Drawing.Size(55, 17)
        Me.s1s3g.TabIndex = 56
        Me.s1s3g.Text = "Group"
        Me.s1s3g.UseVisualStyleBackColor = True
        '
        's1s3r
        '
        Me.s1s3r.AutoSize = True
        Me.s1s3r.Location = New System.Drawing.Point(361, 191)
        Me.s1s3r.Name = "s1s3r"
        Me.s1s3r.Size = New System.Drawing.Size(48, 17)
        Me.s1s3r.TabIndex = 55
        Me.s1s3r.Text = "Raid"
        Me.s1s3r.UseVisualStyleBackColor = True
        '
        's1s2t
        '
        Me.s1s2t.AutoSize = True
        Me.s1s2t.Location = New System.Drawing.Point(301, 191)
        Me.s1s2t.Name = "s1s2t"
        Me.s1s2t.Size = New System.Drawing.Size(43, 17)
        Me.s1s2t.TabIndex = 54
        Me.s1s2t.Text = "Tell"
        Me.s1s2t.UseVisualStyleBackColor = True
        '
        's1s2g
        '
        Me.s1s2g.AutoSize = True
        Me.s1s2g.Location = New System.Drawing.Point(240, 191)
        Me.s1s2g.Name = "s1s2g"
        Me.s1s2g.Size = New System.Drawing.Size(55, 17)
        Me.s1s2g.TabIndex = 53
        Me.s1s2g.Text = "Group"
        Me.s1s2g.UseVisualStyleBackColor = True
        '
        's1s2r
        '
        Me.s1s2r.AutoSize = True
        Me.s1s2r.Location = New System.Drawing.Point(186, 191)
        Me.s1s2r.Name = "s1s2r"
        Me.s1s2r.Size = New System.Drawing.Size(48, 17)
        Me.s1s2r.TabIndex = 52
        Me.s1s2r.Text = "Raid"
        Me.s1s2r.UseVisualStyleBackColor = True
        '
        's1s1t
        '
        Me.s1s1t.AutoSize = True
        Me.s1s1t.Location = New System.Drawing.Point(127, 191)
        Me.s1s1t.Name = "s1s1t"
        Me.s1s1t.Size = New System.Drawing.Size(43, 17)
        Me.s1s1t.TabIndex = 51
        Me.s1s1t.Text = "Tell"
        Me.s1s1t.UseVisualStyleBackColor = True
        '
        's1s1g
        '
        Me.s1s1g.AutoSize = True
        Me.s1s1g.Location = New System.Drawing.Point(66, 191)
        Me.s1s1g.Name = "s1s1g"
        Me.s1s1g.Size = New System.Drawing.Size(55, 17)
        Me.s1s1g.TabIndex = 50
        Me.s1s1g.Text = "Group"
        Me.s1s1g.UseVisualStyleBackColor = True
        '
        's1s1r
        '
        Me.s1s1r.AutoSize = True
        Me.s1s1r.Location = New System.Drawing.Point(12, 191)
        Me.s1s1r.Name = "s1s1r"
        Me.s1s1r.Size = New System.Drawing.Size(48, 17)
        Me.s1s1r.TabIndex = 49
        Me.s1s1r.Text = "Raid"
        Me.s1s1r.UseVisualStyleBackColor = True
        '
        's1s3
        '
        Me.s1s3.Location = New System.Drawing.Point(379, 142)
        Me.s1s3.Name = "s1s3"
        Me.s1s3.Size = New System.Drawing.Size(133, 20)
        Me.s1s3.TabIndex = 48
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(357, 145)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 13)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "3:"
        '
        's1s2
        '
        Me.s1s2.Location = New System.Drawing.Point(203, 142)
        Me.s1s2.Name = "s1s2"
        Me.s1s2.Size = New System.Drawing.Size(133, 20)
        Me.s1s2.TabIndex = 46
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(181, 145)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 13)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "2:"
        '
        's1s1
        '
        Me.s1s1.Location = New System.Drawing.Point(31, 142)
        Me.s1s1.Name = "s1s1"
        Me.s1s1.Size = New System.Drawing.Size(133, 20)
        Me.s1s1.TabIndex = 44
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 13)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "1:"
        '
        's1name
        '
        Me.s1name.Location = New System.Drawing.Point(379, 114)
        Me.s1name.Name = "s1name"
        Me.s1name.Size = New System.Drawing.Size(133, 20)
        Me.s1name.TabIndex = 42
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(335, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Name:"
        '
        'Set1DD
        '
        Me.Set1DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set1DD.FormattingEnabled = True
        Me.Set1DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set1DD.Location = New System.Drawing.Point(127, 117)
        Me.Set1DD.Name = "Set1DD"
        Me.Set1DD.Size = New System.Drawing.Size(121, 21)
        Me.Set1DD.TabIndex = 40
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(85, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Class:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Default"
        '
        'd1s3t
        '
        Me.d1s3t.AutoSize = True
        Me.d1s3t.Location = New System.Drawing.Point(476, 87)
        Me.d1s3t.Name = "d1s3t"
        Me.d1s3t.Size = New System.Drawing.Size(43, 17)
        Me.d1s3t.TabIndex = 37
        Me.d1s3t.Text = "Tell"
        Me.d1s3t.UseVisualStyleBackColor = True
        '
        'd1s3g
        '
        Me.d1s3g.AutoSize = True
        Me.d1s3g.Location = New System.Drawing.Point(415, 87)
        Me.d1s3g.Name = "d1s3g"
        Me.d1s3g.Size = New System.Drawing.Size(55, 17)
        Me.d1s3g.TabIndex = 36
        Me.d1s3g.Text = "Group"
        Me.d1s3g.UseVisualStyleBackColor = True
        '
        'd1s3r
        '
        Me.d1s3r.AutoSize = True
        Me.d1s3r.Location = New System.Drawing.Point(361, 87)
        Me.d1s3r.Name = "d1s3r"
        Me.d1s3r.Size = New System.Drawing.Size(48, 17)
        Me.d1s3r.TabIndex = 35
        Me.d1s3r.Text = "Raid"
        Me.d1s3r.UseVisualStyleBackColor = True
        '
        'd1s2t
        '
        Me.d1s2t.AutoSize = True
        Me.d1s2t.Location = New System.Drawing.Point(301, 87)
        Me.d1s2t.Name = "d1s2t"
        Me.d1s2t.Size = New System.Drawing.Size(43, 17)
        Me.d1s2t.TabIndex = 34
        Me.d1s2t.Text = "Tell"
        Me.d1s2t.UseVisualStyleBackColor = True
        '
        'd1s2g
        '
        Me.d1s2g.AutoSize = True
        Me.d1s2g.Location = New System.Drawing.Point(240, 87)
        Me.d1s2g.Name = "d1s2g"
        Me.d1s2g.Size = New System.Drawing.Size(55, 17)
        Me.d1s2g.TabIndex = 33
        Me.d1s2g.Text = "Group"
        Me.d1s2g.UseVisualStyleBackColor = True
        '
        'd1s2r
        '
        Me.d1s2r.AutoSize = True
        Me.d1s2r.Location = New System.Drawing.Point(186, 87)
        Me.d1s2r.Name = "d1s2r"
        Me.d1s2r.Size = New System.Drawing.Size(48, 17)
        Me.d1s2r.TabIndex = 32
        Me.d1s2r.Text = "Raid"
        Me.d1s2r.UseVisualStyleBackColor = True
        '
        'd1s1t
        '
        Me.d1s1t.AutoSize = True
        Me.d1s1t.Location = New System.Drawing.Point(127, 87)
        Me.d1s1t.Name = "d1s1t"
        Me.d1s1t.Size = New System.Drawing.Size(43, 17)
        Me.d1s1t.TabIndex = 31
        Me.d1s1t.Text = "Tell"
        Me.d1s1t.UseVisualStyleBackColor = True
        '
        'd1s1g
        '
        Me.d1s1g.AutoSize = True
        Me.d1s1g.Location = New System.Drawing.Point(66, 87)
        Me.d1s1g.Name = "d1s1g"
        Me.d1s1g.Size = New System.Drawing.Size(55, 17)
        Me.d1s1g.TabIndex = 30
        Me.d1s1g.Text = "Group"
        Me.d1s1g.UseVisualStyleBackColor = True
        '
        'd1s1r
        '
        Me.d1s1r.AutoSize = True
        Me.d1s1r.Location = New System.Drawing.Point(12, 87)
        Me.d1s1r.Name = "d1s1r"
        Me.d1s1r.Size = New System.Drawing.Size(48, 17)
        Me.d1s1r.TabIndex = 29
        Me.d1s1r.Text = "Raid"
        Me.d1s1r.UseVisualStyleBackColor = True
        '
        'd1s3
        '
        Me.d1s3.Location = New System.Drawing.Point(379, 38)
        Me.d1s3.Name = "d1s3"
        Me.d1s3.Size = New System.Drawing.Size(133, 20)
        Me.d1s3.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(357, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "3:"
        '
        'd1s2
        '
        Me.d1s2.Location = New System.Drawing.Point(203, 38)
        Me.d1s2.Name = "d1s2"
        Me.d1s2.Size = New System.Drawing.Size(133, 20)
        Me.d1s2.TabIndex = 26
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(181, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "2:"
        '
        'd1s1
        '
        Me.d1s1.Location = New System.Drawing.Point(31, 38)
        Me.d1s1.Name = "d1s1"
        Me.d1s1.Size = New System.Drawing.Size(133, 20)
        Me.d1s1.TabIndex = 24
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "1:"
        '
        'd1name
        '
        Me.d1name.Location = New System.Drawing.Point(379, 10)
        Me.d1name.Name = "d1name"
        Me.d1name.Size = New System.Drawing.Size(133, 20)
        Me.d1name.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(335, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Name:"
        '
        'DefaultDD
        '
        Me.DefaultDD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultDD.FormattingEnabled = True
        Me.DefaultDD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.DefaultDD.Location = New System.Drawing.Point(127, 13)
        Me.DefaultDD.Name = "DefaultDD"
        Me.DefaultDD.Size = New System.Drawing.Size(121, 21)
        Me.DefaultDD.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(85, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Class:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox1)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.TellText)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.GroupText)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.RaidText)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(526, 620)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RaidAbilities - Announcements"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(7, 6)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(513, 411)
        Me.RichTextBox1.TabIndex = 64
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(216, 559)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(71, 17)
        Me.Label45.TabIndex = 63
        Me.Label45.Text = "Tell Text"
        '
        'TellText
        '
        Me.TellText.Location = New System.Drawing.Point(7, 579)
        Me.TellText.Name = "TellText"
        Me.TellText.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TellText.Size = New System.Drawing.Size(510, 20)
        Me.TellText.TabIndex = 62
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(211, 495)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(89, 17)
        Me.Label44.TabIndex = 61
        Me.Label44.Text = "Group Text"
        '
        'GroupText
        '
        Me.GroupText.Location = New System.Drawing.Point(8, 515)
        Me.GroupText.Name = "GroupText"
        Me.GroupText.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.GroupText.Size = New System.Drawing.Size(510, 20)
        Me.GroupText.TabIndex = 60
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(216, 436)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(77, 17)
        Me.Label43.TabIndex = 59
        Me.Label43.Text = "Raid Text"
        '
        'RaidText
        '
        Me.RaidText.Location = New System.Drawing.Point(7, 456)
        Me.RaidText.Name = "RaidText"
        Me.RaidText.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.RaidText.Size = New System.Drawing.Size(510, 20)
        Me.RaidText.TabIndex = 0
        '
        'b_RestoreDefaults
        '
        Me.b_RestoreDefaults.Location = New System.Drawing.Point(82, 664)
        Me.b_RestoreDefaults.Name = "b_RestoreDefaults"
        Me.b_RestoreDefaults.Size = New System.Drawing.Size(102, 23)
        Me.b_RestoreDefaults.TabIndex = 3
        Me.b_RestoreDefaults.Text = "Restore Defaults"
        Me.b_RestoreDefaults.UseVisualStyleBackColor = True
        '
        'b_UndoChanges
        '
        Me.b_UndoChanges.Location = New System.Drawing.Point(190, 664)
        Me.b_UndoChanges.Name = "b_UndoChanges"
        Me.b_UndoChanges.Size = New System.Drawing.Size(96, 23)
        Me.b_UndoChanges.TabIndex = 4
        Me.b_UndoChanges.Text = "Undo Changes"
        Me.b_UndoChanges.UseVisualStyleBackColor = True
        '
        'b_SaveData
        '
        Me.b_SaveData.Location = New System.Drawing.Point(292, 664)
        Me.b_SaveData.Name = "b_SaveData"
        Me.b_SaveData.Size = New System.Drawing.Size(75, 23)
        Me.b_SaveData.TabIndex = 5
        Me.b_SaveData.Text = "Save"
        Me.b_SaveData.UseVisualStyleBackColor = True
        '
        'b_close
        '
        Me.b_close.Location = New System.Drawing.Point(373, 664)
        Me.b_close.Name = "b_close"
        Me.b_close.Size = New System.Drawing.Size(75, 23)
        Me.b_close.TabIndex = 6
        Me.b_close.Text = "Close"
        Me.b_close.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.s6s3n)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.s6s2n)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.s6s1n)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.s5s3n)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.s5s2n)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.s5s1n)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.s4s3n)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.s4s2n)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.s4s1n)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.s6s3t)
        Me.TabPage3.Controls.Add(Me.s6s3g)
        Me.TabPage3.Controls.Add(Me.s6s3r)
        Me.TabPage3.Controls.Add(Me.s6s2t)
        Me.TabPage3.Controls.Add(Me.s6s2g)
        Me.TabPage3.Controls.Add(Me.s6s2r)
        Me.TabPage3.Controls.Add(Me.s6s1t)
        Me.TabPage3.Controls.Add(Me.s6s1g)
        Me.TabPage3.Controls.Add(Me.s6s1r)
        Me.TabPage3.Controls.Add(Me.s6s3)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.s6s2)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.s6s1)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.s6name)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Set6DD)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label31)
        Me.TabPage3.Controls.Add(Me.s5s3t)
        Me.TabPage3.Controls.Add(Me.s5s3g)
        Me.TabPage3.Controls.Add(Me.s5s3r)
        Me.TabPage3.Controls.Add(Me.s5s2t)
        Me.TabPage3.Controls.Add(Me.s5s2g)
        Me.TabPage3.Controls.Add(Me.s5s2r)
        Me.TabPage3.Controls.Add(Me.s5s1t)
        Me.TabPage3.Controls.Add(Me.s5s1g)
        Me.TabPage3.Controls.Add(Me.s5s1r)
        Me.TabPage3.Controls.Add(Me.s5s3)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.s5s2)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.s5s1)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.s5name)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Set5DD)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.s4s3t)
        Me.TabPage3.Controls.Add(Me.s4s3g)
        Me.TabPage3.Controls.Add(Me.s4s3r)
        Me.TabPage3.Controls.Add(Me.s4s2t)
        Me.TabPage3.Controls.Add(Me.s4s2g)
        Me.TabPage3.Controls.Add(Me.s4s2r)
        Me.TabPage3.Controls.Add(Me.s4s1t)
        Me.TabPage3.Controls.Add(Me.s4s1g)
        Me.TabPage3.Controls.Add(Me.s4s1r)
        Me.TabPage3.Controls.Add(Me.s4s3)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.s4s2)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.s4s1)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.s4name)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Set4DD)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(526, 620)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "RaidAbilities 4-6"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 234)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 17)
        Me.Label37.TabIndex = 218
        Me.Label37.Text = "Set 6"
        '
        's6s3t
        '
        Me.s6s3t.AutoSize = True
        Me.s6s3t.Location = New System.Drawing.Point(476, 304)
        Me.s6s3t.Name = "s6s3t"
        Me.s6s3t.Size = New System.Drawing.Size(43, 17)
        Me.s6s3t.TabIndex = 217
        Me.s6s3t.Text = "Tell"
        Me.s6s3t.UseVisualStyleBackColor = True
        '
        's6s3g
        '
        Me.s6s3g.AutoSize = True
        Me.s6s3g.Location = New System.Drawing.Point(415, 304)
        Me.s6s3g.Name = "s6s3g"
        Me.s6s3g.Size = New System.Drawing.Size(55, 17)
        Me.s6s3g.TabIndex = 216
        Me.s6s3g.Text = "Group"
        Me.s6s3g.UseVisualStyleBackColor = True
        '
        's6s3r
        '
        Me.s6s3r.AutoSize = True
        Me.s6s3r.Location = New System.Drawing.Point(361, 304)
        Me.s6s3r.Name = "s6s3r"
        Me.s6s3r.Size = New System.Drawing.Size(48, 17)
        Me.s6s3r.TabIndex = 215
        Me.s6s3r.Text = "Raid"
        Me.s6s3r.UseVisualStyleBackColor = True
        '
        's6s2t
        '
        Me.s6s2t.AutoSize = True
        Me.s6s2t.Location = New System.Drawing.Point(301, 304)
        Me.s6s2t.Name = "s6s2t"
        Me.s6s2t.Size = New System.Drawing.Size(43, 17)
        Me.s6s2t.TabIndex = 214
        Me.s6s2t.Text = "Tell"
        Me.s6s2t.UseVisualStyleBackColor = True
        '
        's6s2g
        '
        Me.s6s2g.AutoSize = True
        Me.s6s2g.Location = New System.Drawing.Point(240, 304)
        Me.s6s2g.Name = "s6s2g"
        Me.s6s2g.Size = New System.Drawing.Size(55, 17)
        Me.s6s2g.TabIndex = 213
        Me.s6s2g.Text = "Group"
        Me.s6s2g.UseVisualStyleBackColor = True
        '
        's6s2r
        '
        Me.s6s2r.AutoSize = True
        Me.s6s2r.Location = New System.Drawing.Point(186, 304)
        Me.s6s2r.Name = "s6s2r"
        Me.s6s2r.Size = New System.Drawing.Size(48, 17)
        Me.s6s2r.TabIndex = 212
        Me.s6s2r.Text = "Raid"
        Me.s6s2r.UseVisualStyleBackColor = True
        '
        's6s1t
        '
        Me.s6s1t.AutoSize = True
        Me.s6s1t.Location = New System.Drawing.Point(127, 304)
        Me.s6s1t.Name = "s6s1t"
        Me.s6s1t.Size = New System.Drawing.Size(43, 17)
        Me.s6s1t.TabIndex = 211
        Me.s6s1t.Text = "Tell"
        Me.s6s1t.UseVisualStyleBackColor = True
        '
        's6s1g
        '
        Me.s6s1g.AutoSize = True
        Me.s6s1g.Location = New System.Drawing.Point(66, 304)
        Me.s6s1g.Name = "s6s1g"
        Me.s6s1g.Size = New System.Drawing.Size(55, 17)
        Me.s6s1g.TabIndex = 210
        Me.s6s1g.Text = "Group"
        Me.s6s1g.UseVisualStyleBackColor = True
        '
        's6s1r
        '
        Me.s6s1r.AutoSize = True
        Me.s6s1r.Location = New System.Drawing.Point(12, 304)
        Me.s6s1r.Name = "s6s1r"
        Me.s6s1r.Size = New System.Drawing.Size(48, 17)
        Me.s6s1r.TabIndex = 209
        Me.s6s1r.Text = "Raid"
        Me.s6s1r.UseVisualStyleBackColor = True
        '
        's6s3
        '
        Me.s6s3.Location = New System.Drawing.Point(379, 255)
        Me.s6s3.Name = "s6s3"
        Me.s6s3.Size = New System.Drawing.Size(133, 20)
        Me.s6s3.TabIndex = 208
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(357, 258)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 13)
        Me.Label38.TabIndex = 207
        Me.Label38.Text = "3:"
        '
        's6s2
        '
        Me.s6s2.Location = New System.Drawing.Point(203, 255)
        Me.s6s2.Name = "s6s2"
        Me.s6s2.Size = New System.Drawing.Size(133, 20)
        Me.s6s2.TabIndex = 206
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(181, 258)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 13)
        Me.Label39.TabIndex = 205
        Me.Label39.Text = "2:"
        '
        's6s1
        '
        Me.s6s1.Location = New System.Drawing.Point(31, 255)
        Me.s6s1.Name = "s6s1"
        Me.s6s1.Size = New System.Drawing.Size(133, 20)
        Me.s6s1.TabIndex = 204
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(9, 258)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 13)
        Me.Label40.TabIndex = 203
        Me.Label40.Text = "1:"
        '
        's6name
        '
        Me.s6name.Location = New System.Drawing.Point(379, 227)
        Me.s6name.Name = "s6name"
        Me.s6name.Size = New System.Drawing.Size(133, 20)
        Me.s6name.TabIndex = 202
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(335, 233)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(38, 13)
        Me.Label41.TabIndex = 201
        Me.Label41.Text = "Name:"
        '
        'Set6DD
        '
        Me.Set6DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set6DD.FormattingEnabled = True
        Me.Set6DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set6DD.Location = New System.Drawing.Point(127, 230)
        Me.Set6DD.Name = "Set6DD"
        Me.Set6DD.Size = New System.Drawing.Size(121, 21)
        Me.Set6DD.TabIndex = 200
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(85, 237)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 13)
        Me.Label42.TabIndex = 199
        Me.Label42.Text = "Class:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 126)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 17)
        Me.Label31.TabIndex = 198
        Me.Label31.Text = "Set 5"
        '
        's5s3t
        '
        Me.s5s3t.AutoSize = True
        Me.s5s3t.Location = New System.Drawing.Point(476, 196)
        Me.s5s3t.Name = "s5s3t"
        Me.s5s3t.Size = New System.Drawing.Size(43, 17)
        Me.s5s3t.TabIndex = 197
        Me.s5s3t.Text = "Tell"
        Me.s5s3t.UseVisualStyleBackColor = True
        '
        's5s3g
        '
        Me.s5s3g.AutoSize = True
        Me.s5s3g.Location = New System.Drawing.Point(415, 196)
        Me.s5s3g.Name = "s5s3g"
        Me.s5s3g.Size = New System.Drawing.Size(55, 17)
        Me.s5s3g.TabIndex = 196
        Me.s5s3g.Text = "Group"
        Me.s5s3g.UseVisualStyleBackColor = True
        '
        's5s3r
        '
        Me.s5s3r.AutoSize = True
        Me.s5s3r.Location = New System.Drawing.Point(361, 196)
        Me.s5s3r.Name = "s5s3r"
        Me.s5s3r.Size = New System.Drawing.Size(48, 17)
        Me.s5s3r.TabIndex = 195
        Me.s5s3r.Text = "Raid"
        Me.s5s3r.UseVisualStyleBackColor = True
        '
        's5s2t
        '
        Me.s5s2t.AutoSize = True
        Me.s5s2t.Location = New System.Drawing.Point(301, 196)
        Me.s5s2t.Name = "s5s2t"
        Me.s5s2t.Size = New System.Drawing.Size(43, 17)
        Me.s5s2t.TabIndex = 194
        Me.s5s2t.Text = "Tell"
        Me.s5s2t.UseVisualStyleBackColor = True
        '
        's5s2g
        '
        Me.s5s2g.AutoSize = True
        Me.s5s2g.Location = New System.Drawing.Point(240, 196)
        Me.s5s2g.Name = "s5s2g"
        Me.s5s2g.Size = New System.Drawing.Size(55, 17)
        Me.s5s2g.TabIndex = 193
        Me.s5s2g.Text = "Group"
        Me.s5s2g.UseVisualStyleBackColor = True
        '
        's5s2r
        '
        Me.s5s2r.AutoSize = True
        Me.s5s2r.Location = New System.Drawing.Point(186, 196)
        Me.s5s2r.Name = "s5s2r"
        Me.s5s2r.Size = New System.Drawing.Size(48, 17)
        Me.s5s2r.TabIndex = 192
        Me.s5s2r.Text = "Raid"
        Me.s5s2r.UseVisualStyleBackColor = True
        '
        's5s1t
        '
        Me.s5s1t.AutoSize = True
        Me.s5s1t.Location = New System.Drawing.Point(127, 196)
        Me.s5s1t.Name = "s5s1t"
        Me.s5s1t.Size = New System.Drawing.Size(43, 17)
        Me.s5s1t.TabIndex = 191
        Me.s5s1t.Text = "Tell"
        Me.s5s1t.UseVisualStyleBackColor = True
        '
        's5s1g
        '
        Me.s5s1g.AutoSize = True
        Me.s5s1g.Location = New System.Drawing.Point(66, 196)
        Me.s5s1g.Name = "s5s1g"
        Me.s5s1g.Size = New System.Drawing.Size(55, 17)
        Me.s5s1g.TabIndex = 190
        Me.s5s1g.Text = "Group"
        Me.s5s1g.UseVisualStyleBackColor = True
        '
        's5s1r
        '
        Me.s5s1r.AutoSize = True
        Me.s5s1r.Location = New System.Drawing.Point(12, 196)
        Me.s5s1r.Name = "s5s1r"
        Me.s5s1r.Size = New System.Drawing.Size(48, 17)
        Me.s5s1r.TabIndex = 189
        Me.s5s1r.Text = "Raid"
        Me.s5s1r.UseVisualStyleBackColor = True
        '
        's5s3
        '
        Me.s5s3.Location = New System.Drawing.Point(379, 147)
        Me.s5s3.Name = "s5s3"
        Me.s5s3.Size = New System.Drawing.Size(133, 20)
        Me.s5s3.TabIndex = 188
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(357, 150)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 13)
        Me.Label32.TabIndex = 187
        Me.Label32.Text = "3:"
        '
        's5s2
        '
        Me.s5s2.Location = New System.Drawing.Point(203, 147)
        Me.s5s2.Name = "s5s2"
        Me.s5s2.Size = New System.Drawing.Size(133, 20)
        Me.s5s2.TabIndex = 186
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(181, 150)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 13)
        Me.Label33.TabIndex = 185
        Me.Label33.Text = "2:"
        '
        's5s1
        '
        Me.s5s1.Location = New System.Drawing.Point(31, 147)
        Me.s5s1.Name = "s5s1"
        Me.s5s1.Size = New System.Drawing.Size(133, 20)
        Me.s5s1.TabIndex = 184
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(9, 150)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 13)
        Me.Label34.TabIndex = 183
        Me.Label34.Text = "1:"
        '
        's5name
        '
        Me.s5name.Location = New System.Drawing.Point(379, 119)
        Me.s5name.Name = "s5name"
        Me.s5name.Size = New System.Drawing.Size(133, 20)
        Me.s5name.TabIndex = 182
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(335, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 181
        Me.Label35.Text = "Name:"
        '
        'Set5DD
        '
        Me.Set5DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set5DD.FormattingEnabled = True
        Me.Set5DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set5DD.Location = New System.Drawing.Point(127, 122)
        Me.Set5DD.Name = "Set5DD"
        Me.Set5DD.Size = New System.Drawing.Size(121, 21)
        Me.Set5DD.TabIndex = 180
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(85, 129)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 13)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "Class:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 17)
        Me.Label25.TabIndex = 178
        Me.Label25.Text = "Set 4"
        '
        's4s3t
        '
        Me.s4s3t.AutoSize = True
        Me.s4s3t.Location = New System.Drawing.Point(476, 86)
        Me.s4s3t.Name = "s4s3t"
        Me.s4s3t.Size = New System.Drawing.Size(43, 17)
        Me.s4s3t.TabIndex = 177
        Me.s4s3t.Text = "Tell"
        Me.s4s3t.UseVisualStyleBackColor = True
        '
        's4s3g
        '
        Me.s4s3g.AutoSize = True
        Me.s4s3g.Location = New System.Drawing.Point(415, 86)
        Me.s4s3g.Name = "s4s3g"
        Me.s4s3g.Size = New System.Drawing.Size(55, 17)
        Me.s4s3g.TabIndex = 176
        Me.s4s3g.Text = "Group"
        Me.s4s3g.UseVisualStyleBackColor = True
        '
        's4s3r
        '
        Me.s4s3r.AutoSize = True
        Me.s4s3r.Location = New System.Drawing.Point(361, 86)
        Me.s4s3r.Name = "s4s3r"
        Me.s4s3r.Size = New System.Drawing.Size(48, 17)
        Me.s4s3r.TabIndex = 175
        Me.s4s3r.Text = "Raid"
        Me.s4s3r.UseVisualStyleBackColor = True
        '
        's4s2t
        '
        Me.s4s2t.AutoSize = True
        Me.s4s2t.Location = New System.Drawing.Point(301, 86)
        Me.s4s2t.Name = "s4s2t"
        Me.s4s2t.Size = New System.Drawing.Size(43, 17)
        Me.s4s2t.TabIndex = 174
        Me.s4s2t.Text = "Tell"
        Me.s4s2t.UseVisualStyleBackColor = True
        '
        's4s2g
        '
        Me.s4s2g.AutoSize = True
        Me.s4s2g.Location = New System.Drawing.Point(240, 86)
        Me.s4s2g.Name = "s4s2g"
        Me.s4s2g.Size = New System.Drawing.Size(55, 17)
        Me.s4s2g.TabIndex = 173
        Me.s4s2g.Text = "Group"
        Me.s4s2g.UseVisualStyleBackColor = True
        '
        's4s2r
        '
        Me.s4s2r.AutoSize = True
        Me.s4s2r.Location = New System.Drawing.Point(186, 86)
        Me.s4s2r.Name = "s4s2r"
        Me.s4s2r.Size = New System.Drawing.Size(48, 17)
        Me.s4s2r.TabIndex = 172
        Me.s4s2r.Text = "Raid"
        Me.s4s2r.UseVisualStyleBackColor = True
        '
        's4s1t
        '
        Me.s4s1t.AutoSize = True
        Me.s4s1t.Location = New System.Drawing.Point(127, 86)
        Me.s4s1t.Name = "s4s1t"
        Me.s4s1t.Size = New System.Drawing.Size(43, 17)
        Me.s4s1t.TabIndex = 171
        Me.s4s1t.Text = "Tell"
        Me.s4s1t.UseVisualStyleBackColor = True
        '
        's4s1g
        '
        Me.s4s1g.AutoSize = True
        Me.s4s1g.Location = New System.Drawing.Point(66, 86)
        Me.s4s1g.Name = "s4s1g"
        Me.s4s1g.Size = New System.Drawing.Size(55, 17)
        Me.s4s1g.TabIndex = 170
        Me.s4s1g.Text = "Group"
        Me.s4s1g.UseVisualStyleBackColor = True
        '
        's4s1r
        '
        Me.s4s1r.AutoSize = True
        Me.s4s1r.Location = New System.Drawing.Point(12, 86)
        Me.s4s1r.Name = "s4s1r"
        Me.s4s1r.Size = New System.Drawing.Size(48, 17)
        Me.s4s1r.TabIndex = 169
        Me.s4s1r.Text = "Raid"
        Me.s4s1r.UseVisualStyleBackColor = True
        '
        's4s3
        '
        Me.s4s3.Location = New System.Drawing.Point(379, 37)
        Me.s4s3.Name = "s4s3"
        Me.s4s3.Size = New System.Drawing.Size(133, 20)
        Me.s4s3.TabIndex = 168
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(357, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 13)
        Me.Label26.TabIndex = 167
        Me.Label26.Text = "3:"
        '
        's4s2
        '
        Me.s4s2.Location = New System.Drawing.Point(203, 37)
        Me.s4s2.Name = "s4s2"
        Me.s4s2.Size = New System.Drawing.Size(133, 20)
        Me.s4s2.TabIndex = 166
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(181, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 13)
        Me.Label27.TabIndex = 165
        Me.Label27.Text = "2:"
        '
        's4s1
        '
        Me.s4s1.Location = New System.Drawing.Point(31, 37)
        Me.s4s1.Name = "s4s1"
        Me.s4s1.Size = New System.Drawing.Size(133, 20)
        Me.s4s1.TabIndex = 164
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(9, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 13)
        Me.Label28.TabIndex = 163
        Me.Label28.Text = "1:"
        '
        's4name
        '
        Me.s4name.Location = New System.Drawing.Point(379, 9)
        Me.s4name.Name = "s4name"
        Me.s4name.Size = New System.Drawing.Size(133, 20)
        Me.s4name.TabIndex = 162
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(335, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 161
        Me.Label29.Text = "Name:"
        '
        'Set4DD
        '
        Me.Set4DD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set4DD.FormattingEnabled = True
        Me.Set4DD.Items.AddRange(New Object() {"Warden", "Fury", "Templar", "Inquisitor", "Mystic", "Defiler", "Necromancer", "Custom"})
        Me.Set4DD.Location = New System.Drawing.Point(127, 12)
        Me.Set4DD.Name = "Set4DD"
        Me.Set4DD.Size = New System.Drawing.Size(121, 21)
        Me.Set4DD.TabIndex = 160
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(85, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 159
        Me.Label30.Text = "Class:"
        '
        'd1s1n
        '
        Me.d1s1n.Location = New System.Drawing.Point(31, 61)
        Me.d1s1n.Name = "d1s1n"
        Me.d1s1n.Size = New System.Drawing.Size(133, 20)
        Me.d1s1n.TabIndex = 99
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 64)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 13)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "#:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(181, 64)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(17, 13)
        Me.Label47.TabIndex = 102
        Me.Label47.Text = "#:"
        '
        'd1s2n
        '
        Me.d1s2n.Location = New System.Drawing.Point(203, 61)
        Me.d1s2n.Name = "d1s2n"
        Me.d1s2n.Size = New System.Drawing.Size(133, 20)
        Me.d1s2n.TabIndex = 101
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(357, 64)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(17, 13)
        Me.Label48.TabIndex = 104
        Me.Label48.Text = "#:"
        '
        'd1s3n
        '
        Me.d1s3n.Location = New System.Drawing.Point(379, 61)
        Me.d1s3n.Name = "d1s3n"
        Me.d1s3n.Size = New System.Drawing.Size(133, 20)
        Me.d1s3n.TabIndex = 103
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(357, 168)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 13)
        Me.Label49.TabIndex = 110
        Me.Label49.Text = "#:"
        '
        's1s3n
        '
        Me.s1s3n.Location = New System.Drawing.Point(379, 165)
        Me.s1s3n.Name = "s1s3n"
        Me.s1s3n.Size = New System.Drawing.Size(133, 20)
        Me.s1s3n.TabIndex = 109
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(181, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 13)
        Me.Label50.TabIndex = 108
        Me.Label50.Text = "#:"
        '
        's1s2n
        '
        Me.s1s2n.Location = New System.Drawing.Point(203, 165)
        Me.s1s2n.Name = "s1s2n"
        Me.s1s2n.Size = New System.Drawing.Size(133, 20)
        Me.s1s2n.TabIndex = 107
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(9, 168)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(17, 13)
        Me.Label51.TabIndex = 106
        Me.Label51.Text = "#:"
        '
        's1s1n
        '
        Me.s1s1n.Location = New System.Drawing.Point(31, 165)
        Me.s1s1n.Name = "s1s1n"
        Me.s1s1n.Size = New System.Drawing.Size(133, 20)
        Me.s1s1n.TabIndex = 105
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(357, 275)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 13)
        Me.Label52.TabIndex = 116
        Me.Label52.Text = "#:"
        '
        's2s3n
        '
        Me.s2s3n.Location = New System.Drawing.Point(379, 272)
        Me.s2s3n.Name = "s2s3n"
        Me.s2s3n.Size = New System.Drawing.Size(133, 20)
        Me.s2s3n.TabIndex = 115
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(181, 275)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(17, 13)
        Me.Label53.TabIndex = 114
        Me.Label53.Text = "#:"
        '
        's2s2n
        '
        Me.s2s2n.Location = New System.Drawing.Point(203, 272)
        Me.s2s2n.Name = "s2s2n"
        Me.s2s2n.Size = New System.Drawing.Size(133, 20)
        Me.s2s2n.TabIndex = 113
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(9, 275)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 13)
        Me.Label54.TabIndex = 112
        Me.Label54.Text = "#:"
        '
        's2s1n
        '
        Me.s2s1n.Location = New System.Drawing.Point(31, 272)
        Me.s2s1n.Name = "s2s1n"
        Me.s2s1n.Size = New System.Drawing.Size(133, 20)
        Me.s2s1n.TabIndex = 111
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(357, 382)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(17, 13)
        Me.Label55.TabIndex = 122
        Me.Label55.Text = "#:"
        '
        's3s3n
        '
        Me.s3s3n.Location = New System.Drawing.Point(379, 379)
        Me.s3s3n.Name = "s3s3n"
        Me.s3s3n.Size = New System.Drawing.Size(133, 20)
        Me.s3s3n.TabIndex = 121
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(181, 382)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 13)
        Me.Label56.TabIndex = 120
        Me.Label56.Text = "#:"
        '
        's3s2n
        '
        Me.s3s2n.Location = New System.Drawing.Point(203, 379)
        Me.s3s2n.Name = "s3s2n"
        Me.s3s2n.Size = New System.Drawing.Size(133, 20)
        Me.s3s2n.TabIndex = 119
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(9, 382)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 13)
        Me.Label57.TabIndex = 118
        Me.Label57.Text = "#:"
        '
        's3s1n
        '
        Me.s3s1n.Location = New System.Drawing.Point(31, 379)
        Me.s3s1n.Name = "s3s1n"
        Me.s3s1n.Size = New System.Drawing.Size(133, 20)
        Me.s3s1n.TabIndex = 117
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(357, 63)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 13)
        Me.Label58.TabIndex = 224
        Me.Label58.Text = "#:"
        '
        's4s3n
        '
        Me.s4s3n.Location = New System.Drawing.Point(379, 60)
        Me.s4s3n.Name = "s4s3n"
        Me.s4s3n.Size = New System.Drawing.Size(133, 20)
        Me.s4s3n.TabIndex = 223
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(181, 63)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(17, 13)
        Me.Label59.TabIndex = 222
        Me.Label59.Text = "#:"
        '
        's4s2n
        '
        Me.s4s2n.Location = New System.Drawing.Point(203, 60)
        Me.s4s2n.Name = "s4s2n"
        Me.s4s2n.Size = New System.Drawing.Size(133, 20)
        Me.s4s2n.TabIndex = 221
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(9, 63)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(17, 13)
        Me.Label60.TabIndex = 220
        Me.Label60.Text = "#:"
        '
        's4s1n
        '
        Me.s4s1n.Location = New System.Drawing.Point(31, 60)
        Me.s4s1n.Name = "s4s1n"
        Me.s4s1n.Size = New System.Drawing.Size(133, 20)
        Me.s4s1n.TabIndex = 219
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(357, 173)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(17, 13)
        Me.Label61.TabIndex = 230
        Me.Label61.Text = "#:"
        '
        's5s3n
        '
        Me.s5s3n.Location = New System.Drawing.Point(379, 170)
        Me.s5s3n.Name = "s5s3n"
        Me.s5s3n.Size = New System.Drawing.Size(133, 20)
        Me.s5s3n.TabIndex = 229
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(181, 173)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 13)
        Me.Label62.TabIndex = 228
        Me.Label62.Text = "#:"
        '
        's5s2n
        '
        Me.s5s2n.Location = New System.Drawing.Point(203, 170)
        Me.s5s2n.Name = "s5s2n"
        Me.s5s2n.Size = New System.Drawing.Size(133, 20)
        Me.s5s2n.TabIndex = 227
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(9, 173)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 13)
        Me.Label63.TabIndex = 226
        Me.Label63.Text = "#:"
        '
        's5s1n
        '
        Me.s5s1n.Location = New System.Drawing.Point(31, 170)
        Me.s5s1n.Name = "s5s1n"
        Me.s5s1n.Size = New System.Drawing.Size(133, 20)
        Me.s5s1n.TabIndex = 225
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(357, 281)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 13)
        Me.Label64.TabIndex = 236
        Me.Label64.Text = "#:"
        '
        's6s3n
        '
        Me.s6s3n.Location = New System.Drawing.Point(379, 278)
        Me.s6s3n.Name = "s6s3n"
        Me.s6s3n.Size = New System.Drawing.Size(133, 20)
        Me.s6s3n.TabIndex = 235
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(181, 281)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 13)
        Me.Label65.TabIndex = 234
        Me.Label65.Text = "#:"
        '
        's6s2n
        '
        Me.s6s2n.Location = New System.Drawing.Point(203, 278)
        Me.s6s2n.Name = "s6s2n"
        Me.s6s2n.Size = New System.Drawing.Size(133, 20)
        Me.s6s2n.TabIndex = 233
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(9, 281)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 13)
        Me.Label66.TabIndex = 232
        Me.Label66.Text = "#:"
        '
        's6s1n
        '
        Me.s6s1n.Location = New System.Drawing.Point(31, 278)
        Me.s6s1n.Name = "s6s1n"
        Me.s6s1n.Size = New System.Drawing.Size(133, 20)
        Me.s6s1n.TabIndex = 231
        '
        'UseNum
        '
        Me.UseNum.AutoSize = True
        Me.UseNum.Location = New System.Drawing.Point(157, 597)
        Me.UseNum.Name = "UseNum"
        Me.UseNum.Size = New System.Drawing.Size(216, 17)
        Me.UseNum.TabIndex = 123
        Me.UseNum.Text = "Use Numbers (#) for International Clients"
        Me.UseNum.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(118, 482)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(301, 13)
        Me.Label67.TabIndex = 124
        Me.Label67.Text = "The # boxes are for the numbers associated to the spells/CAs."
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(130, 503)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(268, 13)
        Me.Label68.TabIndex = 125
        Me.Label68.Text = "These are only used if the checkbox below is checked."
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(13, 524)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(491, 13)
        Me.Label69.TabIndex = 126
        Me.Label69.Text = "This is due to a change in the international clients as of GU52.  See EQ2Interface.com for more details."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(533, 699)
        Me.Controls.Add(Me.b_close)
        Me.Controls.Add(Me.b_SaveData)
        Me.Controls.Add(Me.b_UndoChanges)
        Me.Controls.Add(Me.b_RestoreDefaults)
        Me.Controls.Add(Me.TabControl1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(549, 735)
        Me.MinimumSize = New System.Drawing.Size(549, 735)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "FetishNightfall RaidAbilities Editor v1.1 - By ExampleAuthor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents d1s3t As System.Windows.Forms.CheckBox
    Friend WithEvents d1s3g As System.Windows.Forms.CheckBox
    Friend WithEvents d1s3r As System.Windows.Forms.CheckBox
    Friend WithEvents d1s2t As System.Windows.Forms.CheckBox
    Friend WithEvents d1s2g As System.Windows.Forms.CheckBox
    Friend WithEvents d1s2r As System.Windows.Forms.CheckBox
    Friend WithEvents d1s1t As System.Windows.Forms.CheckBox
    Friend WithEvents d1s1g As System.Windows.Forms.CheckBox
    Friend WithEvents d1s1r As System.Windows.Forms.CheckBox
    Friend WithEvents d1s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents d1s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents d1s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents d1name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DefaultDD As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents s3s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s3s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s3s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s3s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s3s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s3s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s3s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s3s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s3s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s3s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents s3s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents s3s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents s3name As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Set3DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents s2s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s2s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s2s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s2s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s2s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s2s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s2s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s2s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s2s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s2s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents s2s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents s2s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents s2name As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Set2DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents s1s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s1s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s1s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s1s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s1s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s1s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s1s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s1s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s1s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s1s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents s1s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents s1s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents s1name As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Set1DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents RaidText As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TellText As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupText As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents b_RestoreDefaults As System.Windows.Forms.Button
    Friend WithEvents b_UndoChanges As System.Windows.Forms.Button
    Friend WithEvents b_SaveData As System.Windows.Forms.Button
    Friend WithEvents b_close As System.Windows.Forms.Button
    Friend WithEvents d1s1n As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents s6s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s6s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s6s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s6s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s6s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s6s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s6s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s6s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s6s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s6s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents s6s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents s6s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents s6name As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Set6DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents s5s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s5s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s5s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s5s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s5s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s5s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s5s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s5s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s5s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s5s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents s5s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents s5s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents s5name As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Set5DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents s4s3t As System.Windows.Forms.CheckBox
    Friend WithEvents s4s3g As System.Windows.Forms.CheckBox
    Friend WithEvents s4s3r As System.Windows.Forms.CheckBox
    Friend WithEvents s4s2t As System.Windows.Forms.CheckBox
    Friend WithEvents s4s2g As System.Windows.Forms.CheckBox
    Friend WithEvents s4s2r As System.Windows.Forms.CheckBox
    Friend WithEvents s4s1t As System.Windows.Forms.CheckBox
    Friend WithEvents s4s1g As System.Windows.Forms.CheckBox
    Friend WithEvents s4s1r As System.Windows.Forms.CheckBox
    Friend WithEvents s4s3 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents s4s2 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents s4s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents s4name As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Set4DD As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents s1s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents s1s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents s1s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents d1s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents d1s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents s3s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents s3s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents s3s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents s2s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents s2s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents s2s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents s5s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents s5s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents s5s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents s4s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents s4s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents s4s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents s6s3n As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents s6s2n As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents s6s1n As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents UseNum As System.Windows.Forms.CheckBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
End Class
