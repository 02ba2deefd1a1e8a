Partial Class Player
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player))
        Me.Label19.Size = New System.Drawing.Size(142, 19)
        Me.Label19.TabIndex = 74
        Me.Label19.Text = "Presentation Title"
        Me.CreateFromVideo_TitleBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_TitleBox.Location = New System.Drawing.Point(165, 32)
        Me.CreateFromVideo_TitleBox.MaxLength = 60
        Me.CreateFromVideo_TitleBox.Name = "CreateFromVideo_TitleBox"
        Me.CreateFromVideo_TitleBox.Size = New System.Drawing.Size(576, 25)
        Me.CreateFromVideo_TitleBox.TabIndex = 73
        Me.CreateFromVideo_TitleBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.GroupBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox13.Controls.Add(Me.CreateFromVideo_StopRecBtn)
        Me.GroupBox13.Controls.Add(Me.CreateFromVideo_OpenVideoBtn)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.CreateFromVideo_OpenPPTBtn)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(646, 483)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(326, 228)
        Me.GroupBox13.TabIndex = 72
        Me.GroupBox13.TabStop = False
        Me.CreateFromVideo_StopRecBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_StopRecBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_StopRecBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CreateFromVideo_StopRecBtn.Enabled = False
        Me.CreateFromVideo_StopRecBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_StopRecBtn.Image = CType(resources.GetObject("CreateFromVideo_StopRecBtn.Image"), System.Drawing.Image)
        Me.CreateFromVideo_StopRecBtn.Location = New System.Drawing.Point(102, 158)
        Me.CreateFromVideo_StopRecBtn.Name = "CreateFromVideo_StopRecBtn"
        Me.CreateFromVideo_StopRecBtn.Size = New System.Drawing.Size(153, 52)
        Me.CreateFromVideo_StopRecBtn.TabIndex = 77
        Me.CreateFromVideo_StopRecBtn.Text = "Stop Recording"
        Me.CreateFromVideo_StopRecBtn.UseVisualStyleBackColor = False
        Me.CreateFromVideo_OpenVideoBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_OpenVideoBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_OpenVideoBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CreateFromVideo_OpenVideoBtn.Enabled = False
        Me.CreateFromVideo_OpenVideoBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_OpenVideoBtn.Image = CType(resources.GetObject("CreateFromVideo_OpenVideoBtn.Image"), System.Drawing.Image)
        Me.CreateFromVideo_OpenVideoBtn.Location = New System.Drawing.Point(102, 88)
        Me.CreateFromVideo_OpenVideoBtn.Name = "CreateFromVideo_OpenVideoBtn"
        Me.CreateFromVideo_OpenVideoBtn.Size = New System.Drawing.Size(153, 52)
        Me.CreateFromVideo_OpenVideoBtn.TabIndex = 76
        Me.CreateFromVideo_OpenVideoBtn.Text = "Play Video..."
        Me.CreateFromVideo_OpenVideoBtn.UseVisualStyleBackColor = False
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(55, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 22)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "1."
        Me.CreateFromVideo_OpenPPTBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_OpenPPTBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_OpenPPTBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CreateFromVideo_OpenPPTBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_OpenPPTBtn.Image = CType(resources.GetObject("CreateFromVideo_OpenPPTBtn.Image"), System.Drawing.Image)
        Me.CreateFromVideo_OpenPPTBtn.Location = New System.Drawing.Point(102, 18)
        Me.CreateFromVideo_OpenPPTBtn.Name = "CreateFromVideo_OpenPPTBtn"
        Me.CreateFromVideo_OpenPPTBtn.Size = New System.Drawing.Size(153, 52)
        Me.CreateFromVideo_OpenPPTBtn.TabIndex = 74
        Me.CreateFromVideo_OpenPPTBtn.Text = "Open PPT..."
        Me.CreateFromVideo_OpenPPTBtn.UseVisualStyleBackColor = False
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(55, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 22)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "2."
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(55, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 22)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "3."
        Me.CreateFromVideo_NextSlideBtn.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_NextSlideBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.CreateFromVideo_NextSlideBtn.Enabled = False
        Me.CreateFromVideo_NextSlideBtn.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_NextSlideBtn.Image = CType(resources.GetObject("CreateFromVideo_NextSlideBtn.Image"), System.Drawing.Image)
        Me.CreateFromVideo_NextSlideBtn.Location = New System.Drawing.Point(165, 478)
        Me.CreateFromVideo_NextSlideBtn.Name = "CreateFromVideo_NextSlideBtn"
        Me.CreateFromVideo_NextSlideBtn.Size = New System.Drawing.Size(148, 70)
        Me.CreateFromVideo_NextSlideBtn.TabIndex = 55
        Me.CreateFromVideo_NextSlideBtn.Text = "Next Slide"
        Me.CreateFromVideo_NextSlideBtn.UseVisualStyleBackColor = False
        Me.CreateFromVideo_PPTBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_PPTBox.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_PPTBox.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_PPTBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CreateFromVideo_PPTBox.Location = New System.Drawing.Point(13, 93)
        Me.CreateFromVideo_PPTBox.Name = "CreateFromVideo_PPTBox"
        Me.CreateFromVideo_PPTBox.Size = New System.Drawing.Size(480, 360)
        Me.CreateFromVideo_PPTBox.TabIndex = 54
        Me.CreateFromVideo_PPTBox.TabStop = False
        Me.CreateFromVideo_Player.Enabled = True
        Me.CreateFromVideo_Player.Location = New System.Drawing.Point(584, 96)
        Me.CreateFromVideo_Player.Name = "CreateFromVideo_Player"
        Me.CreateFromVideo_Player.OcxState = CType(resources.GetObject("CreateFromVideo_Player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CreateFromVideo_Player.Size = New System.Drawing.Size(450, 357)
        Me.CreateFromVideo_Player.TabIndex = 53
        Me.CreateEval.AutoScroll = True
        Me.CreateEval.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CreateEval.Controls.Add(Me.Label80)
        Me.CreateEval.Controls.Add(Me.CreateEval_PresID)
        Me.CreateEval.Controls.Add(Me.Label79)
        Me.CreateEval.Controls.Add(Me.CreateEval_PresTitle)
        Me.CreateEval.Controls.Add(Me.TextBox7)
        Me.CreateEval.Controls.Add(Me.Eval_DoneBtn)
        Me.CreateEval.Controls.Add(Me.EvalVipDirTB)
        Me.CreateEval.Controls.Add(Me.Eval_SelectVIPBtn)
        Me.CreateEval.Controls.Add(Me.GroupBox2)
        Me.CreateEval.Controls.Add(Me.GroupBox3)
        Me.CreateEval.Location = New System.Drawing.Point(4, 26)
        Me.CreateEval.Name = "CreateEval"
        Me.CreateEval.Size = New System.Drawing.Size(1042, 758)
        Me.CreateEval.TabIndex = 2
        Me.CreateEval.Text = "Set Evaluation"
        Me.Label80.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(52, 55)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(128, 18)
        Me.Label80.TabIndex = 59
        Me.Label80.Text = "Presentation Title"
        Me.CreateEval_PresID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateEval_PresID.Location = New System.Drawing.Point(705, 52)
        Me.CreateEval_PresID.MaxLength = 30
        Me.CreateEval_PresID.Name = "CreateEval_PresID"
        Me.CreateEval_PresID.Size = New System.Drawing.Size(160, 25)
        Me.CreateEval_PresID.TabIndex = 58
        Me.CreateEval_PresID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(680, 56)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(23, 18)
        Me.Label79.TabIndex = 57
        Me.Label79.Text = "ID"
        Me.CreateEval_PresTitle.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateEval_PresTitle.Location = New System.Drawing.Point(185, 53)
        Me.CreateEval_PresTitle.MaxLength = 60
        Me.CreateEval_PresTitle.Name = "CreateEval_PresTitle"
        Me.CreateEval_PresTitle.Size = New System.Drawing.Size(487, 25)
        Me.CreateEval_PresTitle.TabIndex = 56
        Me.CreateEval_PresTitle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox7.Location = New System.Drawing.Point(134, 713)
        Me.TextBox7.MaxLength = 100
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(153, 25)
        Me.TextBox7.TabIndex = 55
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Visible = False
        Me.Eval_DoneBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Eval_DoneBtn.BackColor = System.Drawing.Color.Transparent
        Me.Eval_DoneBtn.Image = CType(resources.GetObject("Eval_DoneBtn.Image"), System.Drawing.Image)
        Me.Eval_DoneBtn.Location = New System.Drawing.Point(52, 703)
        Me.Eval_DoneBtn.Name = "Eval_DoneBtn"
        Me.Eval_DoneBtn.Size = New System.Drawing.Size(80, 44)
        Me.Eval_DoneBtn.TabIndex = 54
        Me.Eval_DoneBtn.Text = "Save"
        Me.Eval_DoneBtn.UseVisualStyleBackColor = False
        Me.EvalVipDirTB.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.EvalVipDirTB.Location = New System.Drawing.Point(185, 8)
        Me.EvalVipDirTB.MaxLength = 100
        Me.EvalVipDirTB.Name = "EvalVipDirTB"
        Me.EvalVipDirTB.ReadOnly = True
        Me.EvalVipDirTB.Size = New System.Drawing.Size(680, 25)
        Me.EvalVipDirTB.TabIndex = 46
        Me.EvalVipDirTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Eval_SelectVIPBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Eval_SelectVIPBtn.BackColor = System.Drawing.Color.Transparent
        Me.Eval_SelectVIPBtn.Image = CType(resources.GetObject("Eval_SelectVIPBtn.Image"), System.Drawing.Image)
        Me.Eval_SelectVIPBtn.Location = New System.Drawing.Point(54, 8)
        Me.Eval_SelectVIPBtn.Name = "Eval_SelectVIPBtn"
        Me.Eval_SelectVIPBtn.Size = New System.Drawing.Size(120, 30)
        Me.Eval_SelectVIPBtn.TabIndex = 35
        Me.Eval_SelectVIPBtn.UseVisualStyleBackColor = False
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox2.Controls.Add(Me.UploadToWeb)
        Me.GroupBox2.Controls.Add(Me.SaveToFile)
        Me.GroupBox2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(46, -12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(308, 61)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Save Evaluations"
        Me.GroupBox2.Visible = False
        Me.UploadToWeb.AutoSize = True
        Me.UploadToWeb.Location = New System.Drawing.Point(155, 28)
        Me.UploadToWeb.Name = "UploadToWeb"
        Me.UploadToWeb.Size = New System.Drawing.Size(139, 27)
        Me.UploadToWeb.TabIndex = 48
        Me.UploadToWeb.Text = "Upload to Web"
        Me.UploadToWeb.UseVisualStyleBackColor = True
        Me.SaveToFile.AutoSize = True
        Me.SaveToFile.Checked = True
        Me.SaveToFile.Location = New System.Drawing.Point(21, 29)
        Me.SaveToFile.Name = "SaveToFile"
        Me.SaveToFile.Size = New System.Drawing.Size(120, 27)
        Me.SaveToFile.TabIndex = 47
        Me.SaveToFile.TabStop = True
        Me.SaveToFile.Text = "Save Locally"
        Me.SaveToFile.UseVisualStyleBackColor = True
        Me.GroupBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CreateEval_CriteriaHelp)
        Me.GroupBox3.Controls.Add(Me.EvalGroup1RB)
        Me.GroupBox3.Controls.Add(Me.EvalGroup2RB)
        Me.GroupBox3.Controls.Add(Me.EvalGroup3RB)
        Me.GroupBox3.Controls.Add(Me.EvalGroup4RB)
        Me.GroupBox3.Controls.Add(Me.EvalGroup0RB)
        Me.GroupBox3.Controls.Add(Me.EvalGroup0Panel)
        Me.GroupBox3.Controls.Add(Me.EvalGroup4Panel)
        Me.GroupBox3.Controls.Add(Me.EvalGroup3Panel)
        Me.GroupBox3.Controls.Add(Me.EvalGroup1Panel)
        Me.GroupBox3.Controls.Add(Me.EvalGroup2Panel)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(52, 98)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(816, 584)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Evaluation Types"
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(129, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Criteria"
        Me.CreateEval_CriteriaHelp.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateEval_CriteriaHelp.Image = CType(resources.GetObject("CreateEval_CriteriaHelp.Image"), System.Drawing.Image)
        Me.CreateEval_CriteriaHelp.Location = New System.Drawing.Point(190, 13)
        Me.CreateEval_CriteriaHelp.Name = "CreateEval_CriteriaHelp"
        Me.CreateEval_CriteriaHelp.Size = New System.Drawing.Size(35, 28)
        Me.CreateEval_CriteriaHelp.TabIndex = 60
        Me.CreateEval_CriteriaHelp.Text = "?"
        Me.CreateEval_CriteriaHelp.UseVisualStyleBackColor = True
        Me.EvalGroup1RB.AutoSize = True
        Me.EvalGroup1RB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup1RB.Location = New System.Drawing.Point(59, 130)
        Me.EvalGroup1RB.Name = "EvalGroup1RB"
        Me.EvalGroup1RB.Size = New System.Drawing.Size(14, 13)
        Me.EvalGroup1RB.TabIndex = 52
        Me.EvalGroup1RB.UseVisualStyleBackColor = True
        Me.EvalGroup2RB.AutoSize = True
        Me.EvalGroup2RB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup2RB.Location = New System.Drawing.Point(59, 230)
        Me.EvalGroup2RB.Name = "EvalGroup2RB"
        Me.EvalGroup2RB.Size = New System.Drawing.Size(14, 13)
        Me.EvalGroup2RB.TabIndex = 53
        Me.EvalGroup2RB.UseVisualStyleBackColor = True
        Me.EvalGroup3RB.AutoSize = True
        Me.EvalGroup3RB.Checked = True
        Me.EvalGroup3RB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup3RB.Location = New System.Drawing.Point(59, 358)
        Me.EvalGroup3RB.Name = "EvalGroup3RB"
        Me.EvalGroup3RB.Size = New System.Drawing.Size(14, 13)
        Me.EvalGroup3RB.TabIndex = 54
        Me.EvalGroup3RB.TabStop = True
        Me.EvalGroup3RB.UseVisualStyleBackColor = True
        Me.EvalGroup4RB.AutoSize = True
        Me.EvalGroup4RB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup4RB.Location = New System.Drawing.Point(59, 504)
        Me.EvalGroup4RB.Name = "EvalGroup4RB"
        Me.EvalGroup4RB.Size = New System.Drawing.Size(14, 13)
        Me.EvalGroup4RB.TabIndex = 63
        Me.EvalGroup4RB.UseVisualStyleBackColor = True
        Me.EvalGroup0RB.AutoSize = True
        Me.EvalGroup0RB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup0RB.Location = New System.Drawing.Point(59, 61)
        Me.EvalGroup0RB.Name = "EvalGroup0RB"
        Me.EvalGroup0RB.Size = New System.Drawing.Size(14, 13)
        Me.EvalGroup0RB.TabIndex = 64
        Me.EvalGroup0RB.UseVisualStyleBackColor = True
        Me.EvalGroup0Panel.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.EvalGroup0Panel.Controls.Add(Me.StarRatingControl15)
        Me.EvalGroup0Panel.Controls.Add(Me.Label76)
        Me.EvalGroup0Panel.Controls.Add(Me.RichTextBox20)
        Me.EvalGroup0Panel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup0Panel.Location = New System.Drawing.Point(73, 45)
        Me.EvalGroup0Panel.Name = "EvalGroup0Panel"
        Me.EvalGroup0Panel.Size = New System.Drawing.Size(693, 51)
        Me.EvalGroup0Panel.TabIndex = 61
        Me.StarRatingControl15.CurrentStarValue = 5
        Me.StarRatingControl15.Location = New System.Drawing.Point(218, 14)
        Me.StarRatingControl15.Name = "StarRatingControl15"
        Me.StarRatingControl15.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl15.StarCount = 5
        Me.StarRatingControl15.TabIndex = 48
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(55, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(147, 18)
        Me.Label76.TabIndex = 24
        Me.Label76.Text = "Presentation Quality"
        Me.RichTextBox20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox20.Location = New System.Drawing.Point(326, 12)
        Me.RichTextBox20.MaxLength = 250
        Me.RichTextBox20.Multiline = False
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox20.TabIndex = 23
        Me.RichTextBox20.Text = ""
        Me.EvalGroup4Panel.Controls.Add(Me.CreateEval_TypeX_Combo4)
        Me.EvalGroup4Panel.Controls.Add(Me.StarRatingControl10)
        Me.EvalGroup4Panel.Controls.Add(Me.StarRatingControl11)
        Me.EvalGroup4Panel.Controls.Add(Me.StarRatingControl12)
        Me.EvalGroup4Panel.Controls.Add(Me.CreateEval_TypeX_Combo3)
        Me.EvalGroup4Panel.Controls.Add(Me.StarRatingControl13)
        Me.EvalGroup4Panel.Controls.Add(Me.CreateEval_TypeX_Combo2)
        Me.EvalGroup4Panel.Controls.Add(Me.CreateEval_TypeX_Combo1)
        Me.EvalGroup4Panel.Controls.Add(Me.RichTextBox24)
        Me.EvalGroup4Panel.Controls.Add(Me.RichTextBox25)
        Me.EvalGroup4Panel.Controls.Add(Me.RichTextBox26)
        Me.EvalGroup4Panel.Controls.Add(Me.RichTextBox27)
        Me.EvalGroup4Panel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup4Panel.Location = New System.Drawing.Point(73, 439)
        Me.EvalGroup4Panel.Name = "EvalGroup4Panel"
        Me.EvalGroup4Panel.Size = New System.Drawing.Size(693, 141)
        Me.EvalGroup4Panel.TabIndex = 62
        Me.CreateEval_TypeX_Combo4.FormattingEnabled = True
        Me.CreateEval_TypeX_Combo4.Items.AddRange(New Object() {"Presentation Quality", "Technical Content", "Presentation Clarity", "Technical Level", "Presentation Skills", "Powerpoint Slides", "Organization", "Speaking Skills", "Knowledge"})
        Me.CreateEval_TypeX_Combo4.Location = New System.Drawing.Point(41, 106)
        Me.CreateEval_TypeX_Combo4.Name = "CreateEval_TypeX_Combo4"
        Me.CreateEval_TypeX_Combo4.Size = New System.Drawing.Size(156, 25)
        Me.CreateEval_TypeX_Combo4.TabIndex = 65
        Me.StarRatingControl10.CurrentStarValue = 5
        Me.StarRatingControl10.Location = New System.Drawing.Point(218, 103)
        Me.StarRatingControl10.Name = "StarRatingControl10"
        Me.StarRatingControl10.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl10.StarCount = 5
        Me.StarRatingControl10.TabIndex = 60
        Me.StarRatingControl11.CurrentStarValue = 5
        Me.StarRatingControl11.Location = New System.Drawing.Point(218, 73)
        Me.StarRatingControl11.Name = "StarRatingControl11"
        Me.StarRatingControl11.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl11.StarCount = 5
        Me.StarRatingControl11.TabIndex = 59
        Me.StarRatingControl12.CurrentStarValue = 5
        Me.StarRatingControl12.Location = New System.Drawing.Point(218, 45)
        Me.StarRatingControl12.Name = "StarRatingControl12"
        Me.StarRatingControl12.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl12.StarCount = 5
        Me.StarRatingControl12.TabIndex = 58
        Me.CreateEval_TypeX_Combo3.FormattingEnabled = True
        Me.CreateEval_TypeX_Combo3.Items.AddRange(New Object() {"Presentation Quality", "Technical Content", "Presentation Clarity", "Technical Level", "Presentation Skills", "Powerpoint Slides", "Organization", "Speaking Skills", "Knowledge"})
        Me.CreateEval_TypeX_Combo3.Location = New System.Drawing.Point(41, 75)
        Me.CreateEval_TypeX_Combo3.Name = "CreateEval_TypeX_Combo3"
        Me.CreateEval_TypeX_Combo3.Size = New System.Drawing.Size(156, 25)
        Me.CreateEval_TypeX_Combo3.TabIndex = 60
        Me.StarRatingControl13.CurrentStarValue = 5
        Me.StarRatingControl13.Location = New System.Drawing.Point(218, 14)
        Me.StarRatingControl13.Name = "StarRatingControl13"
        Me.StarRatingControl13.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl13.StarCount = 5
        Me.StarRatingControl13.TabIndex = 57
        Me.CreateEval_TypeX_Combo2.FormattingEnabled = True
        Me.CreateEval_TypeX_Combo2.Items.AddRange(New Object() {"Presentation Quality", "Technical Content", "Presentation Clarity", "Technical Level", "Presentation Skills", "Powerpoint Slides", "Organization", "Speaking Skills", "Knowledge"})
        Me.CreateEval_TypeX_Combo2.Location = New System.Drawing.Point(41, 45)
        Me.CreateEval_TypeX_Combo2.Name = "CreateEval_TypeX_Combo2"
        Me.CreateEval_TypeX_Combo2.Size = New System.Drawing.Size(156, 25)
        Me.CreateEval_TypeX_Combo2.TabIndex = 59
        Me.CreateEval_TypeX_Combo1.FormattingEnabled = True
        Me.CreateEval_TypeX_Combo1.Items.AddRange(New Object() {"Presentation Quality", "Technical Content", "Presentation Clarity", "Technical Level", "Presentation Skills", "Powerpoint Slides", "Organization", "Speaking Skills", "Knowledge"})
        Me.CreateEval_TypeX_Combo1.Location = New System.Drawing.Point(41, 14)
        Me.CreateEval_TypeX_Combo1.Name = "CreateEval_TypeX_Combo1"
        Me.CreateEval_TypeX_Combo1.Size = New System.Drawing.Size(156, 25)
        Me.CreateEval_TypeX_Combo1.TabIndex = 58
        Me.RichTextBox24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox24.Location = New System.Drawing.Point(326, 102)
        Me.RichTextBox24.MaxLength = 250
        Me.RichTextBox24.Multiline = False
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox24.TabIndex = 53
        Me.RichTextBox24.Text = ""
        Me.RichTextBox25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox25.Location = New System.Drawing.Point(326, 73)
        Me.RichTextBox25.MaxLength = 250
        Me.RichTextBox25.Multiline = False
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox25.TabIndex = 48
        Me.RichTextBox25.Text = ""
        Me.RichTextBox26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox26.Location = New System.Drawing.Point(326, 43)
        Me.RichTextBox26.MaxLength = 250
        Me.RichTextBox26.Multiline = False
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox26.TabIndex = 47
        Me.RichTextBox26.Text = ""
        Me.RichTextBox27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox27.Location = New System.Drawing.Point(326, 12)
        Me.RichTextBox27.MaxLength = 250
        Me.RichTextBox27.Multiline = False
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox27.TabIndex = 23
        Me.RichTextBox27.Text = ""
        Me.EvalGroup3Panel.Controls.Add(Me.StarRatingControl9)
        Me.EvalGroup3Panel.Controls.Add(Me.StarRatingControl6)
        Me.EvalGroup3Panel.Controls.Add(Me.RichTextBox22)
        Me.EvalGroup3Panel.Controls.Add(Me.StarRatingControl7)
        Me.EvalGroup3Panel.Controls.Add(Me.Label20)
        Me.EvalGroup3Panel.Controls.Add(Me.StarRatingControl8)
        Me.EvalGroup3Panel.Controls.Add(Me.Label21)
        Me.EvalGroup3Panel.Controls.Add(Me.RichTextBox23)
        Me.EvalGroup3Panel.Controls.Add(Me.RichTextBox4)
        Me.EvalGroup3Panel.Controls.Add(Me.Label30)
        Me.EvalGroup3Panel.Controls.Add(Me.Label31)
        Me.EvalGroup3Panel.Controls.Add(Me.RichTextBox7)
        Me.EvalGroup3Panel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup3Panel.Location = New System.Drawing.Point(73, 297)
        Me.EvalGroup3Panel.Name = "EvalGroup3Panel"
        Me.EvalGroup3Panel.Size = New System.Drawing.Size(693, 139)
        Me.EvalGroup3Panel.TabIndex = 61
        Me.StarRatingControl9.CurrentStarValue = 5
        Me.StarRatingControl9.Location = New System.Drawing.Point(218, 102)
        Me.StarRatingControl9.Name = "StarRatingControl9"
        Me.StarRatingControl9.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl9.StarCount = 5
        Me.StarRatingControl9.TabIndex = 56
        Me.StarRatingControl6.CurrentStarValue = 5
        Me.StarRatingControl6.Location = New System.Drawing.Point(218, 73)
        Me.StarRatingControl6.Name = "StarRatingControl6"
        Me.StarRatingControl6.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl6.StarCount = 5
        Me.StarRatingControl6.TabIndex = 55
        Me.RichTextBox22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox22.Location = New System.Drawing.Point(326, 100)
        Me.RichTextBox22.MaxLength = 250
        Me.RichTextBox22.Multiline = False
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox22.TabIndex = 53
        Me.RichTextBox22.Text = ""
        Me.StarRatingControl7.CurrentStarValue = 5
        Me.StarRatingControl7.Location = New System.Drawing.Point(218, 43)
        Me.StarRatingControl7.Name = "StarRatingControl7"
        Me.StarRatingControl7.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl7.StarCount = 5
        Me.StarRatingControl7.TabIndex = 54
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(55, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 18)
        Me.Label20.TabIndex = 51
        Me.Label20.Text = "Knowledge"
        Me.StarRatingControl8.CurrentStarValue = 5
        Me.StarRatingControl8.Location = New System.Drawing.Point(218, 14)
        Me.StarRatingControl8.Name = "StarRatingControl8"
        Me.StarRatingControl8.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl8.StarCount = 5
        Me.StarRatingControl8.TabIndex = 53
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(55, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 18)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "Powerpoint Slides"
        Me.RichTextBox23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox23.Location = New System.Drawing.Point(326, 71)
        Me.RichTextBox23.MaxLength = 250
        Me.RichTextBox23.Multiline = False
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox23.TabIndex = 48
        Me.RichTextBox23.Text = ""
        Me.RichTextBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox4.Location = New System.Drawing.Point(326, 41)
        Me.RichTextBox4.MaxLength = 250
        Me.RichTextBox4.Multiline = False
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox4.TabIndex = 47
        Me.RichTextBox4.Text = ""
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(55, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(116, 18)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Speaking Skills"
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(55, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 18)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "Organization"
        Me.RichTextBox7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox7.Location = New System.Drawing.Point(326, 12)
        Me.RichTextBox7.MaxLength = 250
        Me.RichTextBox7.Multiline = False
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox7.TabIndex = 23
        Me.RichTextBox7.Text = ""
        Me.EvalGroup1Panel.Controls.Add(Me.StarRatingControl2)
        Me.EvalGroup1Panel.Controls.Add(Me.StarRatingControl1)
        Me.EvalGroup1Panel.Controls.Add(Me.RichTextBox5)
        Me.EvalGroup1Panel.Controls.Add(Me.Label28)
        Me.EvalGroup1Panel.Controls.Add(Me.Label29)
        Me.EvalGroup1Panel.Controls.Add(Me.RichTextBox6)
        Me.EvalGroup1Panel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup1Panel.Location = New System.Drawing.Point(73, 99)
        Me.EvalGroup1Panel.Name = "EvalGroup1Panel"
        Me.EvalGroup1Panel.Size = New System.Drawing.Size(693, 81)
        Me.EvalGroup1Panel.TabIndex = 60
        Me.StarRatingControl2.CurrentStarValue = 5
        Me.StarRatingControl2.Location = New System.Drawing.Point(218, 44)
        Me.StarRatingControl2.Name = "StarRatingControl2"
        Me.StarRatingControl2.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl2.StarCount = 5
        Me.StarRatingControl2.TabIndex = 49
        Me.StarRatingControl1.CurrentStarValue = 5
        Me.StarRatingControl1.Location = New System.Drawing.Point(218, 15)
        Me.StarRatingControl1.Name = "StarRatingControl1"
        Me.StarRatingControl1.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl1.StarCount = 5
        Me.StarRatingControl1.TabIndex = 48
        Me.RichTextBox5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox5.Location = New System.Drawing.Point(326, 42)
        Me.RichTextBox5.MaxLength = 250
        Me.RichTextBox5.Multiline = False
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox5.TabIndex = 47
        Me.RichTextBox5.Text = ""
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(55, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(148, 18)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Presentation Clarity "
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(55, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(130, 18)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Technical Content"
        Me.RichTextBox6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox6.Location = New System.Drawing.Point(326, 13)
        Me.RichTextBox6.MaxLength = 250
        Me.RichTextBox6.Multiline = False
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox6.TabIndex = 23
        Me.RichTextBox6.Text = ""
        Me.EvalGroup2Panel.Controls.Add(Me.StarRatingControl5)
        Me.EvalGroup2Panel.Controls.Add(Me.StarRatingControl3)
        Me.EvalGroup2Panel.Controls.Add(Me.RichTextBox1)
        Me.EvalGroup2Panel.Controls.Add(Me.StarRatingControl4)
        Me.EvalGroup2Panel.Controls.Add(Me.RichTextBox2)
        Me.EvalGroup2Panel.Controls.Add(Me.Label14)
        Me.EvalGroup2Panel.Controls.Add(Me.Label25)
        Me.EvalGroup2Panel.Controls.Add(Me.Label26)
        Me.EvalGroup2Panel.Controls.Add(Me.RichTextBox3)
        Me.EvalGroup2Panel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EvalGroup2Panel.Location = New System.Drawing.Point(73, 183)
        Me.EvalGroup2Panel.Name = "EvalGroup2Panel"
        Me.EvalGroup2Panel.Size = New System.Drawing.Size(693, 111)
        Me.EvalGroup2Panel.TabIndex = 59
        Me.StarRatingControl5.CurrentStarValue = 5
        Me.StarRatingControl5.Location = New System.Drawing.Point(218, 74)
        Me.StarRatingControl5.Name = "StarRatingControl5"
        Me.StarRatingControl5.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl5.StarCount = 5
        Me.StarRatingControl5.TabIndex = 52
        Me.StarRatingControl3.CurrentStarValue = 5
        Me.StarRatingControl3.Location = New System.Drawing.Point(218, 44)
        Me.StarRatingControl3.Name = "StarRatingControl3"
        Me.StarRatingControl3.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl3.StarCount = 5
        Me.StarRatingControl3.TabIndex = 51
        Me.RichTextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox1.Location = New System.Drawing.Point(326, 72)
        Me.RichTextBox1.MaxLength = 250
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox1.TabIndex = 48
        Me.RichTextBox1.Text = ""
        Me.StarRatingControl4.CurrentStarValue = 5
        Me.StarRatingControl4.Location = New System.Drawing.Point(218, 15)
        Me.StarRatingControl4.Name = "StarRatingControl4"
        Me.StarRatingControl4.Size = New System.Drawing.Size(90, 22)
        Me.StarRatingControl4.StarCount = 5
        Me.StarRatingControl4.TabIndex = 50
        Me.RichTextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox2.Location = New System.Drawing.Point(326, 42)
        Me.RichTextBox2.MaxLength = 250
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox2.TabIndex = 47
        Me.RichTextBox2.Text = ""
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(55, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 18)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Powerpoint Slides"
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(55, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(137, 18)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Presentation Skills"
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(55, 17)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 18)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "Technical Level"
        Me.RichTextBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.RichTextBox3.Location = New System.Drawing.Point(326, 13)
        Me.RichTextBox3.MaxLength = 250
        Me.RichTextBox3.Multiline = False
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(344, 27)
        Me.RichTextBox3.TabIndex = 23
        Me.RichTextBox3.Text = ""
        Me.ViewEval.AutoScroll = True
        Me.ViewEval.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ViewEval.Controls.Add(Me.Label84)
        Me.ViewEval.Controls.Add(Me.GroupBox4)
        Me.ViewEval.Controls.Add(Me.ViewEval_SelectTypesCombo)
        Me.ViewEval.Controls.Add(Me.GroupBox1)
        Me.ViewEval.Controls.Add(Me.ViewEval_ExportBtn)
        Me.ViewEval.Controls.Add(Me.ViewEval_SaveBtn)
        Me.ViewEval.Controls.Add(Me.ViewEval_AppendBtn)
        Me.ViewEval.Controls.Add(Me.ViewEval_OpenBtn)
        Me.ViewEval.Controls.Add(Me.Panel3)
        Me.ViewEval.Controls.Add(Me.Panel6)
        Me.ViewEval.Location = New System.Drawing.Point(4, 26)
        Me.ViewEval.Name = "ViewEval"
        Me.ViewEval.Size = New System.Drawing.Size(1042, 758)
        Me.ViewEval.TabIndex = 4
        Me.ViewEval.Text = "Manage Evaluations"
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(57, 89)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(125, 18)
        Me.Label84.TabIndex = 46
        Me.Label84.Text = "Evaluation types:"
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.ViewEval_EvalSummary)
        Me.GroupBox4.Controls.Add(Me.ViewEval_AllRB)
        Me.GroupBox4.Controls.Add(Me.ViewEval_IDRB)
        Me.GroupBox4.Controls.Add(Me.ViewEval_TitleRB)
        Me.GroupBox4.Controls.Add(Me.ViewEval_EvaluatorRB)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(53, 383)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(933, 341)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Evaluation Quantative Summary"
        Me.ViewEval_EvalSummary.AllowUserToAddRows = False
        Me.ViewEval_EvalSummary.AllowUserToDeleteRows = False
        Me.ViewEval_EvalSummary.AllowUserToResizeRows = False
        Me.ViewEval_EvalSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ViewEval_EvalSummary.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ViewEval_EvalSummary.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.ViewEval_EvalSummary.BackgroundColor = System.Drawing.Color.White
        Me.ViewEval_EvalSummary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ViewEval_EvalSummary.ColumnHeadersVisible = False
    End Sub
End Class
