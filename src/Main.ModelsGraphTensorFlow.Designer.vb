Partial Public Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Button13.Text = "Linear Regression"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.GroupBox16)
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.GroupBox15)
        Me.TabPage7.Controls.Add(Me.GroupBox14)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(525, 551)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Class."
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Button31)
        Me.GroupBox18.Controls.Add(Me.Button32)
        Me.GroupBox18.Location = New System.Drawing.Point(271, 281)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(234, 110)
        Me.GroupBox18.TabIndex = 4
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Discriminant Analysis"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(122, 38)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(95, 40)
        Me.Button31.TabIndex = 8
        Me.Button31.Text = "QDA"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(18, 38)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(95, 40)
        Me.Button32.TabIndex = 7
        Me.Button32.Text = "LDA"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button33)
        Me.GroupBox16.Controls.Add(Me.Button34)
        Me.GroupBox16.Controls.Add(Me.Button35)
        Me.GroupBox16.Controls.Add(Me.Button36)
        Me.GroupBox16.Location = New System.Drawing.Point(19, 414)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(487, 110)
        Me.GroupBox16.TabIndex = 3
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Other Models"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(139, 38)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(95, 40)
        Me.Button33.TabIndex = 12
        Me.Button33.Text = "Decision Tree"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(22, 38)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(95, 40)
        Me.Button34.TabIndex = 11
        Me.Button34.Text = "SVC"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(373, 38)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(95, 40)
        Me.Button35.TabIndex = 10
        Me.Button35.Text = "Neural Network"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(256, 38)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(95, 40)
        Me.Button36.TabIndex = 9
        Me.Button36.Text = "KNN"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Button30)
        Me.GroupBox17.Controls.Add(Me.Button29)
        Me.GroupBox17.Location = New System.Drawing.Point(18, 281)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(234, 110)
        Me.GroupBox17.TabIndex = 2
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Linear Model"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(122, 38)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(95, 40)
        Me.Button30.TabIndex = 6
        Me.Button30.Text = "SGDClassifier"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(18, 38)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(95, 40)
        Me.Button29.TabIndex = 5
        Me.Button29.Text = "Logistic Regression"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Button26)
        Me.GroupBox15.Controls.Add(Me.Button27)
        Me.GroupBox15.Controls.Add(Me.Button28)
        Me.GroupBox15.Location = New System.Drawing.Point(19, 148)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(487, 110)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Naive Bayes"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(348, 38)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(115, 40)
        Me.Button26.TabIndex = 6
        Me.Button26.Text = "Bernoulli NB"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(185, 38)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(115, 40)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "Multinomial NB"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(22, 36)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(115, 40)
        Me.Button28.TabIndex = 4
        Me.Button28.Text = "Gaussian NB"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button25)
        Me.GroupBox14.Controls.Add(Me.Button24)
        Me.GroupBox14.Controls.Add(Me.Button23)
        Me.GroupBox14.Location = New System.Drawing.Point(18, 15)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(487, 110)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Ensemble"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(348, 37)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(115, 40)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "Voting Classifier"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(185, 37)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(115, 40)
        Me.Button24.TabIndex = 2
        Me.Button24.Text = "Gradient Boosting"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(22, 35)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(115, 40)
        Me.Button23.TabIndex = 1
        Me.Button23.Text = "Random Forest"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox19)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(525, 551)
        Me.TabPage8.TabIndex = 4
        Me.TabPage8.Text = "Unsup."
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button42)
        Me.GroupBox19.Controls.Add(Me.Button41)
        Me.GroupBox19.Controls.Add(Me.Button39)
        Me.GroupBox19.Controls.Add(Me.Button40)
        Me.GroupBox19.Controls.Add(Me.Button38)
        Me.GroupBox19.Controls.Add(Me.Button37)
        Me.GroupBox19.Location = New System.Drawing.Point(19, 13)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(486, 338)
        Me.GroupBox19.TabIndex = 7
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Unsupervised Models"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(283, 33)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(166, 58)
        Me.Button42.TabIndex = 12
        Me.Button42.Text = "MiniBatch K-Means "
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(283, 243)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(166, 58)
        Me.Button41.TabIndex = 11
        Me.Button41.Text = "DBSCAN"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(34, 243)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(166, 58)
        Me.Button39.TabIndex = 10
        Me.Button39.Text = "Hierarchical Clusters"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(283, 138)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(166, 58)
        Me.Button40.TabIndex = 9
        Me.Button40.Text = "KNN"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(34, 138)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(166, 58)
        Me.Button38.TabIndex = 8
        Me.Button38.Text = "PCA"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(34, 33)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(166, 58)
        Me.Button37.TabIndex = 7
        Me.Button37.Text = "K-Means"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.GroupBox23)
        Me.TabPage9.Controls.Add(Me.GroupBox22)
        Me.TabPage9.Controls.Add(Me.GroupBox21)
        Me.TabPage9.Controls.Add(Me.GroupBox20)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(525, 551)
        Me.TabPage9.TabIndex = 5
        Me.TabPage9.Text = "Check"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button61)
        Me.GroupBox23.Controls.Add(Me.Button62)
        Me.GroupBox23.Controls.Add(Me.Button63)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 440)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(493, 81)
        Me.GroupBox23.TabIndex = 3
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Grids"
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(343, 25)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(133, 38)
        Me.Button61.TabIndex = 2
        Me.Button61.Text = "Pipeline"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(180, 25)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(133, 38)
        Me.Button62.TabIndex = 1
        Me.Button62.Text = "Randomized Search"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(17, 25)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(133, 38)
        Me.Button63.TabIndex = 0
        Me.Button63.Text = "Grid Search"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Button58)
        Me.GroupBox22.Controls.Add(Me.Button59)
        Me.GroupBox22.Controls.Add(Me.Button60)
        Me.GroupBox22.Location = New System.Drawing.Point(16, 339)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(493, 81)
        Me.GroupBox22.TabIndex = 2
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Cross Validation"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(343, 25)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(133, 38)
        Me.Button58.TabIndex = 2
        Me.Button58.Text = "Cross Validate Score"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(180, 25)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(133, 38)
        Me.Button59.TabIndex = 1
        Me.Button59.Text = "Cross Validate Predict"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(17, 25)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(133, 38)
        Me.Button60.TabIndex = 0
        Me.Button60.Text = "Cross Validate"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Button55)
        Me.GroupBox21.Controls.Add(Me.Button56)
        Me.GroupBox21.Controls.Add(Me.Button57)
        Me.GroupBox21.Controls.Add(Me.Button52)
        Me.GroupBox21.Controls.Add(Me.Button53)
        Me.GroupBox21.Controls.Add(Me.Button54)
        Me.GroupBox21.Controls.Add(Me.Button49)
        Me.GroupBox21.Controls.Add(Me.Button50)
        Me.GroupBox21.Controls.Add(Me.Button51)
        Me.GroupBox21.Controls.Add(Me.Button46)
        Me.GroupBox21.Controls.Add(Me.Button47)
        Me.GroupBox21.Controls.Add(Me.Button48)
        Me.GroupBox21.Location = New System.Drawing.Point(16, 113)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(493, 206)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Classification Metrics"
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(343, 157)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(133, 38)
        Me.Button55.TabIndex = 11
        Me.Button55.Text = "Zero One Loss"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(180, 157)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(133, 38)
        Me.Button56.TabIndex = 10
        Me.Button56.Text = "ROC AUC Score"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(17, 157)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(133, 38)
        Me.Button57.TabIndex = 9
        Me.Button57.Text = "ROC Curve"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(343, 113)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(133, 38)
        Me.Button52.TabIndex = 8
        Me.Button52.Text = "AUC"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(180, 113)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(133, 38)
        Me.Button53.TabIndex = 7
        Me.Button53.Text = "Classification Report"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(17, 113)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(133, 38)
        Me.Button54.TabIndex = 6
        Me.Button54.Text = "Precision Recall Curve"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(343, 69)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(133, 38)
        Me.Button49.TabIndex = 5
        Me.Button49.Text = "Precision Recall Score"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(180, 69)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(133, 38)
        Me.Button50.TabIndex = 4
        Me.Button50.Text = "Precision Score"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(17, 69)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(133, 38)
        Me.Button51.TabIndex = 3
        Me.Button51.Text = "Recall Score"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(343, 25)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(133, 38)
        Me.Button46.TabIndex = 2
        Me.Button46.Text = "F1 Score"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(180, 25)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(133, 38)
        Me.Button47.TabIndex = 1
        Me.Button47.Text = "Accuracy Score"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(17, 25)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(133, 38)
        Me.Button48.TabIndex = 0
        Me.Button48.Text = "Confusion Matrix"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Button45)
        Me.GroupBox20.Controls.Add(Me.Button44)
        Me.GroupBox20.Controls.Add(Me.Button43)
        Me.GroupBox20.Location = New System.Drawing.Point(14, 12)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(493, 81)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Regression Metrics"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(343, 25)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(133, 38)
        Me.Button45.TabIndex = 2
        Me.Button45.Text = "Median Absolute Error"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(180, 25)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(133, 38)
        Me.Button44.TabIndex = 1
        Me.Button44.Text = "Mean Squared Error"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(17, 25)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(133, 38)
        Me.Button43.TabIndex = 0
        Me.Button43.Text = "Mean Absolute Error"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.GroupBox27)
        Me.TabPage10.Controls.Add(Me.GroupBox26)
        Me.TabPage10.Controls.Add(Me.GroupBox25)
        Me.TabPage10.Controls.Add(Me.GroupBox24)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(525, 551)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "Graph"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Button76)
        Me.GroupBox27.Controls.Add(Me.ytotxt)
        Me.GroupBox27.Controls.Add(Me.Label14)
        Me.GroupBox27.Controls.Add(Me.yfromtxt)
        Me.GroupBox27.Controls.Add(Me.Label15)
        Me.GroupBox27.Controls.Add(Me.xtotxt)
        Me.GroupBox27.Controls.Add(Me.Label13)
        Me.GroupBox27.Controls.Add(Me.xfromtxt)
        Me.GroupBox27.Controls.Add(Me.Label12)
        Me.GroupBox27.Location = New System.Drawing.Point(282, 92)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(227, 169)
        Me.GroupBox27.TabIndex = 4
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Limits"
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(36, 110)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(158, 38)
        Me.Button76.TabIndex = 20
        Me.Button76.Text = "Apply"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'ytotxt
        '
        Me.ytotxt.Location = New System.Drawing.Point(153, 66)
        Me.ytotxt.Name = "ytotxt"
        Me.ytotxt.Size = New System.Drawing.Size(40, 20)
        Me.ytotxt.TabIndex = 19
        Me.ytotxt.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(128, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "To"
        '
        'yfromtxt
        '
        Me.yfromtxt.Location = New System.Drawing.Point(81, 66)
        Me.yfromtxt.Name = "yfromtxt"
        Me.yfromtxt.Size = New System.Drawing.Size(40, 20)
        Me.yfromtxt.TabIndex = 17
        Me.yfromtxt.Text = "-10"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(33, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "y     From"
        '
        'xtotxt
        '
        Me.xtotxt.Location = New System.Drawing.Point(153, 32)
        Me.xtotxt.Name = "xtotxt"
        Me.xtotxt.Size = New System.Drawing.Size(40, 20)
        Me.xtotxt.TabIndex = 15
        Me.xtotxt.Text = "10"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(128, 35)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "To"
        '
        'xfromtxt
        '
        Me.xfromtxt.Location = New System.Drawing.Point(81, 32)
        Me.xfromtxt.Name = "xfromtxt"
        Me.xfromtxt.Size = New System.Drawing.Size(40, 20)
        Me.xfromtxt.TabIndex = 13
        Me.xfromtxt.Text = "-10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(33, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "X    From"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Button77)
        Me.GroupBox26.Controls.Add(Me.Button78)
        Me.GroupBox26.Controls.Add(Me.Button79)
        Me.GroupBox26.Controls.Add(Me.Button74)
        Me.GroupBox26.Controls.Add(Me.Button75)
        Me.GroupBox26.Controls.Add(Me.Button73)
        Me.GroupBox26.Controls.Add(Me.Button72)
        Me.GroupBox26.Controls.Add(Me.Button65)
        Me.GroupBox26.Location = New System.Drawing.Point(14, 92)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(227, 169)
        Me.GroupBox26.TabIndex = 3
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Legend"
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(47, 110)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(40, 40)
        Me.Button77.TabIndex = 8
        Me.Button77.Text = "LL"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(139, 110)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(40, 40)
        Me.Button78.TabIndex = 7
        Me.Button78.Text = "LR"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(93, 110)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(40, 40)
        Me.Button79.TabIndex = 6
        Me.Button79.Text = "LC"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(47, 64)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(40, 40)
        Me.Button74.TabIndex = 5
        Me.Button74.Text = "CL"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(139, 64)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(40, 40)
        Me.Button75.TabIndex = 4
        Me.Button75.Text = "CR"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(46, 19)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(40, 40)
        Me.Button73.TabIndex = 2
        Me.Button73.Text = "UL"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(138, 19)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(40, 40)
        Me.Button72.TabIndex = 1
        Me.Button72.Text = "UR"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(92, 19)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(40, 40)
        Me.Button65.TabIndex = 0
        Me.Button65.Text = "UC"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.addstylecmd)
        Me.GroupBox25.Controls.Add(Me.stylecom)
        Me.GroupBox25.Controls.Add(Me.Label11)
        Me.GroupBox25.Location = New System.Drawing.Point(14, 18)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(495, 62)
        Me.GroupBox25.TabIndex = 1
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Style"
        '
        'addstylecmd
        '
        Me.addstylecmd.BackColor = System.Drawing.Color.WhiteSmoke
        Me.addstylecmd.Enabled = False
        Me.addstylecmd.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.addstylecmd.FlatAppearance.BorderSize = 3
        Me.addstylecmd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.addstylecmd.Location = New System.Drawing.Point(373, 26)
        Me.addstylecmd.Name = "addstylecmd"
        Me.addstylecmd.Size = New System.Drawing.Size(58, 19)
        Me.addstylecmd.TabIndex = 13
        Me.addstylecmd.Text = "-->"
        Me.addstylecmd.UseVisualStyleBackColor = False
        '
        'stylecom
        '
        Me.stylecom.AllowDrop = True
        Me.stylecom.DropDownHeight = 300
        Me.stylecom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stylecom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.stylecom.FormattingEnabled = True
        Me.stylecom.IntegralHeight = False
        Me.stylecom.Items.AddRange(New Object() {"bmh", "classic", "dark_background", "fivethirtyeight", "ggplot", "grayscale", "seaborn-bright", "seaborn-colorblind", "seaborn-dark", "seaborn-dark-palette", "seaborn-darkgrid", "seaborn-deep", "seaborn-muted", "seaborn-notebook", "seaborn-paper", "seaborn-pastel", "seaborn-poster", "seaborn-talk", "seaborn-ticks", "seaborn-white", "seaborn-whitegrid"})
        Me.stylecom.Location = New System.Drawing.Point(124, 26)
        Me.stylecom.Name = "stylecom"
        Me.stylecom.Size = New System.Drawing.Size(243, 21)
        Me.stylecom.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(43, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Style used : "
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label10)
        Me.GroupBox24.Controls.Add(Me.itemstxt)
        Me.GroupBox24.Controls.Add(Me.Button70)
        Me.GroupBox24.Controls.Add(Me.Button71)
        Me.GroupBox24.Controls.Add(Me.Button68)
        Me.GroupBox24.Controls.Add(Me.Button69)
        Me.GroupBox24.Controls.Add(Me.Button66)
        Me.GroupBox24.Controls.Add(Me.Button67)
        Me.GroupBox24.Controls.Add(Me.Button64)
        Me.GroupBox24.Location = New System.Drawing.Point(14, 273)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(495, 256)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Graph Types"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(277, 211)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Number of Items :"
        '
        'itemstxt
        '
        Me.itemstxt.Location = New System.Drawing.Point(382, 209)
        Me.itemstxt.Name = "itemstxt"
        Me.itemstxt.Size = New System.Drawing.Size(49, 20)
        Me.itemstxt.TabIndex = 9
        Me.itemstxt.Text = "1"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(273, 33)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(158, 38)
        Me.Button70.TabIndex = 8
        Me.Button70.Text = "Scatter"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(46, 198)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(158, 38)
        Me.Button71.TabIndex = 7
        Me.Button71.Text = "Hexbin"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(273, 142)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(158, 38)
        Me.Button68.TabIndex = 6
        Me.Button68.Text = "hist2D"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(46, 142)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(158, 38)
        Me.Button69.TabIndex = 5
        Me.Button69.Text = "Hist"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(273, 86)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(158, 38)
        Me.Button66.TabIndex = 4
        Me.Button66.Text = "Bar"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(46, 86)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(158, 38)
        Me.Button67.TabIndex = 3
        Me.Button67.Text = "Pie"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(46, 33)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(158, 38)
        Me.Button64.TabIndex = 1
        Me.Button64.Text = "Plot"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TabControl3)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(525, 551)
        Me.TabPage13.TabIndex = 7
        Me.TabPage13.Text = "TensorFlow"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Location = New System.Drawing.Point(10, 7)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(509, 538)
        Me.TabControl3.TabIndex = 0
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox32)
        Me.TabPage14.Controls.Add(Me.GroupBox31)
        Me.TabPage14.Controls.Add(Me.GroupBox1)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(501, 512)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Data"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Button100)
        Me.GroupBox32.Controls.Add(Me.Button101)
        Me.GroupBox32.Controls.Add(Me.Button96)
        Me.GroupBox32.Controls.Add(Me.Button97)
        Me.GroupBox32.Controls.Add(Me.Button98)
        Me.GroupBox32.Controls.Add(Me.Button99)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 292)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(480, 202)
        Me.GroupBox32.TabIndex = 10
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Operations"
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(289, 136)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(126, 31)
        Me.Button100.TabIndex = 16
        Me.Button100.Text = "Matrix Multiply"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(61, 136)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(126, 31)
        Me.Button101.TabIndex = 15
        Me.Button101.Text = "Power"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(289, 86)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(126, 31)
        Me.Button96.TabIndex = 14
        Me.Button96.Text = "Divide"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(61, 86)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(126, 31)
        Me.Button97.TabIndex = 13
        Me.Button97.Text = "Multiply"
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(289, 36)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(126, 31)
        Me.Button98.TabIndex = 12
        Me.Button98.Text = "Subtract"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(61, 36)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(126, 31)
        Me.Button99.TabIndex = 11
        Me.Button99.Text = "Add"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Button94)
        Me.GroupBox31.Controls.Add(Me.Button95)
        Me.GroupBox31.Controls.Add(Me.Button93)
        Me.GroupBox31.Controls.Add(Me.Button92)
        Me.GroupBox31.Location = New System.Drawing.Point(6, 150)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(480, 136)
        Me.GroupBox31.TabIndex = 9
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Tools"
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(289, 78)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(126, 31)
        Me.Button94.TabIndex = 10
        Me.Button94.Text = "Session"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(61, 78)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(126, 31)
        Me.Button95.TabIndex = 9
        Me.Button95.Text = "Place Holder"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(289, 28)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(126, 31)
        Me.Button93.TabIndex = 8
        Me.Button93.Text = "Variable"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(61, 28)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(126, 31)
        Me.Button92.TabIndex = 7
        Me.Button92.Text = "Constant"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button84)
        Me.GroupBox1.Controls.Add(Me.Button85)
        Me.GroupBox1.Controls.Add(Me.Button86)
        Me.GroupBox1.Controls.Add(Me.Button87)
        Me.GroupBox1.Controls.Add(Me.Button88)
        Me.GroupBox1.Controls.Add(Me.Button89)
        Me.GroupBox1.Controls.Add(Me.Button90)
        Me.GroupBox1.Controls.Add(Me.Button91)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 136)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Files"
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(245, 81)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(95, 27)
        Me.Button84.TabIndex = 13
        Me.Button84.Text = "IMDB"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(359, 81)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(95, 27)
        Me.Button85.TabIndex = 12
        Me.Button85.Text = "Reuters"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(131, 81)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(95, 27)
        Me.Button86.TabIndex = 11
        Me.Button86.Text = "Boston Housing"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(17, 81)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(95, 27)
        Me.Button87.TabIndex = 10
        Me.Button87.Text = "Fashion Mnist"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(359, 35)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(95, 27)
        Me.Button88.TabIndex = 9
        Me.Button88.Text = "Cifar 100"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(245, 35)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(95, 27)
        Me.Button89.TabIndex = 8
        Me.Button89.Text = "Cifar 10"
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(131, 35)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(95, 27)
        Me.Button90.TabIndex = 7
        Me.Button90.Text = "Mnist Batch"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(17, 35)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(95, 27)
        Me.Button91.TabIndex = 6
        Me.Button91.Text = "Mnist"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GDOcmd)
        Me.TabPage16.Controls.Add(Me.GroupBox34)
        Me.TabPage16.Controls.Add(Me.GroupBox33)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(501, 512)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "GDO"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GDOcmd
        '
        Me.GDOcmd.Location = New System.Drawing.Point(340, 425)
        Me.GDOcmd.Name = "GDOcmd"
        Me.GDOcmd.Size = New System.Drawing.Size(141, 55)
        Me.GDOcmd.TabIndex = 2
        Me.GDOcmd.Text = "Apply GDO"
        Me.GDOcmd.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.iterationstxt)
        Me.GroupBox34.Controls.Add(Me.Label20)
        Me.GroupBox34.Controls.Add(Me.steptxt)
        Me.GroupBox34.Controls.Add(Me.Label19)
        Me.GroupBox34.Location = New System.Drawing.Point(15, 333)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(466, 70)
        Me.GroupBox34.TabIndex = 1
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Parameters"
        '
        'iterationstxt
        '
        Me.iterationstxt.Location = New System.Drawing.Point(377, 30)
        Me.iterationstxt.Name = "iterationstxt"
        Me.iterationstxt.Size = New System.Drawing.Size(47, 20)
        Me.iterationstxt.TabIndex = 3
        Me.iterationstxt.Text = "1000"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(300, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Iterations  : "
        '
        'steptxt
        '
        Me.steptxt.Location = New System.Drawing.Point(94, 30)
        Me.steptxt.Name = "steptxt"
        Me.steptxt.Size = New System.Drawing.Size(47, 20)
        Me.steptxt.TabIndex = 1
        Me.steptxt.Text = "0.01"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(47, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Step : "
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.gdov8)
        Me.GroupBox33.Controls.Add(Me.Label49)
        Me.GroupBox33.Controls.Add(Me.gdol8)
        Me.GroupBox33.Controls.Add(Me.Label50)
        Me.GroupBox33.Controls.Add(Me.gdon8)
        Me.GroupBox33.Controls.Add(Me.gdov7)
        Me.GroupBox33.Controls.Add(Me.Label46)
        Me.GroupBox33.Controls.Add(Me.gdol7)
        Me.GroupBox33.Controls.Add(Me.Label47)
        Me.GroupBox33.Controls.Add(Me.gdon7)
        Me.GroupBox33.Controls.Add(Me.gdov6)
        Me.GroupBox33.Controls.Add(Me.Label43)
        Me.GroupBox33.Controls.Add(Me.gdol6)
        Me.GroupBox33.Controls.Add(Me.Label44)
        Me.GroupBox33.Controls.Add(Me.gdon6)
        Me.GroupBox33.Controls.Add(Me.gdov5)
        Me.GroupBox33.Controls.Add(Me.Label40)
        Me.GroupBox33.Controls.Add(Me.gdol5)
        Me.GroupBox33.Controls.Add(Me.Label41)
        Me.GroupBox33.Controls.Add(Me.gdon5)
        Me.GroupBox33.Controls.Add(Me.gdov4)
        Me.GroupBox33.Controls.Add(Me.Label37)
        Me.GroupBox33.Controls.Add(Me.gdol4)
        Me.GroupBox33.Controls.Add(Me.Label38)
        Me.GroupBox33.Controls.Add(Me.gdon4)
        Me.GroupBox33.Controls.Add(Me.gdov3)
        Me.GroupBox33.Controls.Add(Me.Label34)
        Me.GroupBox33.Controls.Add(Me.gdol3)
        Me.GroupBox33.Controls.Add(Me.Label35)
        Me.GroupBox33.Controls.Add(Me.gdon3)
        Me.GroupBox33.Controls.Add(Me.Label36)
        Me.GroupBox33.Controls.Add(Me.Label33)
        Me.GroupBox33.Controls.Add(Me.Label32)
        Me.GroupBox33.Controls.Add(Me.Label31)
        Me.GroupBox33.Controls.Add(Me.Label30)
        Me.GroupBox33.Controls.Add(Me.Label29)
        Me.GroupBox33.Controls.Add(Me.Label28)
        Me.GroupBox33.Controls.Add(Me.gdov2)
        Me.GroupBox33.Controls.Add(Me.Label25)
        Me.GroupBox33.Controls.Add(Me.gdol2)
        Me.GroupBox33.Controls.Add(Me.Label26)
        Me.GroupBox33.Controls.Add(Me.gdon2)
        Me.GroupBox33.Controls.Add(Me.gdov1)
        Me.GroupBox33.Controls.Add(Me.Label24)
        Me.GroupBox33.Controls.Add(Me.gdol1)
        Me.GroupBox33.Controls.Add(Me.Label23)
        Me.GroupBox33.Controls.Add(Me.gdon1)
        Me.GroupBox33.Controls.Add(Me.Label22)
        Me.GroupBox33.Controls.Add(Me.unknowntxt)
        Me.GroupBox33.Controls.Add(Me.Label21)
        Me.GroupBox33.Location = New System.Drawing.Point(15, 16)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(466, 311)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Variables"
        '
        'gdov8
        '
        Me.gdov8.Location = New System.Drawing.Point(366, 277)
        Me.gdov8.Name = "gdov8"
        Me.gdov8.Size = New System.Drawing.Size(47, 20)
        Me.gdov8.TabIndex = 58
        Me.gdov8.Text = "--"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(329, 280)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 13)
        Me.Label49.TabIndex = 57
        Me.Label49.Text = "Value"
        '
        'gdol8
        '
        Me.gdol8.FormattingEnabled = True
        Me.gdol8.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol8.Location = New System.Drawing.Point(227, 276)
        Me.gdol8.Name = "gdol8"
        Me.gdol8.Size = New System.Drawing.Size(88, 21)
        Me.gdol8.TabIndex = 56
        Me.gdol8.Text = "Constant"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(187, 280)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 13)
        Me.Label50.TabIndex = 55
        Me.Label50.Text = "Type"
        '
        'gdon8
        '
        Me.gdon8.Location = New System.Drawing.Point(127, 277)
        Me.gdon8.Name = "gdon8"
        Me.gdon8.Size = New System.Drawing.Size(47, 20)
        Me.gdon8.TabIndex = 54
        Me.gdon8.Text = "h"
        '
        'gdov7
        '
        Me.gdov7.Location = New System.Drawing.Point(366, 247)
        Me.gdov7.Name = "gdov7"
        Me.gdov7.Size = New System.Drawing.Size(47, 20)
        Me.gdov7.TabIndex = 52
        Me.gdov7.Text = "--"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(329, 250)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 13)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "Value"
        '
        'gdol7
        '
        Me.gdol7.FormattingEnabled = True
        Me.gdol7.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol7.Location = New System.Drawing.Point(227, 246)
        Me.gdol7.Name = "gdol7"
        Me.gdol7.Size = New System.Drawing.Size(88, 21)
        Me.gdol7.TabIndex = 50
        Me.gdol7.Text = "Constant"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(187, 250)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(31, 13)
        Me.Label47.TabIndex = 49
        Me.Label47.Text = "Type"
        '
        'gdon7
        '
        Me.gdon7.Location = New System.Drawing.Point(127, 247)
        Me.gdon7.Name = "gdon7"
        Me.gdon7.Size = New System.Drawing.Size(47, 20)
        Me.gdon7.TabIndex = 48
        Me.gdon7.Text = "g"
        '
        'gdov6
        '
        Me.gdov6.Location = New System.Drawing.Point(366, 217)
        Me.gdov6.Name = "gdov6"
        Me.gdov6.Size = New System.Drawing.Size(47, 20)
        Me.gdov6.TabIndex = 46
        Me.gdov6.Text = "--"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(329, 220)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(33, 13)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "Value"
        '
        'gdol6
        '
        Me.gdol6.FormattingEnabled = True
        Me.gdol6.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol6.Location = New System.Drawing.Point(227, 216)
        Me.gdol6.Name = "gdol6"
        Me.gdol6.Size = New System.Drawing.Size(88, 21)
        Me.gdol6.TabIndex = 44
        Me.gdol6.Text = "Constant"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(187, 220)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 13)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "Type"
        '
        'gdon6
        '
        Me.gdon6.Location = New System.Drawing.Point(127, 217)
        Me.gdon6.Name = "gdon6"
        Me.gdon6.Size = New System.Drawing.Size(47, 20)
        Me.gdon6.TabIndex = 42
        Me.gdon6.Text = "f"
        '
        'gdov5
        '
        Me.gdov5.Location = New System.Drawing.Point(366, 187)
        Me.gdov5.Name = "gdov5"
        Me.gdov5.Size = New System.Drawing.Size(47, 20)
        Me.gdov5.TabIndex = 40
        Me.gdov5.Text = "--"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(329, 190)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 13)
        Me.Label40.TabIndex = 39
        Me.Label40.Text = "Value"
        '
        'gdol5
        '
        Me.gdol5.FormattingEnabled = True
        Me.gdol5.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol5.Location = New System.Drawing.Point(227, 186)
        Me.gdol5.Name = "gdol5"
        Me.gdol5.Size = New System.Drawing.Size(88, 21)
        Me.gdol5.TabIndex = 38
        Me.gdol5.Text = "Constant"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(187, 190)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 13)
        Me.Label41.TabIndex = 37
        Me.Label41.Text = "Type"
        '
        'gdon5
        '
        Me.gdon5.Location = New System.Drawing.Point(127, 187)
        Me.gdon5.Name = "gdon5"
        Me.gdon5.Size = New System.Drawing.Size(47, 20)
        Me.gdon5.TabIndex = 36
        Me.gdon5.Text = "e"
        '
        'gdov4
        '
        Me.gdov4.Location = New System.Drawing.Point(366, 157)
        Me.gdov4.Name = "gdov4"
        Me.gdov4.Size = New System.Drawing.Size(47, 20)
        Me.gdov4.TabIndex = 34
        Me.gdov4.Text = "--"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(329, 160)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 13)
        Me.Label37.TabIndex = 33
        Me.Label37.Text = "Value"
        '
        'gdol4
        '
        Me.gdol4.FormattingEnabled = True
        Me.gdol4.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol4.Location = New System.Drawing.Point(227, 156)
        Me.gdol4.Name = "gdol4"
        Me.gdol4.Size = New System.Drawing.Size(88, 21)
        Me.gdol4.TabIndex = 32
        Me.gdol4.Text = "Constant"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(187, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 13)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "Type"
        '
        'gdon4
        '
        Me.gdon4.Location = New System.Drawing.Point(127, 157)
        Me.gdon4.Name = "gdon4"
        Me.gdon4.Size = New System.Drawing.Size(47, 20)
        Me.gdon4.TabIndex = 30
        Me.gdon4.Text = "d"
        '
        'gdov3
        '
        Me.gdov3.Location = New System.Drawing.Point(366, 127)
        Me.gdov3.Name = "gdov3"
        Me.gdov3.Size = New System.Drawing.Size(47, 20)
        Me.gdov3.TabIndex = 28
        Me.gdov3.Text = "--"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(329, 130)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 13)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "Value"
        '
        'gdol3
        '
        Me.gdol3.FormattingEnabled = True
        Me.gdol3.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol3.Location = New System.Drawing.Point(227, 126)
        Me.gdol3.Name = "gdol3"
        Me.gdol3.Size = New System.Drawing.Size(88, 21)
        Me.gdol3.TabIndex = 26
        Me.gdol3.Text = "Constant"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(187, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 13)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "Type"
        '
        'gdon3
        '
        Me.gdon3.Location = New System.Drawing.Point(127, 127)
        Me.gdon3.Name = "gdon3"
        Me.gdon3.Size = New System.Drawing.Size(47, 20)
        Me.gdon3.TabIndex = 24
        Me.gdon3.Text = "c"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(16, 100)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(108, 13)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "Second Value Name :"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(16, 280)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 13)
        Me.Label33.TabIndex = 22
        Me.Label33.Text = "Eighth Value Name :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(16, 250)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(113, 13)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Seventh Value Name :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 220)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(97, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Sixth Value Name :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 190)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(95, 13)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Fifth Value Name :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 160)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 13)
        Me.Label29.TabIndex = 18
        Me.Label29.Text = "Fourth Value Name :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(16, 130)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "Third Value Name :"
        '
        'gdov2
        '
        Me.gdov2.Location = New System.Drawing.Point(366, 97)
        Me.gdov2.Name = "gdov2"
        Me.gdov2.Size = New System.Drawing.Size(47, 20)
        Me.gdov2.TabIndex = 16
        Me.gdov2.Text = "--"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(329, 100)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Value"
        '
        'gdol2
        '
        Me.gdol2.FormattingEnabled = True
        Me.gdol2.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol2.Location = New System.Drawing.Point(227, 96)
        Me.gdol2.Name = "gdol2"
        Me.gdol2.Size = New System.Drawing.Size(88, 21)
        Me.gdol2.TabIndex = 14
        Me.gdol2.Text = "Constant"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(187, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Type"
        '
        'gdon2
        '
        Me.gdon2.Location = New System.Drawing.Point(127, 97)
        Me.gdon2.Name = "gdon2"
        Me.gdon2.Size = New System.Drawing.Size(47, 20)
        Me.gdon2.TabIndex = 12
        Me.gdon2.Text = "b"
        '
        'gdov1
        '
        Me.gdov1.Location = New System.Drawing.Point(366, 67)
        Me.gdov1.Name = "gdov1"
        Me.gdov1.Size = New System.Drawing.Size(47, 20)
        Me.gdov1.TabIndex = 10
        Me.gdov1.Text = "--"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(329, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Value"
        '
        'gdol1
        '
        Me.gdol1.FormattingEnabled = True
        Me.gdol1.Items.AddRange(New Object() {"Constant", "Variable", "Place Holder"})
        Me.gdol1.Location = New System.Drawing.Point(227, 66)
        Me.gdol1.Name = "gdol1"
        Me.gdol1.Size = New System.Drawing.Size(88, 21)
        Me.gdol1.TabIndex = 8
        Me.gdol1.Text = "Constant"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(187, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Type"
        '
        'gdon1
        '
        Me.gdon1.Location = New System.Drawing.Point(127, 67)
        Me.gdon1.Name = "gdon1"
        Me.gdon1.Size = New System.Drawing.Size(47, 20)
        Me.gdon1.TabIndex = 5
        Me.gdon1.Text = "a"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(16, 70)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(94, 13)
        Me.Label22.TabIndex = 4
        Me.Label22.Text = "First Value Name :"
        '
        'unknowntxt
        '
        Me.unknowntxt.Location = New System.Drawing.Point(116, 30)
        Me.unknowntxt.Name = "unknowntxt"
        Me.unknowntxt.Size = New System.Drawing.Size(118, 20)
        Me.unknowntxt.TabIndex = 3
        Me.unknowntxt.Text = "unknown_value"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(16, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "Unknown Name  : "
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.TabControl4)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(501, 512)
        Me.TabPage17.TabIndex = 3
        Me.TabPage17.Text = "Models"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage15)
        Me.TabControl4.Controls.Add(Me.TabPage19)
        Me.TabControl4.Controls.Add(Me.TabPage21)
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Location = New System.Drawing.Point(9, 6)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(486, 503)
        Me.TabControl4.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox36)
        Me.TabPage15.Controls.Add(Me.Button102)
        Me.TabPage15.Controls.Add(Me.GroupBox35)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(478, 477)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Linear Classifier"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.LCStepstxt)
        Me.GroupBox36.Controls.Add(Me.Label45)
        Me.GroupBox36.Controls.Add(Me.LCEpochstxt)
        Me.GroupBox36.Controls.Add(Me.Label48)
        Me.GroupBox36.Controls.Add(Me.LCBatchtxt)
        Me.GroupBox36.Controls.Add(Me.Label51)
        Me.GroupBox36.Location = New System.Drawing.Point(250, 9)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(200, 207)
        Me.GroupBox36.TabIndex = 7
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Parameters"
        '
        'LCStepstxt
        '
        Me.LCStepstxt.Location = New System.Drawing.Point(122, 130)
        Me.LCStepstxt.Name = "LCStepstxt"
        Me.LCStepstxt.Size = New System.Drawing.Size(50, 20)
        Me.LCStepstxt.TabIndex = 17
        Me.LCStepstxt.Text = "100"
    End Sub
End Class
