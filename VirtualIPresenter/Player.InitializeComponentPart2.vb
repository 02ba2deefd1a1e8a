Partial Class Player
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player))
        Me.View_EvalGroup3_Label3.Location = New System.Drawing.Point(6, 93)
        Me.View_EvalGroup3_Label3.Name = "View_EvalGroup3_Label3"
        Me.View_EvalGroup3_Label3.Size = New System.Drawing.Size(135, 18)
        Me.View_EvalGroup3_Label3.TabIndex = 49
        Me.View_EvalGroup3_Label3.Text = "Powerpoint Slides"
        '
        'View_EvalGroup3_Comments3
        '
        Me.View_EvalGroup3_Comments3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Comments3.Location = New System.Drawing.Point(280, 89)
        Me.View_EvalGroup3_Comments3.MaxLength = 250
        Me.View_EvalGroup3_Comments3.Multiline = False
        Me.View_EvalGroup3_Comments3.Name = "View_EvalGroup3_Comments3"
        Me.View_EvalGroup3_Comments3.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup3_Comments3.TabIndex = 48
        Me.View_EvalGroup3_Comments3.Text = ""
        '
        'View_EvalGroup3_Comments2
        '
        Me.View_EvalGroup3_Comments2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Comments2.Location = New System.Drawing.Point(280, 59)
        Me.View_EvalGroup3_Comments2.MaxLength = 250
        Me.View_EvalGroup3_Comments2.Multiline = False
        Me.View_EvalGroup3_Comments2.Name = "View_EvalGroup3_Comments2"
        Me.View_EvalGroup3_Comments2.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup3_Comments2.TabIndex = 47
        Me.View_EvalGroup3_Comments2.Text = ""
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(145, 7)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(129, 15)
        Me.Label73.TabIndex = 32
        Me.Label73.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'View_EvalGroup3_Label2
        '
        Me.View_EvalGroup3_Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Label2.AutoSize = True
        Me.View_EvalGroup3_Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup3_Label2.Location = New System.Drawing.Point(6, 63)
        Me.View_EvalGroup3_Label2.Name = "View_EvalGroup3_Label2"
        Me.View_EvalGroup3_Label2.Size = New System.Drawing.Size(116, 18)
        Me.View_EvalGroup3_Label2.TabIndex = 26
        Me.View_EvalGroup3_Label2.Text = "Speaking Skills"
        '
        'View_EvalGroup3_Label1
        '
        Me.View_EvalGroup3_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Label1.AutoSize = True
        Me.View_EvalGroup3_Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup3_Label1.Location = New System.Drawing.Point(6, 34)
        Me.View_EvalGroup3_Label1.Name = "View_EvalGroup3_Label1"
        Me.View_EvalGroup3_Label1.Size = New System.Drawing.Size(96, 18)
        Me.View_EvalGroup3_Label1.TabIndex = 24
        Me.View_EvalGroup3_Label1.Text = "Organization"
        '
        'View_EvalGroup3_Comments1
        '
        Me.View_EvalGroup3_Comments1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup3_Comments1.Location = New System.Drawing.Point(280, 30)
        Me.View_EvalGroup3_Comments1.MaxLength = 250
        Me.View_EvalGroup3_Comments1.Multiline = False
        Me.View_EvalGroup3_Comments1.Name = "View_EvalGroup3_Comments1"
        Me.View_EvalGroup3_Comments1.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup3_Comments1.TabIndex = 23
        Me.View_EvalGroup3_Comments1.Text = ""
        '
        'View_EvalGroup4
        '
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Mark4)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Mark3)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Mark2)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Mark1)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Comments4)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Label4)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Label3)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Comments3)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Comments2)
        Me.View_EvalGroup4.Controls.Add(Me.Label86)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Label2)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Label1)
        Me.View_EvalGroup4.Controls.Add(Me.View_EvalGroup4_Comments1)
        Me.View_EvalGroup4.Location = New System.Drawing.Point(2, 47)
        Me.View_EvalGroup4.Name = "View_EvalGroup4"
        Me.View_EvalGroup4.Size = New System.Drawing.Size(897, 153)
        Me.View_EvalGroup4.TabIndex = 53
        '
        'View_EvalGroup4_Mark4
        '
        Me.View_EvalGroup4_Mark4.CurrentStarValue = 0
        Me.View_EvalGroup4_Mark4.Location = New System.Drawing.Point(167, 120)
        Me.View_EvalGroup4_Mark4.Name = "View_EvalGroup4_Mark4"
        Me.View_EvalGroup4_Mark4.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup4_Mark4.StarCount = 5
        Me.View_EvalGroup4_Mark4.TabIndex = 58
        '
        'View_EvalGroup4_Mark3
        '
        Me.View_EvalGroup4_Mark3.CurrentStarValue = 0
        Me.View_EvalGroup4_Mark3.Location = New System.Drawing.Point(167, 91)
        Me.View_EvalGroup4_Mark3.Name = "View_EvalGroup4_Mark3"
        Me.View_EvalGroup4_Mark3.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup4_Mark3.StarCount = 5
        Me.View_EvalGroup4_Mark3.TabIndex = 57
        '
        'View_EvalGroup4_Mark2
        '
        Me.View_EvalGroup4_Mark2.CurrentStarValue = 0
        Me.View_EvalGroup4_Mark2.Location = New System.Drawing.Point(167, 61)
        Me.View_EvalGroup4_Mark2.Name = "View_EvalGroup4_Mark2"
        Me.View_EvalGroup4_Mark2.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup4_Mark2.StarCount = 5
        Me.View_EvalGroup4_Mark2.TabIndex = 56
        '
        'View_EvalGroup4_Mark1
        '
        Me.View_EvalGroup4_Mark1.CurrentStarValue = 0
        Me.View_EvalGroup4_Mark1.Location = New System.Drawing.Point(167, 32)
        Me.View_EvalGroup4_Mark1.Name = "View_EvalGroup4_Mark1"
        Me.View_EvalGroup4_Mark1.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup4_Mark1.StarCount = 5
        Me.View_EvalGroup4_Mark1.TabIndex = 55
        '
        'View_EvalGroup4_Comments4
        '
        Me.View_EvalGroup4_Comments4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Comments4.Location = New System.Drawing.Point(280, 118)
        Me.View_EvalGroup4_Comments4.MaxLength = 250
        Me.View_EvalGroup4_Comments4.Multiline = False
        Me.View_EvalGroup4_Comments4.Name = "View_EvalGroup4_Comments4"
        Me.View_EvalGroup4_Comments4.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup4_Comments4.TabIndex = 53
        Me.View_EvalGroup4_Comments4.Text = ""
        '
        'View_EvalGroup4_Label4
        '
        Me.View_EvalGroup4_Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Label4.AutoSize = True
        Me.View_EvalGroup4_Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup4_Label4.Location = New System.Drawing.Point(6, 122)
        Me.View_EvalGroup4_Label4.Name = "View_EvalGroup4_Label4"
        Me.View_EvalGroup4_Label4.Size = New System.Drawing.Size(0, 18)
        Me.View_EvalGroup4_Label4.TabIndex = 51
        '
        'View_EvalGroup4_Label3
        '
        Me.View_EvalGroup4_Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Label3.AutoSize = True
        Me.View_EvalGroup4_Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup4_Label3.Location = New System.Drawing.Point(6, 93)
        Me.View_EvalGroup4_Label3.Name = "View_EvalGroup4_Label3"
        Me.View_EvalGroup4_Label3.Size = New System.Drawing.Size(0, 18)
        Me.View_EvalGroup4_Label3.TabIndex = 49
        '
        'View_EvalGroup4_Comments3
        '
        Me.View_EvalGroup4_Comments3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Comments3.Location = New System.Drawing.Point(280, 89)
        Me.View_EvalGroup4_Comments3.MaxLength = 250
        Me.View_EvalGroup4_Comments3.Multiline = False
        Me.View_EvalGroup4_Comments3.Name = "View_EvalGroup4_Comments3"
        Me.View_EvalGroup4_Comments3.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup4_Comments3.TabIndex = 48
        Me.View_EvalGroup4_Comments3.Text = ""
        '
        'View_EvalGroup4_Comments2
        '
        Me.View_EvalGroup4_Comments2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Comments2.Location = New System.Drawing.Point(280, 59)
        Me.View_EvalGroup4_Comments2.MaxLength = 250
        Me.View_EvalGroup4_Comments2.Multiline = False
        Me.View_EvalGroup4_Comments2.Name = "View_EvalGroup4_Comments2"
        Me.View_EvalGroup4_Comments2.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup4_Comments2.TabIndex = 47
        Me.View_EvalGroup4_Comments2.Text = ""
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(145, 7)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(129, 15)
        Me.Label86.TabIndex = 32
        Me.Label86.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'View_EvalGroup4_Label2
        '
        Me.View_EvalGroup4_Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Label2.AutoSize = True
        Me.View_EvalGroup4_Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup4_Label2.Location = New System.Drawing.Point(6, 63)
        Me.View_EvalGroup4_Label2.Name = "View_EvalGroup4_Label2"
        Me.View_EvalGroup4_Label2.Size = New System.Drawing.Size(0, 18)
        Me.View_EvalGroup4_Label2.TabIndex = 26
        '
        'View_EvalGroup4_Label1
        '
        Me.View_EvalGroup4_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Label1.AutoSize = True
        Me.View_EvalGroup4_Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup4_Label1.Location = New System.Drawing.Point(6, 34)
        Me.View_EvalGroup4_Label1.Name = "View_EvalGroup4_Label1"
        Me.View_EvalGroup4_Label1.Size = New System.Drawing.Size(0, 18)
        Me.View_EvalGroup4_Label1.TabIndex = 24
        '
        'View_EvalGroup4_Comments1
        '
        Me.View_EvalGroup4_Comments1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup4_Comments1.Location = New System.Drawing.Point(280, 30)
        Me.View_EvalGroup4_Comments1.MaxLength = 250
        Me.View_EvalGroup4_Comments1.Multiline = False
        Me.View_EvalGroup4_Comments1.Name = "View_EvalGroup4_Comments1"
        Me.View_EvalGroup4_Comments1.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup4_Comments1.TabIndex = 23
        Me.View_EvalGroup4_Comments1.Text = ""
        '
        'View_EvalGroup0
        '
        Me.View_EvalGroup0.Controls.Add(Me.View_EvalGroup0_Mark1)
        Me.View_EvalGroup0.Controls.Add(Me.Label22)
        Me.View_EvalGroup0.Controls.Add(Me.View_EvalGroup0_Label1)
        Me.View_EvalGroup0.Controls.Add(Me.View_EvalGroup0_Comments1)
        Me.View_EvalGroup0.Location = New System.Drawing.Point(2, 47)
        Me.View_EvalGroup0.Name = "View_EvalGroup0"
        Me.View_EvalGroup0.Size = New System.Drawing.Size(900, 153)
        Me.View_EvalGroup0.TabIndex = 52
        '
        'View_EvalGroup0_Mark1
        '
        Me.View_EvalGroup0_Mark1.CurrentStarValue = 0
        Me.View_EvalGroup0_Mark1.Location = New System.Drawing.Point(167, 46)
        Me.View_EvalGroup0_Mark1.Name = "View_EvalGroup0_Mark1"
        Me.View_EvalGroup0_Mark1.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup0_Mark1.StarCount = 5
        Me.View_EvalGroup0_Mark1.TabIndex = 59
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(145, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(129, 15)
        Me.Label22.TabIndex = 32
        Me.Label22.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'View_EvalGroup0_Label1
        '
        Me.View_EvalGroup0_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup0_Label1.AutoSize = True
        Me.View_EvalGroup0_Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup0_Label1.Location = New System.Drawing.Point(6, 47)
        Me.View_EvalGroup0_Label1.Name = "View_EvalGroup0_Label1"
        Me.View_EvalGroup0_Label1.Size = New System.Drawing.Size(147, 18)
        Me.View_EvalGroup0_Label1.TabIndex = 24
        Me.View_EvalGroup0_Label1.Text = "Presentation Quality"
        '
        'View_EvalGroup0_Comments1
        '
        Me.View_EvalGroup0_Comments1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup0_Comments1.Location = New System.Drawing.Point(280, 44)
        Me.View_EvalGroup0_Comments1.MaxLength = 250
        Me.View_EvalGroup0_Comments1.Multiline = False
        Me.View_EvalGroup0_Comments1.Name = "View_EvalGroup0_Comments1"
        Me.View_EvalGroup0_Comments1.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup0_Comments1.TabIndex = 23
        Me.View_EvalGroup0_Comments1.Text = ""
        '
        'View_EvalGroup1
        '
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Mark2)
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Mark1)
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Comments2)
        Me.View_EvalGroup1.Controls.Add(Me.Label74)
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Label2)
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Label1)
        Me.View_EvalGroup1.Controls.Add(Me.View_EvalGroup1_Comments1)
        Me.View_EvalGroup1.Location = New System.Drawing.Point(2, 47)
        Me.View_EvalGroup1.Name = "View_EvalGroup1"
        Me.View_EvalGroup1.Size = New System.Drawing.Size(897, 153)
        Me.View_EvalGroup1.TabIndex = 50
        '
        'View_EvalGroup1_Mark2
        '
        Me.View_EvalGroup1_Mark2.CurrentStarValue = 0
        Me.View_EvalGroup1_Mark2.Location = New System.Drawing.Point(167, 87)
        Me.View_EvalGroup1_Mark2.Name = "View_EvalGroup1_Mark2"
        Me.View_EvalGroup1_Mark2.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup1_Mark2.StarCount = 5
        Me.View_EvalGroup1_Mark2.TabIndex = 51
        '
        'View_EvalGroup1_Mark1
        '
        Me.View_EvalGroup1_Mark1.CurrentStarValue = 0
        Me.View_EvalGroup1_Mark1.Location = New System.Drawing.Point(167, 32)
        Me.View_EvalGroup1_Mark1.Name = "View_EvalGroup1_Mark1"
        Me.View_EvalGroup1_Mark1.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup1_Mark1.StarCount = 5
        Me.View_EvalGroup1_Mark1.TabIndex = 49
        '
        'View_EvalGroup1_Comments2
        '
        Me.View_EvalGroup1_Comments2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup1_Comments2.Location = New System.Drawing.Point(280, 85)
        Me.View_EvalGroup1_Comments2.MaxLength = 250
        Me.View_EvalGroup1_Comments2.Multiline = False
        Me.View_EvalGroup1_Comments2.Name = "View_EvalGroup1_Comments2"
        Me.View_EvalGroup1_Comments2.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup1_Comments2.TabIndex = 47
        Me.View_EvalGroup1_Comments2.Text = ""
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(145, 7)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(129, 15)
        Me.Label74.TabIndex = 32
        Me.Label74.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'View_EvalGroup1_Label2
        '
        Me.View_EvalGroup1_Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup1_Label2.AutoSize = True
        Me.View_EvalGroup1_Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup1_Label2.Location = New System.Drawing.Point(6, 89)
        Me.View_EvalGroup1_Label2.Name = "View_EvalGroup1_Label2"
        Me.View_EvalGroup1_Label2.Size = New System.Drawing.Size(144, 18)
        Me.View_EvalGroup1_Label2.TabIndex = 26
        Me.View_EvalGroup1_Label2.Text = "Presentation Clarity"
        '
        'View_EvalGroup1_Label1
        '
        Me.View_EvalGroup1_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup1_Label1.AutoSize = True
        Me.View_EvalGroup1_Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup1_Label1.Location = New System.Drawing.Point(6, 34)
        Me.View_EvalGroup1_Label1.Name = "View_EvalGroup1_Label1"
        Me.View_EvalGroup1_Label1.Size = New System.Drawing.Size(130, 18)
        Me.View_EvalGroup1_Label1.TabIndex = 24
        Me.View_EvalGroup1_Label1.Text = "Technical Content"
        '
        'View_EvalGroup1_Comments1
        '
        Me.View_EvalGroup1_Comments1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup1_Comments1.Location = New System.Drawing.Point(280, 30)
        Me.View_EvalGroup1_Comments1.MaxLength = 250
        Me.View_EvalGroup1_Comments1.Multiline = False
        Me.View_EvalGroup1_Comments1.Name = "View_EvalGroup1_Comments1"
        Me.View_EvalGroup1_Comments1.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup1_Comments1.TabIndex = 23
        Me.View_EvalGroup1_Comments1.Text = ""
        '
        'View_EvalGroup2
        '
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Mark3)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Mark2)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Mark1)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Comments3)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Comments2)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Label3)
        Me.View_EvalGroup2.Controls.Add(Me.Label11)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Label2)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Comments1)
        Me.View_EvalGroup2.Controls.Add(Me.View_EvalGroup2_Label1)
        Me.View_EvalGroup2.Location = New System.Drawing.Point(2, 47)
        Me.View_EvalGroup2.Name = "View_EvalGroup2"
        Me.View_EvalGroup2.Size = New System.Drawing.Size(897, 153)
        Me.View_EvalGroup2.TabIndex = 49
        '
        'View_EvalGroup2_Mark3
        '
        Me.View_EvalGroup2_Mark3.CurrentStarValue = 0
        Me.View_EvalGroup2_Mark3.Location = New System.Drawing.Point(167, 91)
        Me.View_EvalGroup2_Mark3.Name = "View_EvalGroup2_Mark3"
        Me.View_EvalGroup2_Mark3.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup2_Mark3.StarCount = 5
        Me.View_EvalGroup2_Mark3.TabIndex = 54
        '
        'View_EvalGroup2_Mark2
        '
        Me.View_EvalGroup2_Mark2.CurrentStarValue = 0
        Me.View_EvalGroup2_Mark2.Location = New System.Drawing.Point(167, 61)
        Me.View_EvalGroup2_Mark2.Name = "View_EvalGroup2_Mark2"
        Me.View_EvalGroup2_Mark2.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup2_Mark2.StarCount = 5
        Me.View_EvalGroup2_Mark2.TabIndex = 53
        '
        'View_EvalGroup2_Mark1
        '
        Me.View_EvalGroup2_Mark1.CurrentStarValue = 0
        Me.View_EvalGroup2_Mark1.Location = New System.Drawing.Point(167, 32)
        Me.View_EvalGroup2_Mark1.Name = "View_EvalGroup2_Mark1"
        Me.View_EvalGroup2_Mark1.Size = New System.Drawing.Size(90, 22)
        Me.View_EvalGroup2_Mark1.StarCount = 5
        Me.View_EvalGroup2_Mark1.TabIndex = 52
        '
        'View_EvalGroup2_Comments3
        '
        Me.View_EvalGroup2_Comments3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Comments3.Location = New System.Drawing.Point(280, 89)
        Me.View_EvalGroup2_Comments3.MaxLength = 250
        Me.View_EvalGroup2_Comments3.Multiline = False
        Me.View_EvalGroup2_Comments3.Name = "View_EvalGroup2_Comments3"
        Me.View_EvalGroup2_Comments3.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup2_Comments3.TabIndex = 48
        Me.View_EvalGroup2_Comments3.Text = ""
        '
        'View_EvalGroup2_Comments2
        '
        Me.View_EvalGroup2_Comments2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Comments2.Location = New System.Drawing.Point(280, 59)
        Me.View_EvalGroup2_Comments2.MaxLength = 250
        Me.View_EvalGroup2_Comments2.Multiline = False
        Me.View_EvalGroup2_Comments2.Name = "View_EvalGroup2_Comments2"
        Me.View_EvalGroup2_Comments2.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup2_Comments2.TabIndex = 47
        Me.View_EvalGroup2_Comments2.Text = ""
        '
        'View_EvalGroup2_Label3
        '
        Me.View_EvalGroup2_Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Label3.AutoSize = True
        Me.View_EvalGroup2_Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup2_Label3.Location = New System.Drawing.Point(6, 93)
        Me.View_EvalGroup2_Label3.Name = "View_EvalGroup2_Label3"
        Me.View_EvalGroup2_Label3.Size = New System.Drawing.Size(92, 18)
        Me.View_EvalGroup2_Label3.TabIndex = 43
        Me.View_EvalGroup2_Label3.Text = "Misc. Marks"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(145, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(129, 15)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "(0 - Poor, 5 - Excellent)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'View_EvalGroup2_Label2
        '
        Me.View_EvalGroup2_Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Label2.AutoSize = True
        Me.View_EvalGroup2_Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup2_Label2.Location = New System.Drawing.Point(6, 63)
        Me.View_EvalGroup2_Label2.Name = "View_EvalGroup2_Label2"
        Me.View_EvalGroup2_Label2.Size = New System.Drawing.Size(144, 18)
        Me.View_EvalGroup2_Label2.TabIndex = 26
        Me.View_EvalGroup2_Label2.Text = "Presentation Clarity"
        '
        'View_EvalGroup2_Comments1
        '
        Me.View_EvalGroup2_Comments1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Comments1.Location = New System.Drawing.Point(280, 30)
        Me.View_EvalGroup2_Comments1.MaxLength = 250
        Me.View_EvalGroup2_Comments1.Multiline = False
        Me.View_EvalGroup2_Comments1.Name = "View_EvalGroup2_Comments1"
        Me.View_EvalGroup2_Comments1.Size = New System.Drawing.Size(520, 27)
        Me.View_EvalGroup2_Comments1.TabIndex = 23
        Me.View_EvalGroup2_Comments1.Text = ""
        '
        'View_EvalGroup2_Label1
        '
        Me.View_EvalGroup2_Label1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.View_EvalGroup2_Label1.AutoSize = True
        Me.View_EvalGroup2_Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.View_EvalGroup2_Label1.Location = New System.Drawing.Point(6, 34)
        Me.View_EvalGroup2_Label1.Name = "View_EvalGroup2_Label1"
        Me.View_EvalGroup2_Label1.Size = New System.Drawing.Size(130, 18)
        Me.View_EvalGroup2_Label1.TabIndex = 24
        Me.View_EvalGroup2_Label1.Text = "Technical Content"
        '
        'CreateVIP
        '
        Me.CreateVIP.AutoScroll = True
        Me.CreateVIP.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.CreateVIP.Controls.Add(Me.AudioInputLineLabel)
        Me.CreateVIP.Controls.Add(Me.cboAudioInputLine)
        Me.CreateVIP.Controls.Add(Me.Label4)
        Me.CreateVIP.Controls.Add(Me.Label3)
        Me.CreateVIP.Controls.Add(Me.Panel5)
        Me.CreateVIP.Controls.Add(Me.Create_StopPreviewVidBtn)
        Me.CreateVIP.Controls.Add(Me.Create_VolumeMeter)
        Me.CreateVIP.Controls.Add(Me.AudioSourceLabel)
        Me.CreateVIP.Controls.Add(Me.VideoSourceLabel)
        Me.CreateVIP.Controls.Add(Me.cboVideoSource)
        Me.CreateVIP.Controls.Add(Me.cboAudioSource)
        Me.CreateVIP.Controls.Add(Me.Create_PreviewVidBtn)
        Me.CreateVIP.Controls.Add(Me.ID_txt)
        Me.CreateVIP.Controls.Add(Me.ID1)
        Me.CreateVIP.Controls.Add(Me.Label12)
        Me.CreateVIP.Controls.Add(Me.Title_TextBox2)
        Me.CreateVIP.Controls.Add(Me.Create_NextSlideBtn)
        Me.CreateVIP.Controls.Add(Me.PPTBox2)
        Me.CreateVIP.Controls.Add(Me.Create_RecordBtn)
        Me.CreateVIP.Controls.Add(Me.Create_StopSavePresBtn)
        Me.CreateVIP.Controls.Add(Me.GroupBox11)
        Me.CreateVIP.Controls.Add(Me.GroupBox12)
        Me.CreateVIP.Controls.Add(Me.Create_AxWindowsMediaPlayer)
        Me.CreateVIP.Location = New System.Drawing.Point(4, 26)
        Me.CreateVIP.Name = "CreateVIP"
        Me.CreateVIP.Padding = New System.Windows.Forms.Padding(3)
        Me.CreateVIP.Size = New System.Drawing.Size(1042, 758)
        Me.CreateVIP.TabIndex = 0
        Me.CreateVIP.Text = "Create VIP"
        '
        'AudioInputLineLabel
        '
        Me.AudioInputLineLabel.AutoSize = True
        Me.AudioInputLineLabel.BackColor = System.Drawing.Color.Transparent
        Me.AudioInputLineLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioInputLineLabel.Location = New System.Drawing.Point(586, 133)
        Me.AudioInputLineLabel.Name = "AudioInputLineLabel"
        Me.AudioInputLineLabel.Size = New System.Drawing.Size(74, 18)
        Me.AudioInputLineLabel.TabIndex = 73
        Me.AudioInputLineLabel.Text = "Input Line"
        '
        'cboAudioInputLine
        '
        Me.cboAudioInputLine.FormattingEnabled = True
        Me.cboAudioInputLine.Location = New System.Drawing.Point(699, 131)
        Me.cboAudioInputLine.Name = "cboAudioInputLine"
        Me.cboAudioInputLine.Size = New System.Drawing.Size(342, 25)
        Me.cboAudioInputLine.TabIndex = 72
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(585, 494)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 22)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "1."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(979, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 18)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Volume"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Create_timeLabel)
        Me.Panel5.Location = New System.Drawing.Point(499, 296)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(72, 44)
        Me.Panel5.TabIndex = 68
        '
        'Create_timeLabel
        '
        Me.Create_timeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Create_timeLabel.BackColor = System.Drawing.Color.Transparent
        Me.Create_timeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_timeLabel.Location = New System.Drawing.Point(10, 12)
        Me.Create_timeLabel.Name = "Create_timeLabel"
        Me.Create_timeLabel.Size = New System.Drawing.Size(52, 20)
        Me.Create_timeLabel.TabIndex = 0
        Me.Create_timeLabel.Text = "00:00"
        Me.Create_timeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Create_StopPreviewVidBtn
        '
        Me.Create_StopPreviewVidBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Create_StopPreviewVidBtn.Enabled = False
        Me.Create_StopPreviewVidBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_StopPreviewVidBtn.Image = CType(resources.GetObject("Create_StopPreviewVidBtn.Image"), System.Drawing.Image)
        Me.Create_StopPreviewVidBtn.Location = New System.Drawing.Point(698, 479)
        Me.Create_StopPreviewVidBtn.Name = "Create_StopPreviewVidBtn"
        Me.Create_StopPreviewVidBtn.Size = New System.Drawing.Size(70, 52)
        Me.Create_StopPreviewVidBtn.TabIndex = 66
        Me.Create_StopPreviewVidBtn.Text = "Stop Preview"
        Me.Create_StopPreviewVidBtn.UseVisualStyleBackColor = True
        '
        'Create_VolumeMeter
        '
        Me.Create_VolumeMeter.AutoStart = True
        Me.Create_VolumeMeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Create_VolumeMeter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Create_VolumeMeter.FrameDelay = 20
        Me.Create_VolumeMeter.Location = New System.Drawing.Point(976, 175)
        Me.Create_VolumeMeter.Name = "Create_VolumeMeter"
        Me.Create_VolumeMeter.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Create_VolumeMeter.Padding = New System.Windows.Forms.Padding(8)
        Me.Create_VolumeMeter.SampleDelay = 110
        Me.Create_VolumeMeter.SelectedDeviceIndex = -1
        Me.Create_VolumeMeter.SelectedDeviceName = "(none)"
        Me.Create_VolumeMeter.Size = New System.Drawing.Size(65, 277)
        Me.Create_VolumeMeter.TabIndex = 63
        Me.Create_VolumeMeter.VisualizerOn = False
        '
        'AudioSourceLabel
        '
        Me.AudioSourceLabel.AutoSize = True
        Me.AudioSourceLabel.BackColor = System.Drawing.Color.Transparent
        Me.AudioSourceLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AudioSourceLabel.Location = New System.Drawing.Point(586, 101)
        Me.AudioSourceLabel.Name = "AudioSourceLabel"
        Me.AudioSourceLabel.Size = New System.Drawing.Size(102, 18)
        Me.AudioSourceLabel.TabIndex = 61
        Me.AudioSourceLabel.Text = "Audio Device"
        '
        'VideoSourceLabel
        '
        Me.VideoSourceLabel.AutoSize = True
        Me.VideoSourceLabel.BackColor = System.Drawing.Color.Transparent
        Me.VideoSourceLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceLabel.Location = New System.Drawing.Point(585, 71)
        Me.VideoSourceLabel.Name = "VideoSourceLabel"
        Me.VideoSourceLabel.Size = New System.Drawing.Size(103, 18)
        Me.VideoSourceLabel.TabIndex = 60
        Me.VideoSourceLabel.Text = "Video Device"
        '
        'cboVideoSource
        '
        Me.cboVideoSource.FormattingEnabled = True
        Me.cboVideoSource.Location = New System.Drawing.Point(699, 67)
        Me.cboVideoSource.Name = "cboVideoSource"
        Me.cboVideoSource.Size = New System.Drawing.Size(342, 25)
        Me.cboVideoSource.TabIndex = 58
        '
        'cboAudioSource
        '
        Me.cboAudioSource.FormattingEnabled = True
        Me.cboAudioSource.Location = New System.Drawing.Point(699, 99)
        Me.cboAudioSource.Name = "cboAudioSource"
        Me.cboAudioSource.Size = New System.Drawing.Size(342, 25)
        Me.cboAudioSource.TabIndex = 59
        '
        'Create_PreviewVidBtn
        '
        Me.Create_PreviewVidBtn.BackColor = System.Drawing.Color.Transparent
        Me.Create_PreviewVidBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Create_PreviewVidBtn.Enabled = False
        Me.Create_PreviewVidBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_PreviewVidBtn.Image = CType(resources.GetObject("Create_PreviewVidBtn.Image"), System.Drawing.Image)
        Me.Create_PreviewVidBtn.Location = New System.Drawing.Point(612, 479)
        Me.Create_PreviewVidBtn.Name = "Create_PreviewVidBtn"
        Me.Create_PreviewVidBtn.Size = New System.Drawing.Size(70, 52)
        Me.Create_PreviewVidBtn.TabIndex = 13
        Me.Create_PreviewVidBtn.Text = "Start Preview"
        Me.Create_PreviewVidBtn.UseVisualStyleBackColor = False
        '
        'ID_txt
        '
        Me.ID_txt.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ID_txt.Location = New System.Drawing.Point(786, 32)
        Me.ID_txt.MaxLength = 30
        Me.ID_txt.Name = "ID_txt"
        Me.ID_txt.Size = New System.Drawing.Size(257, 25)
        Me.ID_txt.TabIndex = 54
        Me.ID_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ID1
        '
        Me.ID1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ID1.AutoSize = True
        Me.ID1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID1.Location = New System.Drawing.Point(758, 36)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(25, 19)
        Me.ID1.TabIndex = 53
        Me.ID1.Text = "ID"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 19)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Presentation Title"
        '
        'Title_TextBox2
        '
        Me.Title_TextBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Title_TextBox2.Location = New System.Drawing.Point(173, 32)
        Me.Title_TextBox2.MaxLength = 60
        Me.Title_TextBox2.Name = "Title_TextBox2"
        Me.Title_TextBox2.Size = New System.Drawing.Size(576, 25)
        Me.Title_TextBox2.TabIndex = 45
        Me.Title_TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Create_NextSlideBtn
        '
        Me.Create_NextSlideBtn.BackColor = System.Drawing.Color.Transparent
        Me.Create_NextSlideBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Create_NextSlideBtn.Enabled = False
        Me.Create_NextSlideBtn.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_NextSlideBtn.Image = CType(resources.GetObject("Create_NextSlideBtn.Image"), System.Drawing.Image)
        Me.Create_NextSlideBtn.Location = New System.Drawing.Point(140, 460)
        Me.Create_NextSlideBtn.Name = "Create_NextSlideBtn"
        Me.Create_NextSlideBtn.Size = New System.Drawing.Size(148, 70)
        Me.Create_NextSlideBtn.TabIndex = 38
        Me.Create_NextSlideBtn.Text = "Next Slide"
        Me.Create_NextSlideBtn.UseVisualStyleBackColor = False
        '
        'PPTBox2
        '
        Me.PPTBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PPTBox2.BackColor = System.Drawing.Color.Transparent
        Me.PPTBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPTBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PPTBox2.Location = New System.Drawing.Point(15, 93)
        Me.PPTBox2.Name = "PPTBox2"
        Me.PPTBox2.Size = New System.Drawing.Size(477, 350)
        Me.PPTBox2.TabIndex = 34
        Me.PPTBox2.TabStop = False
        '
        'Create_RecordBtn
        '
        Me.Create_RecordBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Create_RecordBtn.BackColor = System.Drawing.Color.Transparent
        Me.Create_RecordBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Create_RecordBtn.Enabled = False
        Me.Create_RecordBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_RecordBtn.Image = CType(resources.GetObject("Create_RecordBtn.Image"), System.Drawing.Image)
        Me.Create_RecordBtn.Location = New System.Drawing.Point(614, 615)
        Me.Create_RecordBtn.Name = "Create_RecordBtn"
        Me.Create_RecordBtn.Size = New System.Drawing.Size(83, 52)
        Me.Create_RecordBtn.TabIndex = 12
        Me.Create_RecordBtn.UseVisualStyleBackColor = False
        '
        'Create_StopSavePresBtn
        '
        Me.Create_StopSavePresBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Create_StopSavePresBtn.BackColor = System.Drawing.Color.Transparent
        Me.Create_StopSavePresBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Create_StopSavePresBtn.Enabled = False
        Me.Create_StopSavePresBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_StopSavePresBtn.Image = CType(resources.GetObject("Create_StopSavePresBtn.Image"), System.Drawing.Image)
        Me.Create_StopSavePresBtn.Location = New System.Drawing.Point(698, 615)
        Me.Create_StopSavePresBtn.Name = "Create_StopSavePresBtn"
        Me.Create_StopSavePresBtn.Size = New System.Drawing.Size(71, 52)
        Me.Create_StopSavePresBtn.TabIndex = 9
        Me.Create_StopSavePresBtn.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox11.Controls.Add(Me.Create_FullScreen)
        Me.GroupBox11.Controls.Add(Me.Create_ShowPreview)
        Me.GroupBox11.Controls.Add(Me.Create_HidePreview)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(775, 481)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(188, 118)
        Me.GroupBox11.TabIndex = 70
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Recording View Mode"
        '
        'Create_FullScreen
        '
        Me.Create_FullScreen.AutoSize = True
        Me.Create_FullScreen.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_FullScreen.Location = New System.Drawing.Point(7, 91)
        Me.Create_FullScreen.Name = "Create_FullScreen"
        Me.Create_FullScreen.Size = New System.Drawing.Size(172, 21)
        Me.Create_FullScreen.TabIndex = 66
        Me.Create_FullScreen.Text = "Full Screen PPT Mode"
        Me.Create_FullScreen.UseVisualStyleBackColor = True
        '
        'Create_ShowPreview
        '
        Me.Create_ShowPreview.AutoSize = True
        Me.Create_ShowPreview.Checked = True
        Me.Create_ShowPreview.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_ShowPreview.Location = New System.Drawing.Point(7, 29)
        Me.Create_ShowPreview.Name = "Create_ShowPreview"
        Me.Create_ShowPreview.Size = New System.Drawing.Size(180, 21)
        Me.Create_ShowPreview.TabIndex = 64
        Me.Create_ShowPreview.TabStop = True
        Me.Create_ShowPreview.Text = "PPT and Show Preview"
        Me.Create_ShowPreview.UseVisualStyleBackColor = True
        '
        'Create_HidePreview
        '
        Me.Create_HidePreview.AutoSize = True
        Me.Create_HidePreview.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_HidePreview.Location = New System.Drawing.Point(7, 60)
        Me.Create_HidePreview.Name = "Create_HidePreview"
        Me.Create_HidePreview.Size = New System.Drawing.Size(172, 21)
        Me.Create_HidePreview.TabIndex = 65
        Me.Create_HidePreview.Text = "PPT and Hide Preview"
        Me.Create_HidePreview.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.GroupBox12.Controls.Add(Me.Create_OpenPPTBtn)
        Me.GroupBox12.Controls.Add(Me.Label6)
        Me.GroupBox12.Controls.Add(Me.Label7)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(584, 453)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(385, 228)
        Me.GroupBox12.TabIndex = 71
        Me.GroupBox12.TabStop = False
        '
        'Create_OpenPPTBtn
        '
        Me.Create_OpenPPTBtn.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Create_OpenPPTBtn.BackColor = System.Drawing.Color.Transparent
        Me.Create_OpenPPTBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Create_OpenPPTBtn.Enabled = False
        Me.Create_OpenPPTBtn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Create_OpenPPTBtn.Image = CType(resources.GetObject("Create_OpenPPTBtn.Image"), System.Drawing.Image)
        Me.Create_OpenPPTBtn.Location = New System.Drawing.Point(29, 94)
        Me.Create_OpenPPTBtn.Name = "Create_OpenPPTBtn"
        Me.Create_OpenPPTBtn.Size = New System.Drawing.Size(153, 52)
        Me.Create_OpenPPTBtn.TabIndex = 74
        Me.Create_OpenPPTBtn.Text = "Open PPT..."
        Me.Create_OpenPPTBtn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 22)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "2."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(1, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 22)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "3."
        '
        'Create_AxWindowsMediaPlayer
        '
        Me.Create_AxWindowsMediaPlayer.Enabled = True
        Me.Create_AxWindowsMediaPlayer.Location = New System.Drawing.Point(584, 162)
        Me.Create_AxWindowsMediaPlayer.Name = "Create_AxWindowsMediaPlayer"
        Me.Create_AxWindowsMediaPlayer.OcxState = CType(resources.GetObject("Create_AxWindowsMediaPlayer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Create_AxWindowsMediaPlayer.Size = New System.Drawing.Size(384, 281)
        Me.Create_AxWindowsMediaPlayer.TabIndex = 61
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Controls.Add(Me.CreateFromVideo_IDBox)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.CreateFromVideo_TitleBox)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.CreateFromVideo_NextSlideBtn)
        Me.TabPage6.Controls.Add(Me.CreateFromVideo_PPTBox)
        Me.TabPage6.Controls.Add(Me.CreateFromVideo_Player)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1042, 758)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Create VIP from Video"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel17.Controls.Add(Me.CreateFromVideo_TimeLabel)
        Me.Panel17.Location = New System.Drawing.Point(502, 252)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(72, 44)
        Me.Panel17.TabIndex = 77
        '
        'CreateFromVideo_TimeLabel
        '
        Me.CreateFromVideo_TimeLabel.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_TimeLabel.BackColor = System.Drawing.Color.Transparent
        Me.CreateFromVideo_TimeLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreateFromVideo_TimeLabel.Location = New System.Drawing.Point(10, 12)
        Me.CreateFromVideo_TimeLabel.Name = "CreateFromVideo_TimeLabel"
        Me.CreateFromVideo_TimeLabel.Size = New System.Drawing.Size(52, 20)
        Me.CreateFromVideo_TimeLabel.TabIndex = 0
        Me.CreateFromVideo_TimeLabel.Text = "00:00"
        Me.CreateFromVideo_TimeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CreateFromVideo_IDBox
        '
        Me.CreateFromVideo_IDBox.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.CreateFromVideo_IDBox.Location = New System.Drawing.Point(778, 32)
        Me.CreateFromVideo_IDBox.MaxLength = 30
        Me.CreateFromVideo_IDBox.Name = "CreateFromVideo_IDBox"
        Me.CreateFromVideo_IDBox.Size = New System.Drawing.Size(257, 25)
        Me.CreateFromVideo_IDBox.TabIndex = 76
        Me.CreateFromVideo_IDBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(750, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 19)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "ID"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 37)
        Me.Label19.Name = "Label19"
    End Sub

End Class
