Partial Class Player
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player))
        '
        'TabPage3
        '
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Evaluations"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox7.Controls.Add(Me.Panel13)
        Me.GroupBox7.Controls.Add(Me.Panel14)
        Me.GroupBox7.Controls.Add(Me.Panel15)
        Me.GroupBox7.Controls.Add(Me.Label68)
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Controls.Add(Me.RadioButton5)
        Me.GroupBox7.Controls.Add(Me.RadioButton6)
        Me.GroupBox7.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(53, 214)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(818, 424)
        Me.GroupBox7.TabIndex = 53
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Evaluation Groups"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.RichTextBox11)
        Me.Panel13.Controls.Add(Me.Label55)
        Me.Panel13.Controls.Add(Me.Label56)
        Me.Panel13.Controls.Add(Me.NumericUpDown11)
        Me.Panel13.Controls.Add(Me.Label57)
        Me.Panel13.Controls.Add(Me.NumericUpDown12)
        Me.Panel13.Controls.Add(Me.Label58)
        Me.Panel13.Controls.Add(Me.RichTextBox12)
        Me.Panel13.Location = New System.Drawing.Point(155, 321)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(663, 102)
        Me.Panel13.TabIndex = 61
        '
        'RichTextBox11
        '
        Me.RichTextBox11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox11.Location = New System.Drawing.Point(276, 59)
        Me.RichTextBox11.MaxLength = 250
        Me.RichTextBox11.Multiline = False
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox11.TabIndex = 47
        Me.RichTextBox11.Text = ""
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label55.Location = New System.Drawing.Point(126, 7)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(152, 18)
        Me.Label55.TabIndex = 32
        Me.Label55.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label56.Location = New System.Drawing.Point(275, 7)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(266, 18)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "Comments (please avoid using semi-colons):"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown11.Location = New System.Drawing.Point(182, 58)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown11.TabIndex = 27
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(11, 63)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(152, 20)
        Me.Label57.TabIndex = 26
        Me.Label57.Text = "Presentation Clarity "
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown12.Location = New System.Drawing.Point(182, 29)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown12.TabIndex = 25
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(11, 34)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 20)
        Me.Label58.TabIndex = 24
        Me.Label58.Text = "Technical Content "
        '
        'RichTextBox12
        '
        Me.RichTextBox12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox12.Location = New System.Drawing.Point(276, 30)
        Me.RichTextBox12.MaxLength = 250
        Me.RichTextBox12.Multiline = False
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox12.TabIndex = 23
        Me.RichTextBox12.Text = ""
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RichTextBox13)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Controls.Add(Me.Label60)
        Me.Panel14.Controls.Add(Me.NumericUpDown13)
        Me.Panel14.Controls.Add(Me.Label61)
        Me.Panel14.Controls.Add(Me.NumericUpDown14)
        Me.Panel14.Controls.Add(Me.Label62)
        Me.Panel14.Controls.Add(Me.RichTextBox14)
        Me.Panel14.Location = New System.Drawing.Point(155, 183)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(663, 102)
        Me.Panel14.TabIndex = 60
        '
        'RichTextBox13
        '
        Me.RichTextBox13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox13.Location = New System.Drawing.Point(276, 59)
        Me.RichTextBox13.MaxLength = 250
        Me.RichTextBox13.Multiline = False
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox13.TabIndex = 47
        Me.RichTextBox13.Text = ""
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label59.Location = New System.Drawing.Point(126, 7)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(152, 18)
        Me.Label59.TabIndex = 32
        Me.Label59.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label60.Location = New System.Drawing.Point(275, 7)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(266, 18)
        Me.Label60.TabIndex = 28
        Me.Label60.Text = "Comments (please avoid using semi-colons):"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown13.Location = New System.Drawing.Point(182, 58)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown13.TabIndex = 27
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(11, 63)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(152, 20)
        Me.Label61.TabIndex = 26
        Me.Label61.Text = "Presentation Clarity "
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown14.Location = New System.Drawing.Point(182, 29)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown14.TabIndex = 25
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(11, 34)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(138, 20)
        Me.Label62.TabIndex = 24
        Me.Label62.Text = "Technical Content "
        '
        'RichTextBox14
        '
        Me.RichTextBox14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox14.Location = New System.Drawing.Point(276, 30)
        Me.RichTextBox14.MaxLength = 250
        Me.RichTextBox14.Multiline = False
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox14.TabIndex = 23
        Me.RichTextBox14.Text = ""
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.RichTextBox15)
        Me.Panel15.Controls.Add(Me.RichTextBox16)
        Me.Panel15.Controls.Add(Me.Label63)
        Me.Panel15.Controls.Add(Me.NumericUpDown15)
        Me.Panel15.Controls.Add(Me.Label64)
        Me.Panel15.Controls.Add(Me.Label65)
        Me.Panel15.Controls.Add(Me.NumericUpDown16)
        Me.Panel15.Controls.Add(Me.Label66)
        Me.Panel15.Controls.Add(Me.NumericUpDown17)
        Me.Panel15.Controls.Add(Me.Label67)
        Me.Panel15.Controls.Add(Me.RichTextBox17)
        Me.Panel15.Location = New System.Drawing.Point(155, 15)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(663, 132)
        Me.Panel15.TabIndex = 59
        '
        'RichTextBox15
        '
        Me.RichTextBox15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox15.Location = New System.Drawing.Point(276, 89)
        Me.RichTextBox15.MaxLength = 250
        Me.RichTextBox15.Multiline = False
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox15.TabIndex = 48
        Me.RichTextBox15.Text = ""
        '
        'RichTextBox16
        '
        Me.RichTextBox16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox16.Location = New System.Drawing.Point(276, 59)
        Me.RichTextBox16.MaxLength = 250
        Me.RichTextBox16.Multiline = False
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox16.TabIndex = 47
        Me.RichTextBox16.Text = ""
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(11, 92)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(92, 20)
        Me.Label63.TabIndex = 43
        Me.Label63.Text = "Misc. Marks"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown15.Location = New System.Drawing.Point(182, 89)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown15.TabIndex = 42
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label64.Location = New System.Drawing.Point(126, 7)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(152, 18)
        Me.Label64.TabIndex = 32
        Me.Label64.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label65.Location = New System.Drawing.Point(275, 7)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(266, 18)
        Me.Label65.TabIndex = 28
        Me.Label65.Text = "Comments (please avoid using semi-colons):"
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown16.Location = New System.Drawing.Point(182, 58)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown16.TabIndex = 27
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(11, 63)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(152, 20)
        Me.Label66.TabIndex = 26
        Me.Label66.Text = "Presentation Clarity "
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown17.Location = New System.Drawing.Point(182, 29)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(56, 30)
        Me.NumericUpDown17.TabIndex = 25
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(11, 34)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(138, 20)
        Me.Label67.TabIndex = 24
        Me.Label67.Text = "Technical Content "
        '
        'RichTextBox17
        '
        Me.RichTextBox17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox17.Location = New System.Drawing.Point(276, 30)
        Me.RichTextBox17.MaxLength = 250
        Me.RichTextBox17.Multiline = False
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox17.TabIndex = 23
        Me.RichTextBox17.Text = ""
        '
        'Label68
        '
        Me.Label68.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(275, 263)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(145, 23)
        Me.Label68.TabIndex = 57
        Me.Label68.Text = "Technical Content "
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!)
        Me.RadioButton4.Location = New System.Drawing.Point(21, 374)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(100, 30)
        Me.RadioButton4.TabIndex = 54
        Me.RadioButton4.Text = "Group 3"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!)
        Me.RadioButton5.Location = New System.Drawing.Point(21, 211)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(100, 30)
        Me.RadioButton5.TabIndex = 53
        Me.RadioButton5.Text = "Group 2"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Font = New System.Drawing.Font("Comic Sans MS", 14.25!)
        Me.RadioButton6.Location = New System.Drawing.Point(21, 68)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(97, 30)
        Me.RadioButton6.TabIndex = 52
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Group 1"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox8.Controls.Add(Me.RadioButton7)
        Me.GroupBox8.Controls.Add(Me.RadioButton8)
        Me.GroupBox8.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(53, 113)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(308, 61)
        Me.GroupBox8.TabIndex = 51
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Save Evaluations"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(155, 28)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(139, 27)
        Me.RadioButton7.TabIndex = 48
        Me.RadioButton7.Text = "Upload to Web"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(21, 29)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(120, 27)
        Me.RadioButton8.TabIndex = 47
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "Save Locally"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.LightBlue
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Panel16)
        Me.TabPage4.Controls.Add(Me.HScrollBar3)
        Me.TabPage4.Controls.Add(Me.TrackBar3)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.Button23)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1050, 732)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "VIP Mobil"
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label69.Location = New System.Drawing.Point(690, 420)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(53, 18)
        Me.Label69.TabIndex = 51
        Me.Label69.Text = "Volume"
        '
        'Button20
        '
        Me.Button20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button20.Location = New System.Drawing.Point(228, 386)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(167, 59)
        Me.Button20.TabIndex = 50
        Me.Button20.Text = "Open VIP presentation"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox9.AutoSize = True
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(37, 15)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(474, 353)
        Me.GroupBox9.TabIndex = 48
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "PowerPoint Presentation"
        '
        'Button21
        '
        Me.Button21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button21.Location = New System.Drawing.Point(501, 392)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(61, 46)
        Me.Button21.TabIndex = 47
        Me.Button21.Text = "Pause"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel16.BackColor = System.Drawing.Color.LightBlue
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Label70)
        Me.Panel16.Location = New System.Drawing.Point(791, 403)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(62, 24)
        Me.Panel16.TabIndex = 46
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(1, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(51, 19)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "00:00"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.HScrollBar3.Location = New System.Drawing.Point(600, 351)
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(416, 17)
        Me.HScrollBar3.TabIndex = 45
        '
        'TrackBar3
        '
        Me.TrackBar3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBar3.BackColor = System.Drawing.Color.LightBlue
        Me.TrackBar3.Location = New System.Drawing.Point(660, 393)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(104, 45)
        Me.TrackBar3.TabIndex = 44
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar3.Value = 100
        '
        'Button22
        '
        Me.Button22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button22.Location = New System.Drawing.Point(586, 392)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 46)
        Me.Button22.TabIndex = 43
        Me.Button22.Text = "Stop"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button23.Location = New System.Drawing.Point(416, 392)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(63, 46)
        Me.Button23.TabIndex = 42
        Me.Button23.Text = "Play"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Turquoise
        Me.GroupBox10.Location = New System.Drawing.Point(354, 473)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(335, 237)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "GroupBox1"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(747, 473)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(51, 20)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Mixer"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button24)
        Me.TabPage5.Controls.Add(Me.Button25)
        Me.TabPage5.Controls.Add(Me.WebBrowser2)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1050, 732)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "VIP Live!"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(208, 55)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(136, 29)
        Me.Button24.TabIndex = 7
        Me.Button24.Text = "ViP Web Live"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(61, 55)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(112, 29)
        Me.Button25.TabIndex = 6
        Me.Button25.Text = "ViP Home"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser2.Location = New System.Drawing.Point(45, 98)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(943, 569)
        Me.WebBrowser2.TabIndex = 5
        Me.WebBrowser2.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DarkRed
        Me.Label72.Location = New System.Drawing.Point(40, 16)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(869, 27)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "This page is still under construction.  It will be used to link to WEB based VIP " & _
            "broadcasts. "
        '
        'Player
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1050, 812)
        Me.Controls.Add(Me.TabBar)
        Me.Controls.Add(Me.PlayerMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.PlayerMenu
        Me.MaximumSize = New System.Drawing.Size(1066, 850)
        Me.Name = "Player"
        Me.Opacity = 0
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Virtual-i Presenter 2.0"
        Me.PlayerMenu.ResumeLayout(False)
        Me.PlayerMenu.PerformLayout()
        Me.TabBar.ResumeLayout(False)
        Me.ViewVIP.ResumeLayout(False)
        Me.ViewVIP.PerformLayout()
        CType(Me.View_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.View_VolumeBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.View_EvalPanel.ResumeLayout(False)
        Me.View_EvalPanel.PerformLayout()
        Me.View_EvalGroup3.ResumeLayout(False)
        Me.View_EvalGroup3.PerformLayout()
        Me.View_EvalGroup4.ResumeLayout(False)
        Me.View_EvalGroup4.PerformLayout()
        Me.View_EvalGroup0.ResumeLayout(False)
        Me.View_EvalGroup0.PerformLayout()
        Me.View_EvalGroup1.ResumeLayout(False)
        Me.View_EvalGroup1.PerformLayout()
        Me.View_EvalGroup2.ResumeLayout(False)
        Me.View_EvalGroup2.PerformLayout()
        Me.CreateVIP.ResumeLayout(False)
        Me.CreateVIP.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.Create_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.CreateFromVideo_Player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CreateEval.ResumeLayout(False)
        Me.CreateEval.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.EvalGroup0Panel.ResumeLayout(False)
        Me.EvalGroup0Panel.PerformLayout()
        Me.EvalGroup4Panel.ResumeLayout(False)
        Me.EvalGroup3Panel.ResumeLayout(False)
        Me.EvalGroup3Panel.PerformLayout()
        Me.EvalGroup1Panel.ResumeLayout(False)
        Me.EvalGroup1Panel.PerformLayout()
        Me.EvalGroup2Panel.ResumeLayout(False)
        Me.EvalGroup2Panel.PerformLayout()
        Me.ViewEval.ResumeLayout(False)
        Me.ViewEval.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ViewEval_EvalSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ViewEval_EvalView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ViP_Convert.ResumeLayout(False)
        Me.ViP_Convert.PerformLayout()
        Me.Mobil_PreviewBox.ResumeLayout(False)
        CType(Me.Mobil_PreviewPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mobil_MenuBox.ResumeLayout(False)
        Me.Mobil_MenuBox.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        CType(Me.Mobil_VolumeBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Mobil_Mixer.ResumeLayout(False)
        Me.Mobil_Mixer.PerformLayout()
        CType(Me.Mobil_AxWindowsMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
