Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        '
        'CheckBox15
        '
        Me.CheckBox15.Location = New System.Drawing.Point(118, 36)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox15.TabIndex = 11
        Me.CheckBox15.Text = "Label"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(23, 36)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox16.TabIndex = 10
        Me.CheckBox16.Text = "Chunk"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Button119
        '
        Me.Button119.Location = New System.Drawing.Point(367, 30)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(101, 27)
        Me.Button119.TabIndex = 9
        Me.Button119.Text = "Apply"
        Me.Button119.UseVisualStyleBackColor = True
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.CheckBox13)
        Me.GroupBox48.Controls.Add(Me.CheckBox11)
        Me.GroupBox48.Controls.Add(Me.CheckBox12)
        Me.GroupBox48.Controls.Add(Me.Button118)
        Me.GroupBox48.Location = New System.Drawing.Point(13, 223)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(479, 82)
        Me.GroupBox48.TabIndex = 2
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Entities"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(210, 36)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox13.TabIndex = 12
        Me.CheckBox13.Text = "Start and End"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(118, 36)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(51, 17)
        Me.CheckBox11.TabIndex = 11
        Me.CheckBox11.Text = "Label"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(23, 36)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox12.TabIndex = 10
        Me.CheckBox12.Text = "Entity"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(367, 30)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(101, 27)
        Me.Button118.TabIndex = 9
        Me.Button118.Text = "Apply"
        Me.Button118.UseVisualStyleBackColor = True
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.CheckBox9)
        Me.GroupBox47.Controls.Add(Me.CheckBox10)
        Me.GroupBox47.Controls.Add(Me.Button117)
        Me.GroupBox47.Location = New System.Drawing.Point(14, 125)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(479, 82)
        Me.GroupBox47.TabIndex = 1
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "Sentences"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(167, 37)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox9.TabIndex = 11
        Me.CheckBox9.Text = "Start and End"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(23, 37)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox10.TabIndex = 10
        Me.CheckBox10.Text = "Sentence"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(367, 31)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(101, 27)
        Me.Button117.TabIndex = 9
        Me.Button117.Text = "Apply"
        Me.Button117.UseVisualStyleBackColor = True
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.CheckBox5)
        Me.GroupBox46.Controls.Add(Me.CheckBox6)
        Me.GroupBox46.Controls.Add(Me.CheckBox7)
        Me.GroupBox46.Controls.Add(Me.CheckBox8)
        Me.GroupBox46.Controls.Add(Me.CheckBox4)
        Me.GroupBox46.Controls.Add(Me.CheckBox3)
        Me.GroupBox46.Controls.Add(Me.CheckBox2)
        Me.GroupBox46.Controls.Add(Me.CheckBox1)
        Me.GroupBox46.Controls.Add(Me.Button116)
        Me.GroupBox46.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Size = New System.Drawing.Size(479, 96)
        Me.GroupBox46.TabIndex = 0
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "Tokenization"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(278, 60)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox5.TabIndex = 14
        Me.CheckBox5.Text = "is_stop"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(193, 60)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox6.TabIndex = 13
        Me.CheckBox6.Text = "Shape"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(108, 60)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(44, 17)
        Me.CheckBox7.TabIndex = 12
        Me.CheckBox7.Text = "Tag"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(23, 60)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox8.TabIndex = 11
        Me.CheckBox8.Text = "Lemma"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(278, 26)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "is_alpha"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(193, 26)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Dep"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(108, 26)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(46, 17)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "POS"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(23, 26)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "Text"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(367, 38)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(101, 27)
        Me.Button116.TabIndex = 6
        Me.Button116.Text = "Apply"
        Me.Button116.UseVisualStyleBackColor = True
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.GroupBox54)
        Me.TabPage29.Controls.Add(Me.GroupBox53)
        Me.TabPage29.Controls.Add(Me.GroupBox52)
        Me.TabPage29.Controls.Add(Me.GroupBox51)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage29.Size = New System.Drawing.Size(505, 516)
        Me.TabPage29.TabIndex = 6
        Me.TabPage29.Text = "Tools"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.Button127)
        Me.GroupBox54.Controls.Add(Me.Button126)
        Me.GroupBox54.Controls.Add(Me.Button125)
        Me.GroupBox54.Location = New System.Drawing.Point(7, 381)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(490, 105)
        Me.GroupBox54.TabIndex = 3
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Vader Analysis"
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(334, 40)
        Me.Button127.Name = "Button127"
        Me.Button127.Size = New System.Drawing.Size(129, 36)
        Me.Button127.TabIndex = 3
        Me.Button127.Text = "Sentimental Analysis"
        Me.Button127.UseVisualStyleBackColor = True
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(179, 40)
        Me.Button126.Name = "Button126"
        Me.Button126.Size = New System.Drawing.Size(129, 36)
        Me.Button126.TabIndex = 2
        Me.Button126.Text = "Similarity"
        Me.Button126.UseVisualStyleBackColor = True
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(24, 40)
        Me.Button125.Name = "Button125"
        Me.Button125.Size = New System.Drawing.Size(129, 36)
        Me.Button125.TabIndex = 1
        Me.Button125.Text = "Vector"
        Me.Button125.UseVisualStyleBackColor = True
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.Button124)
        Me.GroupBox53.Location = New System.Drawing.Point(7, 258)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(490, 105)
        Me.GroupBox53.TabIndex = 2
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Count Vectorizer"
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(146, 41)
        Me.Button124.Name = "Button124"
        Me.Button124.Size = New System.Drawing.Size(180, 36)
        Me.Button124.TabIndex = 1
        Me.Button124.Text = "Count Vectorizer"
        Me.Button124.UseVisualStyleBackColor = True
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.Button123)
        Me.GroupBox52.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(490, 105)
        Me.GroupBox52.TabIndex = 1
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Stop Words"
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(146, 41)
        Me.Button123.Name = "Button123"
        Me.Button123.Size = New System.Drawing.Size(180, 36)
        Me.Button123.TabIndex = 1
        Me.Button123.Text = "Stop Words"
        Me.Button123.UseVisualStyleBackColor = True
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.Button122)
        Me.GroupBox51.Controls.Add(Me.Button121)
        Me.GroupBox51.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(490, 105)
        Me.GroupBox51.TabIndex = 0
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Matches"
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(279, 37)
        Me.Button122.Name = "Button122"
        Me.Button122.Size = New System.Drawing.Size(124, 36)
        Me.Button122.TabIndex = 1
        Me.Button122.Text = "Phrase Matcher"
        Me.Button122.UseVisualStyleBackColor = True
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(58, 37)
        Me.Button121.Name = "Button121"
        Me.Button121.Size = New System.Drawing.Size(124, 36)
        Me.Button121.TabIndex = 0
        Me.Button121.Text = "Matcher"
        Me.Button121.UseVisualStyleBackColor = True
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.GroupBox56)
        Me.TabPage26.Controls.Add(Me.GroupBox55)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(505, 516)
        Me.TabPage26.TabIndex = 3
        Me.TabPage26.Text = "LDA"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.TextBox6)
        Me.GroupBox56.Controls.Add(Me.Label85)
        Me.GroupBox56.Controls.Add(Me.TextBox7)
        Me.GroupBox56.Controls.Add(Me.Label86)
        Me.GroupBox56.Controls.Add(Me.TextBox8)
        Me.GroupBox56.Controls.Add(Me.Label87)
        Me.GroupBox56.Controls.Add(Me.TextBox9)
        Me.GroupBox56.Controls.Add(Me.Label88)
        Me.GroupBox56.Controls.Add(Me.Button128)
        Me.GroupBox56.Controls.Add(Me.TextBox10)
        Me.GroupBox56.Controls.Add(Me.Label89)
        Me.GroupBox56.Location = New System.Drawing.Point(14, 280)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(476, 200)
        Me.GroupBox56.TabIndex = 2
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "NonNegative Matrix Factorization "
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(326, 78)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(45, 20)
        Me.TextBox6.TabIndex = 15
        Me.TextBox6.Text = "5"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(249, 82)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(67, 13)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Components"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(175, 78)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(45, 20)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "0.1"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(130, 82)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(39, 13)
        Me.Label86.TabIndex = 12
        Me.Label86.Text = "Min_df"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(68, 78)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(45, 20)
        Me.TextBox8.TabIndex = 11
        Me.TextBox8.Text = "0.9"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 82)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(43, 13)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "Max_df"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(326, 33)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(129, 20)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.Text = "articles"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(254, 37)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(42, 13)
        Me.Label88.TabIndex = 8
        Me.Label88.Text = "Column"
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(239, 120)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(216, 57)
        Me.Button128.TabIndex = 6
        Me.Button128.Text = "Apply NMF"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(68, 33)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(152, 20)
        Me.TextBox10.TabIndex = 2
        Me.TextBox10.Text = "data.csv"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 37)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(53, 13)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "File Name"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.TextBox5)
        Me.GroupBox55.Controls.Add(Me.Label84)
        Me.GroupBox55.Controls.Add(Me.TextBox4)
        Me.GroupBox55.Controls.Add(Me.Label83)
        Me.GroupBox55.Controls.Add(Me.TextBox1)
        Me.GroupBox55.Controls.Add(Me.Label80)
        Me.GroupBox55.Controls.Add(Me.TextBox3)
        Me.GroupBox55.Controls.Add(Me.Label82)
        Me.GroupBox55.Controls.Add(Me.Button129)
        Me.GroupBox55.Controls.Add(Me.TextBox2)
        Me.GroupBox55.Controls.Add(Me.Label81)
        Me.GroupBox55.Location = New System.Drawing.Point(14, 25)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(476, 200)
        Me.GroupBox55.TabIndex = 1
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "Latent Dirichlet Allocation"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(326, 78)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(45, 20)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.Text = "5"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(249, 82)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(67, 13)
        Me.Label84.TabIndex = 14
        Me.Label84.Text = "Components"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(175, 78)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(45, 20)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.Text = "0.1"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(130, 82)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(39, 13)
        Me.Label83.TabIndex = 12
        Me.Label83.Text = "Min_df"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(68, 78)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 11
        Me.TextBox1.Text = "0.9"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(6, 82)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(43, 13)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Max_df"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(326, 33)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(129, 20)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = "articles"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(254, 37)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(42, 13)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "Column"
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(239, 120)
        Me.Button129.Name = "Button129"
        Me.Button129.Size = New System.Drawing.Size(216, 57)
        Me.Button129.TabIndex = 6
        Me.Button129.Text = "Apply LDA"
        Me.Button129.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(68, 33)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(152, 20)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.Text = "data.csv"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 37)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(53, 13)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "File Name"
        '
        'TabPage31
        '
        Me.TabPage31.Controls.Add(Me.GroupBox66)
        Me.TabPage31.Controls.Add(Me.TKFinishCmd)
        Me.TabPage31.Controls.Add(Me.GroupBox60)
        Me.TabPage31.Controls.Add(Me.GroupBox61)
        Me.TabPage31.Location = New System.Drawing.Point(4, 22)
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage31.Size = New System.Drawing.Size(525, 551)
        Me.TabPage31.TabIndex = 9
        Me.TabPage31.Text = "Tkinter"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.GroupBox59)
        Me.GroupBox66.Controls.Add(Me.GroupBox67)
        Me.GroupBox66.Controls.Add(Me.GroupBox65)
        Me.GroupBox66.Enabled = False
        Me.GroupBox66.Location = New System.Drawing.Point(99, 68)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(423, 241)
        Me.GroupBox66.TabIndex = 11
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "Add Item"
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.TKGridLBL)
        Me.GroupBox59.Controls.Add(Me.TKGridXTXT)
        Me.GroupBox59.Controls.Add(Me.Label102)
        Me.GroupBox59.Controls.Add(Me.Label103)
        Me.GroupBox59.Controls.Add(Me.TKPadYTXT)
        Me.GroupBox59.Controls.Add(Me.TKPadXTXT)
        Me.GroupBox59.Controls.Add(Me.TKGridCMD)
        Me.GroupBox59.Controls.Add(Me.TKGridYTXT)
        Me.GroupBox59.Location = New System.Drawing.Point(5, 151)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Size = New System.Drawing.Size(412, 54)
        Me.GroupBox59.TabIndex = 12
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Grid"
        '
        'TKGridLBL
        '
        Me.TKGridLBL.AutoSize = True
        Me.TKGridLBL.ForeColor = System.Drawing.Color.Red
        Me.TKGridLBL.Location = New System.Drawing.Point(197, 24)
        Me.TKGridLBL.Name = "TKGridLBL"
        Me.TKGridLBL.Size = New System.Drawing.Size(61, 13)
        Me.TKGridLBL.TabIndex = 40
        Me.TKGridLBL.Text = "Grid Item : "
        '
        'TKGridXTXT
        '
        Me.TKGridXTXT.Location = New System.Drawing.Point(51, 20)
        Me.TKGridXTXT.Name = "TKGridXTXT"
        Me.TKGridXTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKGridXTXT.TabIndex = 32
        Me.TKGridXTXT.Text = "3"
        Me.TKGridXTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(4, 24)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(65, 13)
        Me.Label102.TabIndex = 10
        Me.Label102.Text = "Grid Dim"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(112, 24)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(25, 13)
        Me.Label103.TabIndex = 9
        Me.Label103.Text = "Pad"
        '
        'TKPadYTXT
        '
        Me.TKPadYTXT.Location = New System.Drawing.Point(164, 20)
        Me.TKPadYTXT.Name = "TKPadYTXT"
        Me.TKPadYTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKPadYTXT.TabIndex = 35
        Me.TKPadYTXT.Text = "10"
        Me.TKPadYTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKPadXTXT
        '
        Me.TKPadXTXT.Location = New System.Drawing.Point(137, 20)
        Me.TKPadXTXT.Name = "TKPadXTXT"
        Me.TKPadXTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKPadXTXT.TabIndex = 34
        Me.TKPadXTXT.Text = "10"
        Me.TKPadXTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKGridCMD
        '
        Me.TKGridCMD.Location = New System.Drawing.Point(309, 17)
        Me.TKGridCMD.Name = "TKGridCMD"
        Me.TKGridCMD.Size = New System.Drawing.Size(94, 27)
        Me.TKGridCMD.TabIndex = 39
        Me.TKGridCMD.Text = "Add"
        Me.TKGridCMD.UseVisualStyleBackColor = True
        '
        'TKGridYTXT
        '
        Me.TKGridYTXT.Location = New System.Drawing.Point(77, 20)
        Me.TKGridYTXT.Name = "TKGridYTXT"
        Me.TKGridYTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKGridYTXT.TabIndex = 33
        Me.TKGridYTXT.Text = "3"
        Me.TKGridYTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.TKImageO)
        Me.GroupBox67.Controls.Add(Me.TKOptionO)
        Me.GroupBox67.Controls.Add(Me.TKCheckO)
        Me.GroupBox67.Controls.Add(Me.TKScrollO)
        Me.GroupBox67.Controls.Add(Me.TKComboO)
        Me.GroupBox67.Controls.Add(Me.TKListO)
        Me.GroupBox67.Controls.Add(Me.TKTexO)
        Me.GroupBox67.Controls.Add(Me.TKLabO)
        Me.GroupBox67.Controls.Add(Me.TKButO)
        Me.GroupBox67.Controls.Add(Me.TKFrameO)
        Me.GroupBox67.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(412, 71)
        Me.GroupBox67.TabIndex = 11
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "Tools"
        '
        'TKImageO
        '
        Me.TKImageO.AutoSize = True
        Me.TKImageO.Location = New System.Drawing.Point(224, 42)
        Me.TKImageO.Name = "TKImageO"
        Me.TKImageO.Size = New System.Drawing.Size(55, 17)
        Me.TKImageO.TabIndex = 9
        Me.TKImageO.Text = "Image"
        Me.TKImageO.UseVisualStyleBackColor = True
        '
        'TKOptionO
        '
        Me.TKOptionO.AutoSize = True
        Me.TKOptionO.Location = New System.Drawing.Point(156, 42)
        Me.TKOptionO.Name = "TKOptionO"
        Me.TKOptionO.Size = New System.Drawing.Size(57, 17)
        Me.TKOptionO.TabIndex = 8
        Me.TKOptionO.Text = "Option"
        Me.TKOptionO.UseVisualStyleBackColor = True
        '
        'TKCheckO
        '
        Me.TKCheckO.AutoSize = True
        Me.TKCheckO.Location = New System.Drawing.Point(81, 42)
        Me.TKCheckO.Name = "TKCheckO"
        Me.TKCheckO.Size = New System.Drawing.Size(54, 17)
        Me.TKCheckO.TabIndex = 7
        Me.TKCheckO.Text = "Check"
        Me.TKCheckO.UseVisualStyleBackColor = True
        '
        'TKScrollO
        '
        Me.TKScrollO.AutoSize = True
        Me.TKScrollO.Location = New System.Drawing.Point(8, 42)
        Me.TKScrollO.Name = "TKScrollO"
        Me.TKScrollO.Size = New System.Drawing.Size(50, 17)
        Me.TKScrollO.TabIndex = 6
        Me.TKScrollO.Text = "Scroll"
        Me.TKScrollO.UseVisualStyleBackColor = True
        '
        'TKComboO
        '
        Me.TKComboO.AutoSize = True
        Me.TKComboO.Location = New System.Drawing.Point(348, 19)
        Me.TKComboO.Name = "TKComboO"
        Me.TKComboO.Size = New System.Drawing.Size(58, 17)
        Me.TKComboO.TabIndex = 5
        Me.TKComboO.Text = "Combo"
        Me.TKComboO.UseVisualStyleBackColor = True
        '
        'TKListO
        '
        Me.TKListO.AutoSize = True
        Me.TKListO.Location = New System.Drawing.Point(289, 19)
        Me.TKListO.Name = "TKListO"
        Me.TKListO.Size = New System.Drawing.Size(41, 17)
        Me.TKListO.TabIndex = 4
        Me.TKListO.Text = "List"
        Me.TKListO.UseVisualStyleBackColor = True
        '
        'TKTexO
        '
        Me.TKTexO.AutoSize = True
        Me.TKTexO.Location = New System.Drawing.Point(224, 19)
        Me.TKTexO.Name = "TKTexO"
        Me.TKTexO.Size = New System.Drawing.Size(47, 17)
        Me.TKTexO.TabIndex = 3
        Me.TKTexO.Text = "Text"
        Me.TKTexO.UseVisualStyleBackColor = True
        '
        'TKLabO
        '
        Me.TKLabO.AutoSize = True
        Me.TKLabO.Location = New System.Drawing.Point(156, 19)
        Me.TKLabO.Name = "TKLabO"
        Me.TKLabO.Size = New System.Drawing.Size(50, 17)
        Me.TKLabO.TabIndex = 2
        Me.TKLabO.Text = "Label"
        Me.TKLabO.UseVisualStyleBackColor = True
        '
        'TKButO
        '
        Me.TKButO.AutoSize = True
        Me.TKButO.Location = New System.Drawing.Point(81, 19)
        Me.TKButO.Name = "TKButO"
        Me.TKButO.Size = New System.Drawing.Size(57, 17)
        Me.TKButO.TabIndex = 1
        Me.TKButO.Text = "Button"
        Me.TKButO.UseVisualStyleBackColor = True
        '
        'TKFrameO
        '
        Me.TKFrameO.AutoSize = True
        Me.TKFrameO.Checked = True
        Me.TKFrameO.Location = New System.Drawing.Point(8, 19)
        Me.TKFrameO.Name = "TKFrameO"
        Me.TKFrameO.Size = New System.Drawing.Size(55, 17)
        Me.TKFrameO.TabIndex = 0
        Me.TKFrameO.TabStop = True
        Me.TKFrameO.Text = "Frame"
        Me.TKFrameO.UseVisualStyleBackColor = True
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.TKWTXT)
        Me.GroupBox65.Controls.Add(Me.TKDelCmd)
        Me.GroupBox65.Controls.Add(Me.Label114)
        Me.GroupBox65.Controls.Add(Me.Label115)
        Me.GroupBox65.Controls.Add(Me.TKYTXT)
        Me.GroupBox65.Controls.Add(Me.TKXTXT)
        Me.GroupBox65.Controls.Add(Me.TKAddCmd)
        Me.GroupBox65.Controls.Add(Me.TKNameTXT)
        Me.GroupBox65.Controls.Add(Me.Label116)
        Me.GroupBox65.Controls.Add(Me.TKHTXT)
        Me.GroupBox65.Controls.Add(Me.TKShowCmd)
        Me.GroupBox65.Location = New System.Drawing.Point(6, 94)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Size = New System.Drawing.Size(412, 54)
        Me.GroupBox65.TabIndex = 10
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = "Parameters"
        '
        'TKWTXT
        '
        Me.TKWTXT.Location = New System.Drawing.Point(28, 20)
        Me.TKWTXT.Name = "TKWTXT"
        Me.TKWTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKWTXT.TabIndex = 32
        Me.TKWTXT.Text = "50"
        Me.TKWTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKDelCmd
        '
        Me.TKDelCmd.Location = New System.Drawing.Point(320, 17)
        Me.TKDelCmd.Name = "TKDelCmd"
        Me.TKDelCmd.Size = New System.Drawing.Size(41, 27)
        Me.TKDelCmd.TabIndex = 38
        Me.TKDelCmd.Text = "Del"
        Me.TKDelCmd.UseVisualStyleBackColor = True
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(3, 24)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(26, 13)
        Me.Label114.TabIndex = 10
        Me.Label114.Text = "Size"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(87, 24)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(23, 13)
        Me.Label115.TabIndex = 9
        Me.Label115.Text = "Loc"
        '
        'TKYTXT
        '
        Me.TKYTXT.Location = New System.Drawing.Point(139, 20)
        Me.TKYTXT.Name = "TKYTXT"
        Me.TKYTXT.Size = New System.Drawing.Size(28, 20)
        Me.TKYTXT.TabIndex = 35
        Me.TKYTXT.Text = "10"
        Me.TKYTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKXTXT
        '
        Me.TKXTXT.Location = New System.Drawing.Point(112, 20)
        Me.TKXTXT.Name = "TKXTXT"
        Me.TKXTXT.Size = New System.Drawing.Size(24, 20)
        Me.TKXTXT.TabIndex = 34
        Me.TKXTXT.Text = "10"
        Me.TKXTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKAddCmd
        '
        Me.TKAddCmd.Location = New System.Drawing.Point(361, 17)
        Me.TKAddCmd.Name = "TKAddCmd"
        Me.TKAddCmd.Size = New System.Drawing.Size(41, 27)
        Me.TKAddCmd.TabIndex = 39
        Me.TKAddCmd.Text = "Add"
        Me.TKAddCmd.UseVisualStyleBackColor = True
        '
        'TKNameTXT
        '
        Me.TKNameTXT.Location = New System.Drawing.Point(215, 20)
        Me.TKNameTXT.Name = "TKNameTXT"
        Me.TKNameTXT.Size = New System.Drawing.Size(62, 20)
        Me.TKNameTXT.TabIndex = 36
        Me.TKNameTXT.Text = "Frame"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(180, 24)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(34, 13)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "Name"
        '
        'TKHTXT
        '
        Me.TKHTXT.Location = New System.Drawing.Point(54, 20)
        Me.TKHTXT.Name = "TKHTXT"
        Me.TKHTXT.Size = New System.Drawing.Size(28, 20)
        Me.TKHTXT.TabIndex = 33
        Me.TKHTXT.Text = "20"
        Me.TKHTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKShowCmd
        '
        Me.TKShowCmd.Location = New System.Drawing.Point(279, 17)
        Me.TKShowCmd.Name = "TKShowCmd"
        Me.TKShowCmd.Size = New System.Drawing.Size(41, 27)
        Me.TKShowCmd.TabIndex = 37
        Me.TKShowCmd.Text = "Show"
        Me.TKShowCmd.UseVisualStyleBackColor = True
        '
        'TKFinishCmd
        '
        Me.TKFinishCmd.Location = New System.Drawing.Point(428, 512)
        Me.TKFinishCmd.Name = "TKFinishCmd"
        Me.TKFinishCmd.Size = New System.Drawing.Size(86, 33)
        Me.TKFinishCmd.TabIndex = 5
        Me.TKFinishCmd.Text = "Finish"
        Me.TKFinishCmd.UseVisualStyleBackColor = True
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.TKItemsLst)
        Me.GroupBox60.Enabled = False
        Me.GroupBox60.Location = New System.Drawing.Point(6, 67)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Size = New System.Drawing.Size(87, 478)
        Me.GroupBox60.TabIndex = 4
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Items"
        '
        'TKItemsLst
        '
        Me.TKItemsLst.FormattingEnabled = True
        Me.TKItemsLst.Location = New System.Drawing.Point(6, 17)
        Me.TKItemsLst.Name = "TKItemsLst"
        Me.TKItemsLst.Size = New System.Drawing.Size(72, 446)
        Me.TKItemsLst.TabIndex = 7
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.TKFormAdd)
        Me.GroupBox61.Controls.Add(Me.TKFormTitleTxt)
        Me.GroupBox61.Controls.Add(Me.Label101)
        Me.GroupBox61.Controls.Add(Me.TKFormCHK)
        Me.GroupBox61.Controls.Add(Me.TKFormHTXT)
        Me.GroupBox61.Controls.Add(Me.TKFormWTXT)
        Me.GroupBox61.Controls.Add(Me.TKFormCmd)
        Me.GroupBox61.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Size = New System.Drawing.Size(513, 55)
        Me.GroupBox61.TabIndex = 2
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = "Form"
        '
        'TKFormAdd
        '
        Me.TKFormAdd.Location = New System.Drawing.Point(453, 16)
        Me.TKFormAdd.Name = "TKFormAdd"
        Me.TKFormAdd.Size = New System.Drawing.Size(55, 27)
        Me.TKFormAdd.TabIndex = 6
        Me.TKFormAdd.Text = "Add"
        Me.TKFormAdd.UseVisualStyleBackColor = True
        '
        'TKFormTitleTxt
        '
        Me.TKFormTitleTxt.Location = New System.Drawing.Point(276, 19)
        Me.TKFormTitleTxt.Name = "TKFormTitleTxt"
        Me.TKFormTitleTxt.Size = New System.Drawing.Size(109, 20)
        Me.TKFormTitleTxt.TabIndex = 4
        Me.TKFormTitleTxt.Text = "My Program"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(224, 23)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(44, 13)
        Me.Label101.TabIndex = 4
        Me.Label101.Text = "Name : "
        '
        'TKFormCHK
        '
        Me.TKFormCHK.AutoSize = True
        Me.TKFormCHK.Checked = True
        Me.TKFormCHK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TKFormCHK.Location = New System.Drawing.Point(102, 21)
        Me.TKFormCHK.Name = "TKFormCHK"
        Me.TKFormCHK.Size = New System.Drawing.Size(95, 17)
        Me.TKFormCHK.TabIndex = 3
        Me.TKFormCHK.Text = "Center Screen"
        Me.TKFormCHK.UseVisualStyleBackColor = True
        '
        'TKFormHTXT
        '
        Me.TKFormHTXT.Location = New System.Drawing.Point(56, 19)
        Me.TKFormHTXT.Name = "TKFormHTXT"
        Me.TKFormHTXT.Size = New System.Drawing.Size(35, 20)
        Me.TKFormHTXT.TabIndex = 2
        Me.TKFormHTXT.Text = "600"
        Me.TKFormHTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKFormWTXT
        '
        Me.TKFormWTXT.Location = New System.Drawing.Point(15, 19)
        Me.TKFormWTXT.Name = "TKFormWTXT"
        Me.TKFormWTXT.Size = New System.Drawing.Size(35, 20)
        Me.TKFormWTXT.TabIndex = 1
        Me.TKFormWTXT.Text = "800"
        Me.TKFormWTXT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TKFormCmd
        '
        Me.TKFormCmd.Location = New System.Drawing.Point(394, 16)
        Me.TKFormCmd.Name = "TKFormCmd"
        Me.TKFormCmd.Size = New System.Drawing.Size(55, 27)
        Me.TKFormCmd.TabIndex = 5
        Me.TKFormCmd.Text = "Show"
        Me.TKFormCmd.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.detchk)
        Me.GroupBox4.Controls.Add(Me.libtxt)
        Me.GroupBox4.Controls.Add(Me.deletecmd)
        Me.GroupBox4.Controls.Add(Me.codetxt)
        Me.GroupBox4.Location = New System.Drawing.Point(551, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(609, 584)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Code"
        '
        'detchk
        '
        Me.detchk.AutoSize = True
        Me.detchk.Location = New System.Drawing.Point(121, 558)
        Me.detchk.Name = "detchk"
        Me.detchk.Size = New System.Drawing.Size(99, 17)
        Me.detchk.TabIndex = 8
        Me.detchk.Text = "Include Details "
        Me.detchk.UseVisualStyleBackColor = True
        '
        'libtxt
        '
        Me.libtxt.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.libtxt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.libtxt.Location = New System.Drawing.Point(13, 18)
        Me.libtxt.Multiline = True
        Me.libtxt.Name = "libtxt"
        Me.libtxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.libtxt.Size = New System.Drawing.Size(585, 127)
        Me.libtxt.TabIndex = 6
        Me.libtxt.Text = "# Import Libraries"
        '
        'deletecmd
        '
        Me.deletecmd.Location = New System.Drawing.Point(14, 550)
        Me.deletecmd.Name = "deletecmd"
        Me.deletecmd.Size = New System.Drawing.Size(101, 27)
        Me.deletecmd.TabIndex = 5
        Me.deletecmd.Text = "Delete"
        Me.deletecmd.UseVisualStyleBackColor = True
        '
        'codetxt
        '
        Me.codetxt.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codetxt.ForeColor = System.Drawing.Color.DimGray
        Me.codetxt.Location = New System.Drawing.Point(14, 150)
        Me.codetxt.Multiline = True
        Me.codetxt.Name = "codetxt"
        Me.codetxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.codetxt.Size = New System.Drawing.Size(585, 397)
        Me.codetxt.TabIndex = 0
        Me.codetxt.Text = "#----------------------------------------------------"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1160, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.lbl)
        Me.TabPage2.Controls.Add(Me.TabControl1)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.ForeColor = System.Drawing.Color.Navy
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1166, 596)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Code Dictionary"
        '
        'lbl
        '
        Me.lbl.ForeColor = System.Drawing.Color.DarkRed
        Me.lbl.Location = New System.Drawing.Point(365, 6)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(69, 13)
        Me.lbl.TabIndex = 15
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Location = New System.Drawing.Point(15, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(428, 585)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.Label17)
        Me.TabPage11.Controls.Add(Me.Itemlst)
        Me.TabPage11.Controls.Add(Me.Label16)
        Me.TabPage11.Controls.Add(Me.Sectorlst)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(420, 559)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Dictionary"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.DarkRed
        Me.Label17.Location = New System.Drawing.Point(169, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Item"
        '
        'Itemlst
        '
        Me.Itemlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Itemlst.ForeColor = System.Drawing.Color.DimGray
        Me.Itemlst.FormattingEnabled = True
        Me.Itemlst.ItemHeight = 16
        Me.Itemlst.Location = New System.Drawing.Point(167, 23)
        Me.Itemlst.Name = "Itemlst"
        Me.Itemlst.Size = New System.Drawing.Size(241, 532)
        Me.Itemlst.Sorted = True
        Me.Itemlst.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.DarkRed
        Me.Label16.Location = New System.Drawing.Point(6, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Sector"
        '
        'Sectorlst
        '
        Me.Sectorlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sectorlst.ForeColor = System.Drawing.Color.DimGray
        Me.Sectorlst.FormattingEnabled = True
        Me.Sectorlst.ItemHeight = 16
        Me.Sectorlst.Location = New System.Drawing.Point(5, 23)
        Me.Sectorlst.Name = "Sectorlst"
        Me.Sectorlst.Size = New System.Drawing.Size(154, 532)
        Me.Sectorlst.Sorted = True
        Me.Sectorlst.TabIndex = 10
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.Searchlst)
        Me.TabPage12.Controls.Add(Me.searchcmd)
        Me.TabPage12.Controls.Add(Me.chk)
        Me.TabPage12.Controls.Add(Me.stxt)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(420, 559)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Search"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'Searchlst
        '
        Me.Searchlst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Searchlst.ForeColor = System.Drawing.Color.DimGray
        Me.Searchlst.FormattingEnabled = True
        Me.Searchlst.ItemHeight = 16
        Me.Searchlst.Location = New System.Drawing.Point(8, 40)
        Me.Searchlst.Name = "Searchlst"
        Me.Searchlst.Size = New System.Drawing.Size(406, 516)
        Me.Searchlst.TabIndex = 14
        '
        'searchcmd
        '
        Me.searchcmd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.searchcmd.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.searchcmd.FlatAppearance.BorderSize = 3
        Me.searchcmd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.searchcmd.Location = New System.Drawing.Point(317, 8)
        Me.searchcmd.Name = "searchcmd"
        Me.searchcmd.Size = New System.Drawing.Size(95, 22)
        Me.searchcmd.TabIndex = 13
        Me.searchcmd.Text = "Search"
        Me.searchcmd.UseVisualStyleBackColor = False
        '
        'chk
        '
        Me.chk.AutoSize = True
        Me.chk.Checked = True
        Me.chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk.Location = New System.Drawing.Point(260, 11)
        Me.chk.Name = "chk"
        Me.chk.Size = New System.Drawing.Size(51, 17)
        Me.chk.TabIndex = 12
        Me.chk.Text = "Deep"
        Me.chk.UseVisualStyleBackColor = True
        '
        'stxt
        '
        Me.stxt.ForeColor = System.Drawing.Color.DimGray
        Me.stxt.Location = New System.Drawing.Point(8, 9)
        Me.stxt.Name = "stxt"
        Me.stxt.Size = New System.Drawing.Size(243, 20)
        Me.stxt.TabIndex = 11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pic)
        Me.GroupBox2.Controls.Add(Me.ctxt)
        Me.GroupBox2.Location = New System.Drawing.Point(456, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(704, 582)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'pic
        '
        Me.pic.BackColor = System.Drawing.Color.White
        Me.pic.Location = New System.Drawing.Point(461, 371)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(217, 201)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pic.TabIndex = 6
        Me.pic.TabStop = False
        '
        'ctxt
        '
        Me.ctxt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ctxt.Font = New System.Drawing.Font("Lucida Console", 10.0!)
        Me.ctxt.ForeColor = System.Drawing.Color.DimGray
        Me.ctxt.Location = New System.Drawing.Point(8, 19)
        Me.ctxt.Multiline = True
        Me.ctxt.Name = "ctxt"
        Me.ctxt.ReadOnly = True
        Me.ctxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ctxt.Size = New System.Drawing.Size(690, 556)
        Me.ctxt.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox30)
        Me.TabPage1.Controls.Add(Me.GroupBox29)
        Me.TabPage1.Controls.Add(Me.GroupBox28)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1166, 596)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Projects"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ll2)
        Me.GroupBox30.Controls.Add(Me.ll1)
        Me.GroupBox30.Controls.Add(Me.ProjLst)
        Me.GroupBox30.Controls.Add(Me.Button82)
        Me.GroupBox30.Controls.Add(Me.projectssearch)
        Me.GroupBox30.Location = New System.Drawing.Point(12, 382)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(233, 207)
        Me.GroupBox30.TabIndex = 2
        Me.GroupBox30.TabStop = False
        '
        'll2
        '
        Me.ll2.ForeColor = System.Drawing.Color.Brown
        Me.ll2.Location = New System.Drawing.Point(111, 182)
        Me.ll2.Name = "ll2"
        Me.ll2.Size = New System.Drawing.Size(109, 16)
        Me.ll2.TabIndex = 14
        '
        'll1
        '
        Me.ll1.ForeColor = System.Drawing.Color.Green
        Me.ll1.Location = New System.Drawing.Point(9, 182)
        Me.ll1.Name = "ll1"
        Me.ll1.Size = New System.Drawing.Size(99, 16)
        Me.ll1.TabIndex = 13
        '
        'ProjLst
        '
        Me.ProjLst.FormattingEnabled = True
        Me.ProjLst.Location = New System.Drawing.Point(7, 46)
        Me.ProjLst.Name = "ProjLst"
        Me.ProjLst.Size = New System.Drawing.Size(216, 134)
        Me.ProjLst.Sorted = True
        Me.ProjLst.TabIndex = 12
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(182, 18)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(41, 21)
        Me.Button82.TabIndex = 11
        Me.Button82.Text = "-->"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'projectssearch
        '
        Me.projectssearch.Location = New System.Drawing.Point(6, 18)
        Me.projectssearch.Name = "projectssearch"
        Me.projectssearch.Size = New System.Drawing.Size(170, 20)
        Me.projectssearch.TabIndex = 10
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.pleasewaitcmd)
        Me.GroupBox29.Controls.Add(Me.linestxt)
        Me.GroupBox29.Controls.Add(Me.Button81)
        Me.GroupBox29.Controls.Add(Me.Button80)
        Me.GroupBox29.Controls.Add(Me.projectstxt)
        Me.GroupBox29.Location = New System.Drawing.Point(254, 10)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(900, 579)
        Me.GroupBox29.TabIndex = 1
        Me.GroupBox29.TabStop = False
        '
        'pleasewaitcmd
        '
        Me.pleasewaitcmd.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pleasewaitcmd.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.pleasewaitcmd.Location = New System.Drawing.Point(271, 232)
        Me.pleasewaitcmd.Name = "pleasewaitcmd"
        Me.pleasewaitcmd.Size = New System.Drawing.Size(287, 52)
        Me.pleasewaitcmd.TabIndex = 10
        Me.pleasewaitcmd.Text = "Please Wait !!"
        Me.pleasewaitcmd.UseVisualStyleBackColor = True
        Me.pleasewaitcmd.Visible = False
        '
        'linestxt
        '
        Me.linestxt.ForeColor = System.Drawing.Color.Green
        Me.linestxt.Location = New System.Drawing.Point(719, 545)
        Me.linestxt.Name = "linestxt"
        Me.linestxt.Size = New System.Drawing.Size(63, 12)
        Me.linestxt.TabIndex = 9
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(9, 537)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(100, 28)
        Me.Button81.TabIndex = 7
        Me.Button81.Text = "Delete"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(789, 537)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(100, 28)
        Me.Button80.TabIndex = 6
        Me.Button80.Text = "Browse"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'projectstxt
        '
        Me.projectstxt.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.projectstxt.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.projectstxt.ForeColor = System.Drawing.Color.DimGray
        Me.projectstxt.Location = New System.Drawing.Point(9, 15)
        Me.projectstxt.Multiline = True
        Me.projectstxt.Name = "projectstxt"
        Me.projectstxt.ReadOnly = True
        Me.projectstxt.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.projectstxt.Size = New System.Drawing.Size(882, 516)
        Me.projectstxt.TabIndex = 1
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Nodelbl)
        Me.GroupBox28.Controls.Add(Me.projlbl)
        Me.GroupBox28.Controls.Add(Me.Tree)
        Me.GroupBox28.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(233, 372)
        Me.GroupBox28.TabIndex = 0
        Me.GroupBox28.TabStop = False
        '
        'Nodelbl
        '
        Me.Nodelbl.ForeColor = System.Drawing.Color.Green
        Me.Nodelbl.Location = New System.Drawing.Point(9, 27)
        Me.Nodelbl.Name = "Nodelbl"
        Me.Nodelbl.Size = New System.Drawing.Size(209, 12)
        Me.Nodelbl.TabIndex = 8
        '
        'projlbl
        '
        Me.projlbl.ForeColor = System.Drawing.Color.DarkRed
        Me.projlbl.Location = New System.Drawing.Point(9, 9)
        Me.projlbl.Name = "projlbl"
        Me.projlbl.Size = New System.Drawing.Size(209, 12)
        Me.projlbl.TabIndex = 7
        Me.projlbl.Text = "Found"
        '
        'Tree
        '
        Me.Tree.Location = New System.Drawing.Point(6, 43)
        Me.Tree.Name = "Tree"
        Me.Tree.Size = New System.Drawing.Size(218, 320)
        Me.Tree.TabIndex = 2
        '
        'endcmd
        '
        Me.endcmd.Location = New System.Drawing.Point(1100, 640)
        Me.endcmd.Name = "endcmd"
        Me.endcmd.Size = New System.Drawing.Size(86, 33)
        Me.endcmd.TabIndex = 3
        Me.endcmd.Text = "Exit"
        Me.endcmd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Green
        Me.Label1.Location = New System.Drawing.Point(1115, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 4
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(12, 640)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(86, 33)
        Me.Button83.TabIndex = 5
        Me.Button83.Text = "About"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(1029, 9)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = " "
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 676)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.endcmd)
        Me.Controls.Add(Me.Projects)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Machine Learning Helper"
        Me.Projects.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.TabPage22.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox58.PerformLayout()
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox57.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.TabPage24.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox50.PerformLayout()
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox49.PerformLayout()
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox48.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox51.ResumeLayout(False)
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox56.PerformLayout()
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox55.PerformLayout()
        Me.TabPage31.ResumeLayout(False)
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox59.PerformLayout()
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox67.PerformLayout()
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox65.PerformLayout()
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox61.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
