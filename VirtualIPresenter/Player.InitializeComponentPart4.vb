Partial Class Player
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player))
        Me.ViewEval_EvalSummary.Location = New System.Drawing.Point(123, 39)
        Me.ViewEval_EvalSummary.Name = "ViewEval_EvalSummary"
        Me.ViewEval_EvalSummary.ReadOnly = True
        Me.ViewEval_EvalSummary.RowHeadersVisible = False
        Me.ViewEval_EvalSummary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViewEval_EvalSummary.Size = New System.Drawing.Size(803, 296)
        Me.ViewEval_EvalSummary.TabIndex = 6
        '
        'ViewEval_AllRB
        '
        Me.ViewEval_AllRB.AutoSize = True
        Me.ViewEval_AllRB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewEval_AllRB.Location = New System.Drawing.Point(15, 145)
        Me.ViewEval_AllRB.Name = "ViewEval_AllRB"
        Me.ViewEval_AllRB.Size = New System.Drawing.Size(43, 22)
        Me.ViewEval_AllRB.TabIndex = 5
        Me.ViewEval_AllRB.Text = "All"
        Me.ViewEval_AllRB.UseVisualStyleBackColor = True
        '
        'ViewEval_IDRB
        '
        Me.ViewEval_IDRB.AutoSize = True
        Me.ViewEval_IDRB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewEval_IDRB.Location = New System.Drawing.Point(15, 110)
        Me.ViewEval_IDRB.Name = "ViewEval_IDRB"
        Me.ViewEval_IDRB.Size = New System.Drawing.Size(41, 22)
        Me.ViewEval_IDRB.TabIndex = 4
        Me.ViewEval_IDRB.Text = "ID"
        Me.ViewEval_IDRB.UseVisualStyleBackColor = True
        '
        'ViewEval_TitleRB
        '
        Me.ViewEval_TitleRB.AutoSize = True
        Me.ViewEval_TitleRB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewEval_TitleRB.Location = New System.Drawing.Point(15, 75)
        Me.ViewEval_TitleRB.Name = "ViewEval_TitleRB"
        Me.ViewEval_TitleRB.Size = New System.Drawing.Size(54, 22)
        Me.ViewEval_TitleRB.TabIndex = 3
        Me.ViewEval_TitleRB.Text = "Title"
        Me.ViewEval_TitleRB.UseVisualStyleBackColor = True
        '
        'ViewEval_EvaluatorRB
        '
        Me.ViewEval_EvaluatorRB.AutoSize = True
        Me.ViewEval_EvaluatorRB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewEval_EvaluatorRB.Location = New System.Drawing.Point(15, 40)
        Me.ViewEval_EvaluatorRB.Name = "ViewEval_EvaluatorRB"
        Me.ViewEval_EvaluatorRB.Size = New System.Drawing.Size(91, 22)
        Me.ViewEval_EvaluatorRB.TabIndex = 2
        Me.ViewEval_EvaluatorRB.Text = "Evaluator"
        Me.ViewEval_EvaluatorRB.UseVisualStyleBackColor = True
        '
        'ViewEval_SelectTypesCombo
        '
        Me.ViewEval_SelectTypesCombo.FormattingEnabled = True
        Me.ViewEval_SelectTypesCombo.Location = New System.Drawing.Point(195, 86)
        Me.ViewEval_SelectTypesCombo.Name = "ViewEval_SelectTypesCombo"
        Me.ViewEval_SelectTypesCombo.Size = New System.Drawing.Size(429, 25)
        Me.ViewEval_SelectTypesCombo.TabIndex = 25
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.ViewEval_EvalView)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(53, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(936, 203)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Evaluation Table"
        '
        'ViewEval_EvalView
        '
        Me.ViewEval_EvalView.AllowUserToAddRows = False
        Me.ViewEval_EvalView.AllowUserToDeleteRows = False
        Me.ViewEval_EvalView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ViewEval_EvalView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.ViewEval_EvalView.BackgroundColor = System.Drawing.Color.White
        Me.ViewEval_EvalView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ViewEval_EvalView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewEval_EvalView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ViewEval_EvalView.Location = New System.Drawing.Point(3, 22)
        Me.ViewEval_EvalView.Name = "ViewEval_EvalView"
        Me.ViewEval_EvalView.RowHeadersVisible = False
        Me.ViewEval_EvalView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.ViewEval_EvalView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ViewEval_EvalView.Size = New System.Drawing.Size(930, 178)
        Me.ViewEval_EvalView.TabIndex = 0
        '
        'ViewEval_ExportBtn
        '
        Me.ViewEval_ExportBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ViewEval_ExportBtn.BackColor = System.Drawing.Color.Transparent
        Me.ViewEval_ExportBtn.Enabled = False
        Me.ViewEval_ExportBtn.Image = CType(resources.GetObject("ViewEval_ExportBtn.Image"), System.Drawing.Image)
        Me.ViewEval_ExportBtn.Location = New System.Drawing.Point(256, 15)
        Me.ViewEval_ExportBtn.Name = "ViewEval_ExportBtn"
        Me.ViewEval_ExportBtn.Size = New System.Drawing.Size(70, 45)
        Me.ViewEval_ExportBtn.TabIndex = 23
        Me.ViewEval_ExportBtn.UseVisualStyleBackColor = False
        '
        'ViewEval_SaveBtn
        '
        Me.ViewEval_SaveBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ViewEval_SaveBtn.BackColor = System.Drawing.Color.Transparent
        Me.ViewEval_SaveBtn.Enabled = False
        Me.ViewEval_SaveBtn.Image = CType(resources.GetObject("ViewEval_SaveBtn.Image"), System.Drawing.Image)
        Me.ViewEval_SaveBtn.Location = New System.Drawing.Point(181, 15)
        Me.ViewEval_SaveBtn.Name = "ViewEval_SaveBtn"
        Me.ViewEval_SaveBtn.Size = New System.Drawing.Size(70, 45)
        Me.ViewEval_SaveBtn.TabIndex = 22
        Me.ViewEval_SaveBtn.UseVisualStyleBackColor = False
        '
        'ViewEval_AppendBtn
        '
        Me.ViewEval_AppendBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ViewEval_AppendBtn.BackColor = System.Drawing.Color.Transparent
        Me.ViewEval_AppendBtn.Enabled = False
        Me.ViewEval_AppendBtn.Image = CType(resources.GetObject("ViewEval_AppendBtn.Image"), System.Drawing.Image)
        Me.ViewEval_AppendBtn.Location = New System.Drawing.Point(106, 15)
        Me.ViewEval_AppendBtn.Name = "ViewEval_AppendBtn"
        Me.ViewEval_AppendBtn.Size = New System.Drawing.Size(70, 45)
        Me.ViewEval_AppendBtn.TabIndex = 21
        Me.ViewEval_AppendBtn.UseVisualStyleBackColor = False
        '
        'ViewEval_OpenBtn
        '
        Me.ViewEval_OpenBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ViewEval_OpenBtn.BackColor = System.Drawing.Color.Transparent
        Me.ViewEval_OpenBtn.Image = CType(resources.GetObject("ViewEval_OpenBtn.Image"), System.Drawing.Image)
        Me.ViewEval_OpenBtn.Location = New System.Drawing.Point(31, 15)
        Me.ViewEval_OpenBtn.Name = "ViewEval_OpenBtn"
        Me.ViewEval_OpenBtn.Size = New System.Drawing.Size(70, 45)
        Me.ViewEval_OpenBtn.TabIndex = 20
        Me.ViewEval_OpenBtn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel3.Location = New System.Drawing.Point(35, 75)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(966, 263)
        Me.Panel3.TabIndex = 48
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(35, 368)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(966, 379)
        Me.Panel6.TabIndex = 49
        '
        'ViP_Convert
        '
        Me.ViP_Convert.AutoScroll = True
        Me.ViP_Convert.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ViP_Convert.Controls.Add(Me.Label83)
        Me.ViP_Convert.Controls.Add(Me.Mobil_PPTBox)
        Me.ViP_Convert.Controls.Add(Me.Panel2)
        Me.ViP_Convert.Controls.Add(Me.Mobil_PreviewBox)
        Me.ViP_Convert.Controls.Add(Me.Mobil_MenuBox)
        Me.ViP_Convert.Controls.Add(Me.Mobil_AxWindowsMediaPlayer)
        Me.ViP_Convert.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViP_Convert.Location = New System.Drawing.Point(4, 26)
        Me.ViP_Convert.Name = "ViP_Convert"
        Me.ViP_Convert.Size = New System.Drawing.Size(1042, 758)
        Me.ViP_Convert.TabIndex = 3
        Me.ViP_Convert.Text = "Convert VIP"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(8, 376)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(131, 18)
        Me.Label83.TabIndex = 54
        Me.Label83.Text = "Preview WMV file"
        '
        'Mobil_PPTBox
        '
        Me.Mobil_PPTBox.AutoSize = True
        Me.Mobil_PPTBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mobil_PPTBox.Location = New System.Drawing.Point(10, 10)
        Me.Mobil_PPTBox.Name = "Mobil_PPTBox"
        Me.Mobil_PPTBox.Size = New System.Drawing.Size(477, 350)
        Me.Mobil_PPTBox.TabIndex = 48
        Me.Mobil_PPTBox.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(-23, -98)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 0
        '
        'Mobil_PreviewBox
        '
        Me.Mobil_PreviewBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Mobil_PreviewBox.Controls.Add(Me.Mobil_PreviewPlayer)
        Me.Mobil_PreviewBox.Controls.Add(Me.Mobil_PPTPreviewer)
        Me.Mobil_PreviewBox.Location = New System.Drawing.Point(10, 396)
        Me.Mobil_PreviewBox.Name = "Mobil_PreviewBox"
        Me.Mobil_PreviewBox.Size = New System.Drawing.Size(477, 350)
        Me.Mobil_PreviewBox.TabIndex = 2
        Me.Mobil_PreviewBox.TabStop = False
        '
        'Mobil_PreviewPlayer
        '
        Me.Mobil_PreviewPlayer.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Mobil_PreviewPlayer.Enabled = True
        Me.Mobil_PreviewPlayer.Location = New System.Drawing.Point(0, 0)
        Me.Mobil_PreviewPlayer.Name = "Mobil_PreviewPlayer"
        Me.Mobil_PreviewPlayer.OcxState = CType(resources.GetObject("Mobil_PreviewPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Mobil_PreviewPlayer.Size = New System.Drawing.Size(477, 350)
        Me.Mobil_PreviewPlayer.TabIndex = 53
        '
        'Mobil_PPTPreviewer
        '
        Me.Mobil_PPTPreviewer.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Mobil_PPTPreviewer.Location = New System.Drawing.Point(0, 0)
        Me.Mobil_PPTPreviewer.Name = "Mobil_PPTPreviewer"
        Me.Mobil_PPTPreviewer.Size = New System.Drawing.Size(477, 350)
        Me.Mobil_PPTPreviewer.TabIndex = 54
        Me.Mobil_PPTPreviewer.TabStop = False
        '
        'Mobil_MenuBox
        '
        Me.Mobil_MenuBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Mobil_MenuBox.Controls.Add(Me.AudioDeviceInputLineLabel)
        Me.Mobil_MenuBox.Controls.Add(Me.Panel8)
        Me.Mobil_MenuBox.Controls.Add(Me.AudioDeviceLabel)
        Me.Mobil_MenuBox.Controls.Add(Me.UserInputPinCombo)
        Me.Mobil_MenuBox.Controls.Add(Me.Mobil_VolumeBar)
        Me.Mobil_MenuBox.Controls.Add(Me.AudioDeviceCombo)
        Me.Mobil_MenuBox.Controls.Add(Me.Label33)
        Me.Mobil_MenuBox.Controls.Add(Me.Mobil_Mixer)
        Me.Mobil_MenuBox.Controls.Add(Me.Mobil_OpenVIPPresBtn)
        Me.Mobil_MenuBox.Controls.Add(Me.Mobil_StopBtn)
        Me.Mobil_MenuBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobil_MenuBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Mobil_MenuBox.Location = New System.Drawing.Point(553, 438)
        Me.Mobil_MenuBox.Name = "Mobil_MenuBox"
        Me.Mobil_MenuBox.Size = New System.Drawing.Size(391, 266)
        Me.Mobil_MenuBox.TabIndex = 53
        Me.Mobil_MenuBox.TabStop = False
        '
        'AudioDeviceInputLineLabel
        '
        Me.AudioDeviceInputLineLabel.AutoSize = True
        Me.AudioDeviceInputLineLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioDeviceInputLineLabel.Location = New System.Drawing.Point(27, 58)
        Me.AudioDeviceInputLineLabel.Name = "AudioDeviceInputLineLabel"
        Me.AudioDeviceInputLineLabel.Size = New System.Drawing.Size(74, 18)
        Me.AudioDeviceInputLineLabel.TabIndex = 58
        Me.AudioDeviceInputLineLabel.Text = "Input Line"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Mobil_Duration)
        Me.Panel8.Location = New System.Drawing.Point(202, 91)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(72, 44)
        Me.Panel8.TabIndex = 69
        '
        'Mobil_Duration
        '
        Me.Mobil_Duration.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Mobil_Duration.BackColor = System.Drawing.Color.Transparent
        Me.Mobil_Duration.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobil_Duration.Location = New System.Drawing.Point(10, 12)
        Me.Mobil_Duration.Name = "Mobil_Duration"
        Me.Mobil_Duration.Size = New System.Drawing.Size(52, 20)
        Me.Mobil_Duration.TabIndex = 0
        Me.Mobil_Duration.Text = "00:00"
        Me.Mobil_Duration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AudioDeviceLabel
        '
        Me.AudioDeviceLabel.AutoSize = True
        Me.AudioDeviceLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioDeviceLabel.Location = New System.Drawing.Point(27, 22)
        Me.AudioDeviceLabel.Name = "AudioDeviceLabel"
        Me.AudioDeviceLabel.Size = New System.Drawing.Size(102, 18)
        Me.AudioDeviceLabel.TabIndex = 57
        Me.AudioDeviceLabel.Text = "Audio Device"
        '
        'UserInputPinCombo
        '
        Me.UserInputPinCombo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserInputPinCombo.FormattingEnabled = True
        Me.UserInputPinCombo.Location = New System.Drawing.Point(137, 53)
        Me.UserInputPinCombo.Name = "UserInputPinCombo"
        Me.UserInputPinCombo.Size = New System.Drawing.Size(214, 26)
        Me.UserInputPinCombo.TabIndex = 56
        '
        'Mobil_VolumeBar
        '
        Me.Mobil_VolumeBar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Mobil_VolumeBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Mobil_VolumeBar.Location = New System.Drawing.Point(83, 101)
        Me.Mobil_VolumeBar.Maximum = 100
        Me.Mobil_VolumeBar.Name = "Mobil_VolumeBar"
        Me.Mobil_VolumeBar.Size = New System.Drawing.Size(104, 45)
        Me.Mobil_VolumeBar.TabIndex = 44
        Me.Mobil_VolumeBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.Mobil_VolumeBar.Value = 100
        '
        'AudioDeviceCombo
        '
        Me.AudioDeviceCombo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioDeviceCombo.FormattingEnabled = True
        Me.AudioDeviceCombo.Location = New System.Drawing.Point(137, 18)
        Me.AudioDeviceCombo.Name = "AudioDeviceCombo"
        Me.AudioDeviceCombo.Size = New System.Drawing.Size(214, 26)
        Me.AudioDeviceCombo.TabIndex = 55
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(27, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 18)
        Me.Label33.TabIndex = 51
        Me.Label33.Text = "Volume"
        '
        'Mobil_Mixer
        '
        Me.Mobil_Mixer.Controls.Add(Me.Mobil_MixerVideo)
        Me.Mobil_Mixer.Controls.Add(Me.Mobil_MixerPPT)
        Me.Mobil_Mixer.ForeColor = System.Drawing.Color.Black
        Me.Mobil_Mixer.Location = New System.Drawing.Point(27, 146)
        Me.Mobil_Mixer.Name = "Mobil_Mixer"
        Me.Mobil_Mixer.Size = New System.Drawing.Size(149, 109)
        Me.Mobil_Mixer.TabIndex = 52
        Me.Mobil_Mixer.TabStop = False
        Me.Mobil_Mixer.Text = "Mixer"
        '
        'Mobil_MixerVideo
        '
        Me.Mobil_MixerVideo.AutoSize = True
        Me.Mobil_MixerVideo.Location = New System.Drawing.Point(12, 70)
        Me.Mobil_MixerVideo.Name = "Mobil_MixerVideo"
        Me.Mobil_MixerVideo.Size = New System.Drawing.Size(68, 22)
        Me.Mobil_MixerVideo.TabIndex = 1
        Me.Mobil_MixerVideo.Text = "Video"
        Me.Mobil_MixerVideo.UseVisualStyleBackColor = True
        '
        'Mobil_MixerPPT
        '
        Me.Mobil_MixerPPT.AutoSize = True
        Me.Mobil_MixerPPT.Checked = True
        Me.Mobil_MixerPPT.Location = New System.Drawing.Point(14, 36)
        Me.Mobil_MixerPPT.Name = "Mobil_MixerPPT"
        Me.Mobil_MixerPPT.Size = New System.Drawing.Size(111, 22)
        Me.Mobil_MixerPPT.TabIndex = 0
        Me.Mobil_MixerPPT.TabStop = True
        Me.Mobil_MixerPPT.Text = "Power Point"
        Me.Mobil_MixerPPT.UseVisualStyleBackColor = True
        '
        'Mobil_OpenVIPPresBtn
        '
        Me.Mobil_OpenVIPPresBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Mobil_OpenVIPPresBtn.BackColor = System.Drawing.Color.Transparent
        Me.Mobil_OpenVIPPresBtn.Image = CType(resources.GetObject("Mobil_OpenVIPPresBtn.Image"), System.Drawing.Image)
        Me.Mobil_OpenVIPPresBtn.Location = New System.Drawing.Point(202, 150)
        Me.Mobil_OpenVIPPresBtn.Name = "Mobil_OpenVIPPresBtn"
        Me.Mobil_OpenVIPPresBtn.Size = New System.Drawing.Size(149, 46)
        Me.Mobil_OpenVIPPresBtn.TabIndex = 50
        Me.Mobil_OpenVIPPresBtn.Text = "Open VIP File..."
        Me.Mobil_OpenVIPPresBtn.UseVisualStyleBackColor = False
        '
        'Mobil_StopBtn
        '
        Me.Mobil_StopBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Mobil_StopBtn.Enabled = False
        Me.Mobil_StopBtn.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mobil_StopBtn.Image = CType(resources.GetObject("Mobil_StopBtn.Image"), System.Drawing.Image)
        Me.Mobil_StopBtn.Location = New System.Drawing.Point(202, 213)
        Me.Mobil_StopBtn.Name = "Mobil_StopBtn"
        Me.Mobil_StopBtn.Size = New System.Drawing.Size(149, 46)
        Me.Mobil_StopBtn.TabIndex = 43
        Me.Mobil_StopBtn.Text = "Stop and Save As WMV"
        Me.Mobil_StopBtn.UseVisualStyleBackColor = True
        '
        'Mobil_AxWindowsMediaPlayer
        '
        Me.Mobil_AxWindowsMediaPlayer.Enabled = True
        Me.Mobil_AxWindowsMediaPlayer.Location = New System.Drawing.Point(510, 15)
        Me.Mobil_AxWindowsMediaPlayer.Name = "Mobil_AxWindowsMediaPlayer"
        Me.Mobil_AxWindowsMediaPlayer.OcxState = CType(resources.GetObject("Mobil_AxWindowsMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Mobil_AxWindowsMediaPlayer.Size = New System.Drawing.Size(477, 350)
        Me.Mobil_AxWindowsMediaPlayer.TabIndex = 52
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox2.Location = New System.Drawing.Point(208, 57)
        Me.TextBox2.MaxLength = 100
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(614, 20)
        Me.TextBox2.TabIndex = 46
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button8
        '
        Me.Button8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button8.Location = New System.Drawing.Point(53, 57)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(136, 28)
        Me.Button8.TabIndex = 35
        Me.Button8.Text = "Select VIP File..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.LightBlue
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.Button10)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.Button11)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.HScrollBar2)
        Me.TabPage1.Controls.Add(Me.TrackBar1)
        Me.TabPage1.Controls.Add(Me.Button12)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1050, 732)
        Me.TabPage1.TabIndex = 1
        Me.TabPage1.Text = "View"
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Navy
        Me.Label32.Location = New System.Drawing.Point(86, 418)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(0, 13)
        Me.Label32.TabIndex = 41
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Navy
        Me.Label34.Location = New System.Drawing.Point(90, 465)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(0, 13)
        Me.Label34.TabIndex = 33
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(25, 465)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 13)
        Me.Label35.TabIndex = 40
        Me.Label35.Text = "Title:"
        '
        'Label37
        '
        Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(35, 419)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 13)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "ID:"
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.TextBox3)
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.Label45)
        Me.Panel7.Controls.Add(Me.Label46)
        Me.Panel7.Controls.Add(Me.Button9)
        Me.Panel7.Location = New System.Drawing.Point(13, 525)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1005, 179)
        Me.Panel7.TabIndex = 37
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RichTextBox8)
        Me.Panel9.Controls.Add(Me.RichTextBox9)
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.NumericUpDown8)
        Me.Panel9.Controls.Add(Me.Label39)
        Me.Panel9.Controls.Add(Me.Label40)
        Me.Panel9.Controls.Add(Me.NumericUpDown9)
        Me.Panel9.Controls.Add(Me.Label41)
        Me.Panel9.Controls.Add(Me.NumericUpDown10)
        Me.Panel9.Controls.Add(Me.Label42)
        Me.Panel9.Controls.Add(Me.RichTextBox10)
        Me.Panel9.Location = New System.Drawing.Point(2, 47)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(894, 129)
        Me.Panel9.TabIndex = 49
        '
        'RichTextBox8
        '
        Me.RichTextBox8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox8.Location = New System.Drawing.Point(270, 89)
        Me.RichTextBox8.MaxLength = 250
        Me.RichTextBox8.Multiline = False
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(605, 27)
        Me.RichTextBox8.TabIndex = 48
        Me.RichTextBox8.Text = ""
        '
        'RichTextBox9
        '
        Me.RichTextBox9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox9.Location = New System.Drawing.Point(270, 59)
        Me.RichTextBox9.MaxLength = 250
        Me.RichTextBox9.Multiline = False
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(605, 27)
        Me.RichTextBox9.TabIndex = 47
        Me.RichTextBox9.Text = ""
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(5, 92)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(92, 20)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "Misc. Marks"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown8.Location = New System.Drawing.Point(176, 89)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown8.TabIndex = 42
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label39.Location = New System.Drawing.Point(120, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(152, 18)
        Me.Label39.TabIndex = 32
        Me.Label39.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Comic Sans MS", 9.25!)
        Me.Label40.Location = New System.Drawing.Point(269, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(266, 18)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Comments (please avoid using semi-colons):"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown9.Location = New System.Drawing.Point(176, 58)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown9.TabIndex = 27
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(5, 63)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(152, 20)
        Me.Label41.TabIndex = 26
        Me.Label41.Text = "Presentation Clarity "
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.NumericUpDown10.Location = New System.Drawing.Point(176, 29)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(56, 20)
        Me.NumericUpDown10.TabIndex = 25
        '
        'Label42
        '
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(5, 34)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(138, 20)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "Technical Content "
        '
        'RichTextBox10
        '
        Me.RichTextBox10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox10.Location = New System.Drawing.Point(270, 30)
        Me.RichTextBox10.MaxLength = 250
        Me.RichTextBox10.Multiline = False
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(605, 27)
        Me.RichTextBox10.TabIndex = 23
        Me.RichTextBox10.Text = ""
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox3.Location = New System.Drawing.Point(353, 10)
        Me.TextBox3.MaxLength = 100
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(162, 20)
        Me.TextBox3.TabIndex = 46
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(268, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 13)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "Evaluator:"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 26)
        Me.Label44.TabIndex = 44
        Me.Label44.Text = "Evaluation"
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(892, 77)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(111, 21)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "Total Marks: "
        '
        'Label46
        '
        Me.Label46.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label46.BackColor = System.Drawing.Color.LightBlue
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(929, 108)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 22)
        Me.Label46.TabIndex = 30
        Me.Label46.Text = "0"
        '
        'Button9
        '
        Me.Button9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button9.Location = New System.Drawing.Point(905, 136)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 28)
        Me.Button9.TabIndex = 29
        Me.Button9.Text = "Save"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label47.Location = New System.Drawing.Point(721, 428)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(53, 18)
        Me.Label47.TabIndex = 35
        Me.Label47.Text = "Volume"
        '
        'Button10
        '
        Me.Button10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button10.Location = New System.Drawing.Point(276, 387)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(167, 59)
        Me.Button10.TabIndex = 34
        Me.Button10.Text = "Open VIP presentation"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox5.AutoSize = True
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(67, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(474, 353)
        Me.GroupBox5.TabIndex = 33
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PowerPoint Presentation"
        '
        'Button11
        '
        Me.Button11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button11.Location = New System.Drawing.Point(549, 393)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(61, 46)
        Me.Button11.TabIndex = 19
        Me.Button11.Text = "Pause"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Label48)
        Me.Panel10.Location = New System.Drawing.Point(821, 404)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(62, 24)
        Me.Panel10.TabIndex = 18
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(1, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(51, 19)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "00:00"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.HScrollBar2.Location = New System.Drawing.Point(602, 352)
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(416, 17)
        Me.HScrollBar2.TabIndex = 17
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBar1.BackColor = System.Drawing.Color.LightBlue
        Me.TrackBar1.Location = New System.Drawing.Point(691, 401)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 45)
        Me.TrackBar1.TabIndex = 15
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 100
        '
        'Button12
        '
        Me.Button12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button12.Location = New System.Drawing.Point(627, 393)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(58, 46)
        Me.Button12.TabIndex = 13
        Me.Button12.Text = "Stop"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button13.Location = New System.Drawing.Point(465, 393)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(63, 46)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "Play"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.LightBlue
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Panel11)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1050, 732)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Create"
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox4.Location = New System.Drawing.Point(912, 31)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(118, 20)
        Me.TextBox4.TabIndex = 54
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(879, 35)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 21)
        Me.Label49.TabIndex = 53
        Me.Label49.Text = "ID"
        '
        'Label50
        '
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(411, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(166, 26)
        Me.Label50.TabIndex = 46
        Me.Label50.Text = "Presentation Title"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox5.Location = New System.Drawing.Point(142, 32)
        Me.TextBox5.MaxLength = 100
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(701, 20)
        Me.TextBox5.TabIndex = 45
        Me.TextBox5.Text = "(type your presentation title here)"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(709, 651)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(25, 24)
        Me.Label51.TabIndex = 43
        Me.Label51.Text = "3."
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(709, 578)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(25, 24)
        Me.Label52.TabIndex = 42
        Me.Label52.Text = "2."
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(709, 510)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(25, 24)
        Me.Label53.TabIndex = 41
        Me.Label53.Text = "1."
        '
        'Button14
        '
        Me.Button14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button14.Font = New System.Drawing.Font("Comic Sans MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(182, 507)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(265, 103)
        Me.Button14.TabIndex = 38
        Me.Button14.Text = "Next Slide"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button15.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(740, 501)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(167, 52)
        Me.Button15.TabIndex = 36
        Me.Button15.Text = "Open PPT"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox6.Location = New System.Drawing.Point(64, 127)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(481, 353)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "PowerPoint Presentation Input"
        '
        'Button16
        '
        Me.Button16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button16.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(740, 569)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(167, 54)
        Me.Button16.TabIndex = 12
        Me.Button16.Text = "Record Presentation"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button17.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(740, 638)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(167, 51)
        Me.Button17.TabIndex = 9
        Me.Button17.Text = "Stop and Save VIP  Presentation"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.TextBox6)
        Me.Panel11.Location = New System.Drawing.Point(560, 332)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(66, 27)
        Me.Panel11.TabIndex = 44
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.LightBlue
        Me.TextBox6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(-2, -1)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(65, 26)
        Me.TextBox6.TabIndex = 40
        Me.TextBox6.Text = "00:00"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label54)
        Me.Panel12.Controls.Add(Me.ComboBox1)
        Me.Panel12.Controls.Add(Me.ComboBox2)
        Me.Panel12.Controls.Add(Me.Button18)
        Me.Panel12.Controls.Add(Me.Button19)
        Me.Panel12.Location = New System.Drawing.Point(635, 83)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(371, 123)
        Me.Panel12.TabIndex = 57
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(90, 4)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(220, 27)
        Me.Label54.TabIndex = 59
        Me.Label54.Text = "Video / Audio Controls"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(206, 93)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(157, 23)
        Me.ComboBox1.TabIndex = 48
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(206, 67)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(157, 23)
        Me.ComboBox2.TabIndex = 50
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(206, 34)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(157, 27)
        Me.Button18.TabIndex = 49
        Me.Button18.Text = "Audio Controls"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(3, 48)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(189, 56)
        Me.Button19.TabIndex = 13
        Me.Button19.Text = "Preview Video"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.LightBlue
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.TextBox2)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.GroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1050, 732)

    End Sub

End Class
