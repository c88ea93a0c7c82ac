Partial Public Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(29, 133)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 13)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "Steps"
        '
        'LCEpochstxt
        '
        Me.LCEpochstxt.Location = New System.Drawing.Point(122, 81)
        Me.LCEpochstxt.Name = "LCEpochstxt"
        Me.LCEpochstxt.Size = New System.Drawing.Size(50, 20)
        Me.LCEpochstxt.TabIndex = 15
        Me.LCEpochstxt.Text = "None"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(29, 84)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(74, 13)
        Me.Label48.TabIndex = 14
        Me.Label48.Text = "No. of Epochs"
        '
        'LCBatchtxt
        '
        Me.LCBatchtxt.Location = New System.Drawing.Point(122, 35)
        Me.LCBatchtxt.Name = "LCBatchtxt"
        Me.LCBatchtxt.Size = New System.Drawing.Size(50, 20)
        Me.LCBatchtxt.TabIndex = 13
        Me.LCBatchtxt.Text = "100"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(29, 38)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(56, 13)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "Batch Size"
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(117, 252)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(229, 77)
        Me.Button102.TabIndex = 6
        Me.Button102.Text = "Apply Linear Classifier"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.LCHashtxt)
        Me.GroupBox35.Controls.Add(Me.Label42)
        Me.GroupBox35.Controls.Add(Me.LCVocabtxt)
        Me.GroupBox35.Controls.Add(Me.Label39)
        Me.GroupBox35.Controls.Add(Me.LCNumerictxt)
        Me.GroupBox35.Controls.Add(Me.Label27)
        Me.GroupBox35.Location = New System.Drawing.Point(24, 9)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(200, 207)
        Me.GroupBox35.TabIndex = 0
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Features"
        '
        'LCHashtxt
        '
        Me.LCHashtxt.Location = New System.Drawing.Point(122, 130)
        Me.LCHashtxt.Name = "LCHashtxt"
        Me.LCHashtxt.Size = New System.Drawing.Size(50, 20)
        Me.LCHashtxt.TabIndex = 11
        Me.LCHashtxt.Text = "5"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(29, 133)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 13)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "Hash Bucket"
        '
        'LCVocabtxt
        '
        Me.LCVocabtxt.Location = New System.Drawing.Point(122, 81)
        Me.LCVocabtxt.Name = "LCVocabtxt"
        Me.LCVocabtxt.Size = New System.Drawing.Size(50, 20)
        Me.LCVocabtxt.TabIndex = 9
        Me.LCVocabtxt.Text = "5"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(29, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 13)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "Vocabulary"
        '
        'LCNumerictxt
        '
        Me.LCNumerictxt.Location = New System.Drawing.Point(122, 35)
        Me.LCNumerictxt.Name = "LCNumerictxt"
        Me.LCNumerictxt.Size = New System.Drawing.Size(50, 20)
        Me.LCNumerictxt.TabIndex = 7
        Me.LCNumerictxt.Text = "5"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(29, 38)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Numerical"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.Button103)
        Me.TabPage19.Controls.Add(Me.GroupBox37)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(478, 477)
        Me.TabPage19.TabIndex = 1
        Me.TabPage19.Text = "DNN Classifier"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(106, 203)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(229, 77)
        Me.Button103.TabIndex = 8
        Me.Button103.Text = "Apply DNN Classifier"
        Me.Button103.UseVisualStyleBackColor = True
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.DNNH6txt)
        Me.GroupBox37.Controls.Add(Me.DNNH5txt)
        Me.GroupBox37.Controls.Add(Me.DNNH4txt)
        Me.GroupBox37.Controls.Add(Me.DNNH3txt)
        Me.GroupBox37.Controls.Add(Me.DNNH2txt)
        Me.GroupBox37.Controls.Add(Me.DNNStepstxt)
        Me.GroupBox37.Controls.Add(Me.Label55)
        Me.GroupBox37.Controls.Add(Me.DNNH1txt)
        Me.GroupBox37.Controls.Add(Me.Label52)
        Me.GroupBox37.Controls.Add(Me.DNNLRtxt)
        Me.GroupBox37.Controls.Add(Me.Label53)
        Me.GroupBox37.Controls.Add(Me.DNNFtxt)
        Me.GroupBox37.Controls.Add(Me.Label54)
        Me.GroupBox37.Location = New System.Drawing.Point(17, 16)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(443, 128)
        Me.GroupBox37.TabIndex = 7
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Parameters"
        '
        'DNNH6txt
        '
        Me.DNNH6txt.Location = New System.Drawing.Point(335, 81)
        Me.DNNH6txt.Name = "DNNH6txt"
        Me.DNNH6txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH6txt.TabIndex = 20
        '
        'DNNH5txt
        '
        Me.DNNH5txt.Location = New System.Drawing.Point(293, 81)
        Me.DNNH5txt.Name = "DNNH5txt"
        Me.DNNH5txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH5txt.TabIndex = 19
        '
        'DNNH4txt
        '
        Me.DNNH4txt.Location = New System.Drawing.Point(251, 81)
        Me.DNNH4txt.Name = "DNNH4txt"
        Me.DNNH4txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH4txt.TabIndex = 18
        '
        'DNNH3txt
        '
        Me.DNNH3txt.Location = New System.Drawing.Point(209, 81)
        Me.DNNH3txt.Name = "DNNH3txt"
        Me.DNNH3txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH3txt.TabIndex = 17
        Me.DNNH3txt.Text = "128"
        '
        'DNNH2txt
        '
        Me.DNNH2txt.Location = New System.Drawing.Point(167, 81)
        Me.DNNH2txt.Name = "DNNH2txt"
        Me.DNNH2txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH2txt.TabIndex = 16
        Me.DNNH2txt.Text = "256"
        '
        'DNNStepstxt
        '
        Me.DNNStepstxt.Location = New System.Drawing.Point(369, 35)
        Me.DNNStepstxt.Name = "DNNStepstxt"
        Me.DNNStepstxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNStepstxt.TabIndex = 15
        Me.DNNStepstxt.Text = "1000"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(329, 38)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(34, 13)
        Me.Label55.TabIndex = 14
        Me.Label55.Text = "Steps"
        '
        'DNNH1txt
        '
        Me.DNNH1txt.Location = New System.Drawing.Point(125, 81)
        Me.DNNH1txt.Name = "DNNH1txt"
        Me.DNNH1txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNH1txt.TabIndex = 11
        Me.DNNH1txt.Text = "512"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(15, 84)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "Hidden Units"
        '
        'DNNLRtxt
        '
        Me.DNNLRtxt.Location = New System.Drawing.Point(252, 35)
        Me.DNNLRtxt.Name = "DNNLRtxt"
        Me.DNNLRtxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNLRtxt.TabIndex = 9
        Me.DNNLRtxt.Text = "1"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(170, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 13)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "Learning Rate"
        '
        'DNNFtxt
        '
        Me.DNNFtxt.Location = New System.Drawing.Point(101, 35)
        Me.DNNFtxt.Name = "DNNFtxt"
        Me.DNNFtxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNFtxt.TabIndex = 7
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(15, 38)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(83, 13)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "No. of Features"
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox38)
        Me.TabPage21.Controls.Add(Me.Button104)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(478, 477)
        Me.TabPage21.TabIndex = 3
        Me.TabPage21.Text = "Linear Regressor"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.LRStepstxt)
        Me.GroupBox38.Controls.Add(Me.Label56)
        Me.GroupBox38.Controls.Add(Me.LREpochtxt)
        Me.GroupBox38.Controls.Add(Me.Label58)
        Me.GroupBox38.Controls.Add(Me.LRBatchtxt)
        Me.GroupBox38.Controls.Add(Me.Label59)
        Me.GroupBox38.Location = New System.Drawing.Point(17, 16)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(443, 128)
        Me.GroupBox38.TabIndex = 10
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Parameters"
        '
        'LRStepstxt
        '
        Me.LRStepstxt.Location = New System.Drawing.Point(369, 35)
        Me.LRStepstxt.Name = "LRStepstxt"
        Me.LRStepstxt.Size = New System.Drawing.Size(36, 20)
        Me.LRStepstxt.TabIndex = 15
        Me.LRStepstxt.Text = "1000"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(329, 38)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(34, 13)
        Me.Label56.TabIndex = 14
        Me.Label56.Text = "Steps"
        '
        'LREpochtxt
        '
        Me.LREpochtxt.Location = New System.Drawing.Point(241, 35)
        Me.LREpochtxt.Name = "LREpochtxt"
        Me.LREpochtxt.Size = New System.Drawing.Size(36, 20)
        Me.LREpochtxt.TabIndex = 9
        Me.LREpochtxt.Text = "None"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(170, 38)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(65, 13)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "Epoch Value"
        '
        'LRBatchtxt
        '
        Me.LRBatchtxt.Location = New System.Drawing.Point(89, 35)
        Me.LRBatchtxt.Name = "LRBatchtxt"
        Me.LRBatchtxt.Size = New System.Drawing.Size(36, 20)
        Me.LRBatchtxt.TabIndex = 7
        Me.LRBatchtxt.Text = "100"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(15, 38)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(54, 13)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "Batch No."
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(106, 203)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(229, 77)
        Me.Button104.TabIndex = 9
        Me.Button104.Text = "Apply Linear Regressor"
        Me.Button104.UseVisualStyleBackColor = True
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.GroupBox39)
        Me.TabPage22.Controls.Add(Me.Button105)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(478, 477)
        Me.TabPage22.TabIndex = 4
        Me.TabPage22.Text = "DNN Regressor"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.DNNRH6txt)
        Me.GroupBox39.Controls.Add(Me.DNNRH5txt)
        Me.GroupBox39.Controls.Add(Me.DNNRH4txt)
        Me.GroupBox39.Controls.Add(Me.DNNRH3txt)
        Me.GroupBox39.Controls.Add(Me.DNNRH2txt)
        Me.GroupBox39.Controls.Add(Me.DNNRH1txt)
        Me.GroupBox39.Controls.Add(Me.Label63)
        Me.GroupBox39.Controls.Add(Me.DNNRStepstxt)
        Me.GroupBox39.Controls.Add(Me.Label57)
        Me.GroupBox39.Controls.Add(Me.DNNREpochtxt)
        Me.GroupBox39.Controls.Add(Me.Label60)
        Me.GroupBox39.Controls.Add(Me.DNNRBatchtxt)
        Me.GroupBox39.Controls.Add(Me.Label61)
        Me.GroupBox39.Location = New System.Drawing.Point(17, 16)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(443, 128)
        Me.GroupBox39.TabIndex = 12
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Parameters"
        '
        'DNNRH6txt
        '
        Me.DNNRH6txt.Location = New System.Drawing.Point(335, 81)
        Me.DNNRH6txt.Name = "DNNRH6txt"
        Me.DNNRH6txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH6txt.TabIndex = 27
        '
        'DNNRH5txt
        '
        Me.DNNRH5txt.Location = New System.Drawing.Point(293, 81)
        Me.DNNRH5txt.Name = "DNNRH5txt"
        Me.DNNRH5txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH5txt.TabIndex = 26
        '
        'DNNRH4txt
        '
        Me.DNNRH4txt.Location = New System.Drawing.Point(251, 81)
        Me.DNNRH4txt.Name = "DNNRH4txt"
        Me.DNNRH4txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH4txt.TabIndex = 25
        '
        'DNNRH3txt
        '
        Me.DNNRH3txt.Location = New System.Drawing.Point(209, 81)
        Me.DNNRH3txt.Name = "DNNRH3txt"
        Me.DNNRH3txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH3txt.TabIndex = 24
        Me.DNNRH3txt.Text = "128"
        '
        'DNNRH2txt
        '
        Me.DNNRH2txt.Location = New System.Drawing.Point(167, 81)
        Me.DNNRH2txt.Name = "DNNRH2txt"
        Me.DNNRH2txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH2txt.TabIndex = 23
        Me.DNNRH2txt.Text = "256"
        '
        'DNNRH1txt
        '
        Me.DNNRH1txt.Location = New System.Drawing.Point(125, 81)
        Me.DNNRH1txt.Name = "DNNRH1txt"
        Me.DNNRH1txt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRH1txt.TabIndex = 22
        Me.DNNRH1txt.Text = "512"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(15, 84)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(67, 13)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "Hidden Units"
        '
        'DNNRStepstxt
        '
        Me.DNNRStepstxt.Location = New System.Drawing.Point(369, 35)
        Me.DNNRStepstxt.Name = "DNNRStepstxt"
        Me.DNNRStepstxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRStepstxt.TabIndex = 15
        Me.DNNRStepstxt.Text = "1000"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(329, 38)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(34, 13)
        Me.Label57.TabIndex = 14
        Me.Label57.Text = "Steps"
        '
        'DNNREpochtxt
        '
        Me.DNNREpochtxt.Location = New System.Drawing.Point(241, 35)
        Me.DNNREpochtxt.Name = "DNNREpochtxt"
        Me.DNNREpochtxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNREpochtxt.TabIndex = 9
        Me.DNNREpochtxt.Text = "None"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(170, 38)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(65, 13)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "Epoch Value"
        '
        'DNNRBatchtxt
        '
        Me.DNNRBatchtxt.Location = New System.Drawing.Point(89, 35)
        Me.DNNRBatchtxt.Name = "DNNRBatchtxt"
        Me.DNNRBatchtxt.Size = New System.Drawing.Size(36, 20)
        Me.DNNRBatchtxt.TabIndex = 7
        Me.DNNRBatchtxt.Text = "100"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(15, 38)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 13)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "Batch No."
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(106, 203)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(229, 77)
        Me.Button105.TabIndex = 11
        Me.Button105.Text = "Apply DNN Regressor"
        Me.Button105.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox41)
        Me.TabPage18.Controls.Add(Me.GroupBox40)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(501, 512)
        Me.TabPage18.TabIndex = 4
        Me.TabPage18.Text = "Keras"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.KRapplycmd)
        Me.GroupBox41.Controls.Add(Me.KRsavechk)
        Me.GroupBox41.Controls.Add(Me.KRepochstxt)
        Me.GroupBox41.Controls.Add(Me.Label67)
        Me.GroupBox41.Controls.Add(Me.KRlosslst)
        Me.GroupBox41.Controls.Add(Me.Label66)
        Me.GroupBox41.Controls.Add(Me.KRoptimizerlst)
        Me.GroupBox41.Controls.Add(Me.Label65)
        Me.GroupBox41.Location = New System.Drawing.Point(10, 336)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(481, 167)
        Me.GroupBox41.TabIndex = 1
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Parameters"
        '
        'KRapplycmd
        '
        Me.KRapplycmd.Location = New System.Drawing.Point(391, 30)
        Me.KRapplycmd.Name = "KRapplycmd"
        Me.KRapplycmd.Size = New System.Drawing.Size(83, 124)
        Me.KRapplycmd.TabIndex = 21
        Me.KRapplycmd.Text = "Apply"
        Me.KRapplycmd.UseVisualStyleBackColor = True
        '
        'KRsavechk
        '
        Me.KRsavechk.AutoSize = True
        Me.KRsavechk.Location = New System.Drawing.Point(252, 84)
        Me.KRsavechk.Name = "KRsavechk"
        Me.KRsavechk.Size = New System.Drawing.Size(100, 17)
        Me.KRsavechk.TabIndex = 20
        Me.KRsavechk.Text = "Save the Model"
        Me.KRsavechk.UseVisualStyleBackColor = True
        '
        'KRepochstxt
        '
        Me.KRepochstxt.Location = New System.Drawing.Point(297, 48)
        Me.KRepochstxt.Name = "KRepochstxt"
        Me.KRepochstxt.Size = New System.Drawing.Size(56, 20)
        Me.KRepochstxt.TabIndex = 19
        Me.KRepochstxt.Text = "10"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(250, 51)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(41, 13)
        Me.Label67.TabIndex = 18
        Me.Label67.Text = "Epochs"
        '
        'KRlosslst
        '
        Me.KRlosslst.FormattingEnabled = True
        Me.KRlosslst.Items.AddRange(New Object() {"sparse_categorical_crossentropy", "categorical_crossentropy", "binary_crossentropy"})
        Me.KRlosslst.Location = New System.Drawing.Point(17, 30)
        Me.KRlosslst.Name = "KRlosslst"
        Me.KRlosslst.Size = New System.Drawing.Size(222, 56)
        Me.KRlosslst.TabIndex = 17
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(5, 14)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 13)
        Me.Label66.TabIndex = 16
        Me.Label66.Text = "Loss"
        '
        'KRoptimizerlst
        '
        Me.KRoptimizerlst.ColumnWidth = 80
        Me.KRoptimizerlst.FormattingEnabled = True
        Me.KRoptimizerlst.Items.AddRange(New Object() {"adam", "SGD", "RMSprop", "Adagrad", "Adadelta", "Adamax", "Nadam"})
        Me.KRoptimizerlst.Location = New System.Drawing.Point(17, 104)
        Me.KRoptimizerlst.MultiColumn = True
        Me.KRoptimizerlst.Name = "KRoptimizerlst"
        Me.KRoptimizerlst.Size = New System.Drawing.Size(222, 56)
        Me.KRoptimizerlst.TabIndex = 15
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(-3, 88)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(52, 13)
        Me.Label65.TabIndex = 14
        Me.Label65.Text = "Optimizer"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.KRratiotxt)
        Me.GroupBox40.Controls.Add(Me.Label62)
        Me.GroupBox40.Controls.Add(Me.KRdropcmd)
        Me.GroupBox40.Controls.Add(Me.OPTsoft)
        Me.GroupBox40.Controls.Add(Me.OPTlinear)
        Me.GroupBox40.Controls.Add(Me.OPTsigmoid)
        Me.GroupBox40.Controls.Add(Me.OPTtanh)
        Me.GroupBox40.Controls.Add(Me.OPTrelu)
        Me.GroupBox40.Controls.Add(Me.KRneuronstxt)
        Me.GroupBox40.Controls.Add(Me.Label64)
        Me.GroupBox40.Controls.Add(Me.GroupBox58)
        Me.GroupBox40.Controls.Add(Me.GroupBox57)
        Me.GroupBox40.Controls.Add(Me.KRendcmd)
        Me.GroupBox40.Controls.Add(Me.KRdensecmd)
        Me.GroupBox40.Controls.Add(Me.KRflattencmd)
        Me.GroupBox40.Controls.Add(Me.KRstartcmd)
        Me.GroupBox40.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(481, 326)
        Me.GroupBox40.TabIndex = 0
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Sequential NN"
        '
        'KRratiotxt
        '
        Me.KRratiotxt.Location = New System.Drawing.Point(140, 295)
        Me.KRratiotxt.Name = "KRratiotxt"
        Me.KRratiotxt.Size = New System.Drawing.Size(36, 20)
        Me.KRratiotxt.TabIndex = 36
        Me.KRratiotxt.Text = "0.2"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(103, 299)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(32, 13)
        Me.Label62.TabIndex = 35
        Me.Label62.Text = "Ratio"
        '
        'KRdropcmd
        '
        Me.KRdropcmd.Location = New System.Drawing.Point(18, 292)
        Me.KRdropcmd.Name = "KRdropcmd"
        Me.KRdropcmd.Size = New System.Drawing.Size(77, 27)
        Me.KRdropcmd.TabIndex = 34
        Me.KRdropcmd.Text = "Drop Out"
        Me.KRdropcmd.UseVisualStyleBackColor = True
        '
        'OPTsoft
        '
        Me.OPTsoft.AutoSize = True
        Me.OPTsoft.Location = New System.Drawing.Point(416, 36)
        Me.OPTsoft.Name = "OPTsoft"
        Me.OPTsoft.Size = New System.Drawing.Size(64, 17)
        Me.OPTsoft.TabIndex = 33
        Me.OPTsoft.Text = "softmax"
        Me.OPTsoft.UseVisualStyleBackColor = True
        '
        'OPTlinear
        '
        Me.OPTlinear.AutoSize = True
        Me.OPTlinear.Location = New System.Drawing.Point(304, 36)
        Me.OPTlinear.Name = "OPTlinear"
        Me.OPTlinear.Size = New System.Drawing.Size(51, 17)
        Me.OPTlinear.TabIndex = 32
        Me.OPTlinear.Text = "linear"
        Me.OPTlinear.UseVisualStyleBackColor = True
        '
        'OPTsigmoid
        '
        Me.OPTsigmoid.AutoSize = True
        Me.OPTsigmoid.Location = New System.Drawing.Point(357, 36)
        Me.OPTsigmoid.Name = "OPTsigmoid"
        Me.OPTsigmoid.Size = New System.Drawing.Size(60, 17)
        Me.OPTsigmoid.TabIndex = 31
        Me.OPTsigmoid.Text = "sigmoid"
        Me.OPTsigmoid.UseVisualStyleBackColor = True
        '
        'OPTtanh
        '
        Me.OPTtanh.AutoSize = True
        Me.OPTtanh.Location = New System.Drawing.Point(357, 16)
        Me.OPTtanh.Name = "OPTtanh"
        Me.OPTtanh.Size = New System.Drawing.Size(47, 17)
        Me.OPTtanh.TabIndex = 30
        Me.OPTtanh.Text = "tanh"
        Me.OPTtanh.UseVisualStyleBackColor = True
        '
        'OPTrelu
        '
        Me.OPTrelu.AutoSize = True
        Me.OPTrelu.Checked = True
        Me.OPTrelu.Location = New System.Drawing.Point(304, 14)
        Me.OPTrelu.Name = "OPTrelu"
        Me.OPTrelu.Size = New System.Drawing.Size(43, 17)
        Me.OPTrelu.TabIndex = 28
        Me.OPTrelu.TabStop = True
        Me.OPTrelu.Text = "relu"
        Me.OPTrelu.UseVisualStyleBackColor = True
        '
        'KRneuronstxt
        '
        Me.KRneuronstxt.Location = New System.Drawing.Point(256, 32)
        Me.KRneuronstxt.Name = "KRneuronstxt"
        Me.KRneuronstxt.Size = New System.Drawing.Size(36, 20)
        Me.KRneuronstxt.TabIndex = 27
        Me.KRneuronstxt.Text = "128"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(253, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(47, 13)
        Me.Label64.TabIndex = 26
        Me.Label64.Text = "Neurons"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.RNNDropOutTxt)
        Me.GroupBox58.Controls.Add(Me.RNNDropOutCmd)
        Me.GroupBox58.Controls.Add(Me.GRUCmd)
        Me.GroupBox58.Controls.Add(Me.LSTMCmd)
        Me.GroupBox58.Controls.Add(Me.SimpleRNNCmd)
        Me.GroupBox58.Controls.Add(Me.EmbeddingList)
        Me.GroupBox58.Controls.Add(Me.RNNUnitsTxt)
        Me.GroupBox58.Controls.Add(Me.Label100)
        Me.GroupBox58.Controls.Add(Me.EmbeddingCmd)
        Me.GroupBox58.Controls.Add(Me.EmbeddingLengthTXT)
        Me.GroupBox58.Controls.Add(Me.Label99)
        Me.GroupBox58.Controls.Add(Me.EmbeddingOutputTXT)
        Me.GroupBox58.Controls.Add(Me.Label98)
        Me.GroupBox58.Controls.Add(Me.EmbeddingInputTXT)
        Me.GroupBox58.Controls.Add(Me.Label97)
        Me.GroupBox58.Enabled = False
        Me.GroupBox58.Location = New System.Drawing.Point(242, 56)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Size = New System.Drawing.Size(226, 231)
        Me.GroupBox58.TabIndex = 22
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = "RNN"
        '
        'RNNDropOutTxt
        '
        Me.RNNDropOutTxt.Location = New System.Drawing.Point(8, 64)
        Me.RNNDropOutTxt.Name = "RNNDropOutTxt"
        Me.RNNDropOutTxt.Size = New System.Drawing.Size(24, 20)
        Me.RNNDropOutTxt.TabIndex = 44
        Me.RNNDropOutTxt.Text = "0.3"
        '
        'RNNDropOutCmd
        '
        Me.RNNDropOutCmd.Location = New System.Drawing.Point(38, 58)
        Me.RNNDropOutCmd.Name = "RNNDropOutCmd"
        Me.RNNDropOutCmd.Size = New System.Drawing.Size(74, 32)
        Me.RNNDropOutCmd.TabIndex = 43
        Me.RNNDropOutCmd.Text = "S.DropOut"
        Me.RNNDropOutCmd.UseVisualStyleBackColor = True
        '
        'GRUCmd
        '
        Me.GRUCmd.Location = New System.Drawing.Point(132, 186)
        Me.GRUCmd.Name = "GRUCmd"
        Me.GRUCmd.Size = New System.Drawing.Size(88, 32)
        Me.GRUCmd.TabIndex = 42
        Me.GRUCmd.Text = "GRU"
        Me.GRUCmd.UseVisualStyleBackColor = True
        '
        'LSTMCmd
        '
        Me.LSTMCmd.Location = New System.Drawing.Point(132, 148)
        Me.LSTMCmd.Name = "LSTMCmd"
        Me.LSTMCmd.Size = New System.Drawing.Size(88, 32)
        Me.LSTMCmd.TabIndex = 41
        Me.LSTMCmd.Text = "LSTM"
        Me.LSTMCmd.UseVisualStyleBackColor = True
        '
        'SimpleRNNCmd
        '
        Me.SimpleRNNCmd.Location = New System.Drawing.Point(132, 110)
        Me.SimpleRNNCmd.Name = "SimpleRNNCmd"
        Me.SimpleRNNCmd.Size = New System.Drawing.Size(88, 32)
        Me.SimpleRNNCmd.TabIndex = 40
        Me.SimpleRNNCmd.Text = "Simple RNN"
        Me.SimpleRNNCmd.UseVisualStyleBackColor = True
        '
        'EmbeddingList
        '
        Me.EmbeddingList.FormattingEnabled = True
        Me.EmbeddingList.Items.AddRange(New Object() {"tanh", "sigmoid", "linear", "relu"})
        Me.EmbeddingList.Location = New System.Drawing.Point(12, 143)
        Me.EmbeddingList.Name = "EmbeddingList"
        Me.EmbeddingList.Size = New System.Drawing.Size(71, 69)
        Me.EmbeddingList.TabIndex = 39
        '
        'RNNUnitsTxt
        '
        Me.RNNUnitsTxt.Location = New System.Drawing.Point(44, 113)
        Me.RNNUnitsTxt.Name = "RNNUnitsTxt"
        Me.RNNUnitsTxt.Size = New System.Drawing.Size(24, 20)
        Me.RNNUnitsTxt.TabIndex = 38
        Me.RNNUnitsTxt.Text = "16"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 117)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(31, 13)
        Me.Label100.TabIndex = 37
        Me.Label100.Text = "Units"
        '
        'EmbeddingCmd
        '
        Me.EmbeddingCmd.Location = New System.Drawing.Point(132, 58)
        Me.EmbeddingCmd.Name = "EmbeddingCmd"
        Me.EmbeddingCmd.Size = New System.Drawing.Size(88, 32)
        Me.EmbeddingCmd.TabIndex = 36
        Me.EmbeddingCmd.Text = "Embedding"
        Me.EmbeddingCmd.UseVisualStyleBackColor = True
        '
        'EmbeddingLengthTXT
        '
        Me.EmbeddingLengthTXT.Location = New System.Drawing.Point(188, 27)
        Me.EmbeddingLengthTXT.Name = "EmbeddingLengthTXT"
        Me.EmbeddingLengthTXT.Size = New System.Drawing.Size(32, 20)
        Me.EmbeddingLengthTXT.TabIndex = 35
        Me.EmbeddingLengthTXT.Text = "None"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(150, 31)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 13)
        Me.Label99.TabIndex = 34
        Me.Label99.Text = "Length"
        '
        'EmbeddingOutputTXT
        '
        Me.EmbeddingOutputTXT.Location = New System.Drawing.Point(115, 27)
        Me.EmbeddingOutputTXT.Name = "EmbeddingOutputTXT"
        Me.EmbeddingOutputTXT.Size = New System.Drawing.Size(24, 20)
        Me.EmbeddingOutputTXT.TabIndex = 33
        Me.EmbeddingOutputTXT.Text = "32"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(80, 31)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(41, 13)
        Me.Label98.TabIndex = 32
        Me.Label98.Text = "Output"
        '
        'EmbeddingInputTXT
        '
        Me.EmbeddingInputTXT.Location = New System.Drawing.Point(44, 27)
        Me.EmbeddingInputTXT.Name = "EmbeddingInputTXT"
        Me.EmbeddingInputTXT.Size = New System.Drawing.Size(24, 20)
        Me.EmbeddingInputTXT.TabIndex = 31
        Me.EmbeddingInputTXT.Text = "16"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 31)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(33, 13)
        Me.Label97.TabIndex = 30
        Me.Label97.Text = "Input"
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.MaxPoolSize2)
        Me.GroupBox57.Controls.Add(Me.MaxPoolSize1)
        Me.GroupBox57.Controls.Add(Me.Label96)
        Me.GroupBox57.Controls.Add(Me.MaxPoolStride2)
        Me.GroupBox57.Controls.Add(Me.MaxPoolStride1)
        Me.GroupBox57.Controls.Add(Me.Label95)
        Me.GroupBox57.Controls.Add(Me.MaxPoolCmd)
        Me.GroupBox57.Controls.Add(Me.ConvBatchCmd)
        Me.GroupBox57.Controls.Add(Me.ConvInput3)
        Me.GroupBox57.Controls.Add(Me.ConvInput2)
        Me.GroupBox57.Controls.Add(Me.ConvInput1)
        Me.GroupBox57.Controls.Add(Me.Label94)
        Me.GroupBox57.Controls.Add(Me.ConvPaddingCheck)
        Me.GroupBox57.Controls.Add(Me.ConvSigmoidOP)
        Me.GroupBox57.Controls.Add(Me.ConvStride2)
        Me.GroupBox57.Controls.Add(Me.ConvStride1)
        Me.GroupBox57.Controls.Add(Me.Label93)
        Me.GroupBox57.Controls.Add(Me.ConvLinearOP)
        Me.GroupBox57.Controls.Add(Me.ConvTanhOP)
        Me.GroupBox57.Controls.Add(Me.ConvReluOP)
        Me.GroupBox57.Controls.Add(Me.Label92)
        Me.GroupBox57.Controls.Add(Me.ConvKernelTxt2)
        Me.GroupBox57.Controls.Add(Me.ConvKernelTxt1)
        Me.GroupBox57.Controls.Add(Me.Label91)
        Me.GroupBox57.Controls.Add(Me.ConvFiltersTxt)
        Me.GroupBox57.Controls.Add(Me.Label90)
        Me.GroupBox57.Controls.Add(Me.ConvCmd)
        Me.GroupBox57.Enabled = False
        Me.GroupBox57.Location = New System.Drawing.Point(10, 56)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Size = New System.Drawing.Size(226, 231)
        Me.GroupBox57.TabIndex = 21
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "CNN"
        '
        'MaxPoolSize2
        '
        Me.MaxPoolSize2.Location = New System.Drawing.Point(50, 157)
        Me.MaxPoolSize2.Name = "MaxPoolSize2"
        Me.MaxPoolSize2.Size = New System.Drawing.Size(24, 20)
        Me.MaxPoolSize2.TabIndex = 53
        Me.MaxPoolSize2.Text = "2"
        '
        'MaxPoolSize1
        '
        Me.MaxPoolSize1.Location = New System.Drawing.Point(24, 157)
        Me.MaxPoolSize1.Name = "MaxPoolSize1"
        Me.MaxPoolSize1.Size = New System.Drawing.Size(24, 20)
        Me.MaxPoolSize1.TabIndex = 52
        Me.MaxPoolSize1.Text = "2"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(-2, 161)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(26, 13)
        Me.Label96.TabIndex = 51
        Me.Label96.Text = "Size"
        '
        'MaxPoolStride2
        '
        Me.MaxPoolStride2.Location = New System.Drawing.Point(134, 157)
        Me.MaxPoolStride2.Name = "MaxPoolStride2"
        Me.MaxPoolStride2.Size = New System.Drawing.Size(24, 20)
        Me.MaxPoolStride2.TabIndex = 50
        Me.MaxPoolStride2.Text = "2"
        '
        'MaxPoolStride1
        '
        Me.MaxPoolStride1.Location = New System.Drawing.Point(107, 157)
        Me.MaxPoolStride1.Name = "MaxPoolStride1"
        Me.MaxPoolStride1.Size = New System.Drawing.Size(24, 20)
        Me.MaxPoolStride1.TabIndex = 49
        Me.MaxPoolStride1.Text = "2"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(76, 161)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(35, 13)
        Me.Label95.TabIndex = 48
        Me.Label95.Text = "Stride"
        '
        'MaxPoolCmd
        '
        Me.MaxPoolCmd.Location = New System.Drawing.Point(160, 151)
        Me.MaxPoolCmd.Name = "MaxPoolCmd"
        Me.MaxPoolCmd.Size = New System.Drawing.Size(60, 32)
        Me.MaxPoolCmd.TabIndex = 47
        Me.MaxPoolCmd.Text = "MaxPool"
        Me.MaxPoolCmd.UseVisualStyleBackColor = True
        '
        'ConvBatchCmd
        '
        Me.ConvBatchCmd.Location = New System.Drawing.Point(160, 187)
        Me.ConvBatchCmd.Name = "ConvBatchCmd"
        Me.ConvBatchCmd.Size = New System.Drawing.Size(60, 32)
        Me.ConvBatchCmd.TabIndex = 46
        Me.ConvBatchCmd.Text = "Batch"
        Me.ConvBatchCmd.UseVisualStyleBackColor = True
        '
        'ConvInput3
        '
        Me.ConvInput3.Location = New System.Drawing.Point(184, 54)
        Me.ConvInput3.Name = "ConvInput3"
        Me.ConvInput3.Size = New System.Drawing.Size(32, 20)
        Me.ConvInput3.TabIndex = 45
        Me.ConvInput3.Text = "3"
        '
        'ConvInput2
        '
        Me.ConvInput2.Location = New System.Drawing.Point(149, 54)
        Me.ConvInput2.Name = "ConvInput2"
        Me.ConvInput2.Size = New System.Drawing.Size(32, 20)
        Me.ConvInput2.TabIndex = 44
        Me.ConvInput2.Text = "256"
        '
        'ConvInput1
        '
        Me.ConvInput1.Location = New System.Drawing.Point(114, 54)
        Me.ConvInput1.Name = "ConvInput1"
        Me.ConvInput1.Size = New System.Drawing.Size(32, 20)
        Me.ConvInput1.TabIndex = 43
        Me.ConvInput1.Text = "256"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(81, 58)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(33, 13)
        Me.Label94.TabIndex = 42
        Me.Label94.Text = "Input"
        '
        'ConvPaddingCheck
        '
        Me.ConvPaddingCheck.AutoSize = True
        Me.ConvPaddingCheck.Location = New System.Drawing.Point(89, 124)
        Me.ConvPaddingCheck.Name = "ConvPaddingCheck"
        Me.ConvPaddingCheck.Size = New System.Drawing.Size(64, 17)
        Me.ConvPaddingCheck.TabIndex = 41
        Me.ConvPaddingCheck.Text = "Padding"
        Me.ConvPaddingCheck.UseVisualStyleBackColor = True
        '
        'ConvSigmoidOP
        '
        Me.ConvSigmoidOP.AutoSize = True
        Me.ConvSigmoidOP.Location = New System.Drawing.Point(9, 117)
        Me.ConvSigmoidOP.Name = "ConvSigmoidOP"
        Me.ConvSigmoidOP.Size = New System.Drawing.Size(60, 17)
        Me.ConvSigmoidOP.TabIndex = 36
        Me.ConvSigmoidOP.Text = "sigmoid"
        Me.ConvSigmoidOP.UseVisualStyleBackColor = True
        '
        'ConvStride2
        '
        Me.ConvStride2.Location = New System.Drawing.Point(149, 87)
        Me.ConvStride2.Name = "ConvStride2"
        Me.ConvStride2.Size = New System.Drawing.Size(32, 20)
        Me.ConvStride2.TabIndex = 40
        Me.ConvStride2.Text = "1"
        '
        'ConvStride1
        '
        Me.ConvStride1.Location = New System.Drawing.Point(114, 87)
        Me.ConvStride1.Name = "ConvStride1"
        Me.ConvStride1.Size = New System.Drawing.Size(32, 20)
        Me.ConvStride1.TabIndex = 39
        Me.ConvStride1.Text = "1"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(81, 91)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(35, 13)
        Me.Label93.TabIndex = 38
        Me.Label93.Text = "Stride"
        '
        'ConvLinearOP
        '
        Me.ConvLinearOP.AutoSize = True
        Me.ConvLinearOP.Location = New System.Drawing.Point(9, 98)
        Me.ConvLinearOP.Name = "ConvLinearOP"
        Me.ConvLinearOP.Size = New System.Drawing.Size(51, 17)
        Me.ConvLinearOP.TabIndex = 37
        Me.ConvLinearOP.Text = "linear"
        Me.ConvLinearOP.UseVisualStyleBackColor = True
        '
        'ConvTanhOP
        '
        Me.ConvTanhOP.AutoSize = True
        Me.ConvTanhOP.Location = New System.Drawing.Point(9, 79)
        Me.ConvTanhOP.Name = "ConvTanhOP"
        Me.ConvTanhOP.Size = New System.Drawing.Size(47, 17)
        Me.ConvTanhOP.TabIndex = 35
        Me.ConvTanhOP.Text = "tanh"
        Me.ConvTanhOP.UseVisualStyleBackColor = True
        '
        'ConvReluOP
        '
        Me.ConvReluOP.AutoSize = True
        Me.ConvReluOP.Checked = True
        Me.ConvReluOP.Location = New System.Drawing.Point(9, 60)
        Me.ConvReluOP.Name = "ConvReluOP"
        Me.ConvReluOP.Size = New System.Drawing.Size(43, 17)
        Me.ConvReluOP.TabIndex = 34
        Me.ConvReluOP.TabStop = True
        Me.ConvReluOP.Text = "relu"
        Me.ConvReluOP.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 44)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(35, 13)
        Me.Label92.TabIndex = 33
        Me.Label92.Text = "Activ."
        '
        'ConvKernelTxt2
        '
        Me.ConvKernelTxt2.Location = New System.Drawing.Point(149, 21)
        Me.ConvKernelTxt2.Name = "ConvKernelTxt2"
        Me.ConvKernelTxt2.Size = New System.Drawing.Size(32, 20)
        Me.ConvKernelTxt2.TabIndex = 32
        Me.ConvKernelTxt2.Text = "4"
        '
        'ConvKernelTxt1
        '
        Me.ConvKernelTxt1.Location = New System.Drawing.Point(114, 21)
        Me.ConvKernelTxt1.Name = "ConvKernelTxt1"
        Me.ConvKernelTxt1.Size = New System.Drawing.Size(32, 20)
        Me.ConvKernelTxt1.TabIndex = 31
        Me.ConvKernelTxt1.Text = "4"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(77, 25)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(37, 13)
        Me.Label91.TabIndex = 30
        Me.Label91.Text = "Kernel"
        '
        'ConvFiltersTxt
        '
        Me.ConvFiltersTxt.Location = New System.Drawing.Point(40, 21)
        Me.ConvFiltersTxt.Name = "ConvFiltersTxt"
        Me.ConvFiltersTxt.Size = New System.Drawing.Size(29, 20)
        Me.ConvFiltersTxt.TabIndex = 29
        Me.ConvFiltersTxt.Text = "32"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(5, 25)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(36, 13)
        Me.Label90.TabIndex = 28
        Me.Label90.Text = "Filters"
        '
        'ConvCmd
        '
        Me.ConvCmd.Location = New System.Drawing.Point(160, 115)
        Me.ConvCmd.Name = "ConvCmd"
        Me.ConvCmd.Size = New System.Drawing.Size(60, 32)
        Me.ConvCmd.TabIndex = 7
        Me.ConvCmd.Text = "Conv2D"
        Me.ConvCmd.UseVisualStyleBackColor = True
        '
        'KRendcmd
        '
        Me.KRendcmd.Location = New System.Drawing.Point(374, 292)
        Me.KRendcmd.Name = "KRendcmd"
        Me.KRendcmd.Size = New System.Drawing.Size(77, 27)
        Me.KRendcmd.TabIndex = 10
        Me.KRendcmd.Text = "End"
        Me.KRendcmd.UseVisualStyleBackColor = True
        '
        'KRdensecmd
        '
        Me.KRdensecmd.Location = New System.Drawing.Point(170, 22)
        Me.KRdensecmd.Name = "KRdensecmd"
        Me.KRdensecmd.Size = New System.Drawing.Size(77, 27)
        Me.KRdensecmd.TabIndex = 8
        Me.KRdensecmd.Text = "Dense"
        Me.KRdensecmd.UseVisualStyleBackColor = True
        '
        'KRflattencmd
        '
        Me.KRflattencmd.Location = New System.Drawing.Point(89, 22)
        Me.KRflattencmd.Name = "KRflattencmd"
        Me.KRflattencmd.Size = New System.Drawing.Size(77, 27)
        Me.KRflattencmd.TabIndex = 7
        Me.KRflattencmd.Text = "Flatten"
        Me.KRflattencmd.UseVisualStyleBackColor = True
        '
        'KRstartcmd
        '
        Me.KRstartcmd.Location = New System.Drawing.Point(9, 22)
        Me.KRstartcmd.Name = "KRstartcmd"
        Me.KRstartcmd.Size = New System.Drawing.Size(77, 27)
        Me.KRstartcmd.TabIndex = 6
        Me.KRstartcmd.Text = "Start"
        Me.KRstartcmd.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.TabControl5)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(525, 551)
        Me.TabPage20.TabIndex = 8
        Me.TabPage20.Text = "NLP"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage23)
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Controls.Add(Me.TabPage28)
        Me.TabControl5.Controls.Add(Me.TabPage29)
        Me.TabControl5.Controls.Add(Me.TabPage26)
        Me.TabControl5.Location = New System.Drawing.Point(6, 6)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(513, 542)
        Me.TabControl5.TabIndex = 0
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox43)
        Me.TabPage23.Controls.Add(Me.GroupBox42)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(505, 516)
        Me.TabPage23.TabIndex = 0
        Me.TabPage23.Text = "Read"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.nlpr_readpdfcmd)
        Me.GroupBox43.Controls.Add(Me.nlpr_pdftexttxt)
        Me.GroupBox43.Controls.Add(Me.Label70)
        Me.GroupBox43.Location = New System.Drawing.Point(14, 280)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(476, 126)
        Me.GroupBox43.TabIndex = 1
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "PDF File"
        '
        'nlpr_readpdfcmd
        '
        Me.nlpr_readpdfcmd.Location = New System.Drawing.Point(252, 64)
        Me.nlpr_readpdfcmd.Name = "nlpr_readpdfcmd"
        Me.nlpr_readpdfcmd.Size = New System.Drawing.Size(216, 41)
        Me.nlpr_readpdfcmd.TabIndex = 9
        Me.nlpr_readpdfcmd.Text = "Read PDF"
        Me.nlpr_readpdfcmd.UseVisualStyleBackColor = True
        '
        'nlpr_pdftexttxt
        '
        Me.nlpr_pdftexttxt.Location = New System.Drawing.Point(40, 23)
        Me.nlpr_pdftexttxt.Name = "nlpr_pdftexttxt"
        Me.nlpr_pdftexttxt.Size = New System.Drawing.Size(428, 20)
        Me.nlpr_pdftexttxt.TabIndex = 8
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(9, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(26, 13)
        Me.Label70.TabIndex = 7
        Me.Label70.Text = "File "
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.nlp_readcmd)
        Me.GroupBox42.Controls.Add(Me.nlpr_writecmd)
        Me.GroupBox42.Controls.Add(Me.nlpr_append)
        Me.GroupBox42.Controls.Add(Me.nlpr_write)
        Me.GroupBox42.Controls.Add(Me.nlpr_texttxt)
        Me.GroupBox42.Controls.Add(Me.nlpr_filetxt)
        Me.GroupBox42.Controls.Add(Me.Label69)
        Me.GroupBox42.Controls.Add(Me.Label68)
        Me.GroupBox42.Location = New System.Drawing.Point(14, 16)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(476, 235)
        Me.GroupBox42.TabIndex = 0
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Write"
        '
        'nlp_readcmd
        '
        Me.nlp_readcmd.Location = New System.Drawing.Point(249, 172)
        Me.nlp_readcmd.Name = "nlp_readcmd"
        Me.nlp_readcmd.Size = New System.Drawing.Size(216, 41)
        Me.nlp_readcmd.TabIndex = 7
        Me.nlp_readcmd.Text = "Read"
        Me.nlp_readcmd.UseVisualStyleBackColor = True
        '
        'nlpr_writecmd
        '
        Me.nlpr_writecmd.Location = New System.Drawing.Point(249, 116)
        Me.nlpr_writecmd.Name = "nlpr_writecmd"
        Me.nlpr_writecmd.Size = New System.Drawing.Size(216, 41)
        Me.nlpr_writecmd.TabIndex = 6
        Me.nlpr_writecmd.Text = "Write"
        Me.nlpr_writecmd.UseVisualStyleBackColor = True
        '
        'nlpr_append
        '
        Me.nlpr_append.AutoSize = True
        Me.nlpr_append.Location = New System.Drawing.Point(119, 144)
        Me.nlpr_append.Name = "nlpr_append"
        Me.nlpr_append.Size = New System.Drawing.Size(62, 17)
        Me.nlpr_append.TabIndex = 5
        Me.nlpr_append.Text = "Append"
        Me.nlpr_append.UseVisualStyleBackColor = True
        '
        'nlpr_write
        '
        Me.nlpr_write.AutoSize = True
        Me.nlpr_write.Checked = True
        Me.nlpr_write.Location = New System.Drawing.Point(37, 144)
        Me.nlpr_write.Name = "nlpr_write"
        Me.nlpr_write.Size = New System.Drawing.Size(51, 17)
        Me.nlpr_write.TabIndex = 4
        Me.nlpr_write.TabStop = True
        Me.nlpr_write.Text = "Write"
        Me.nlpr_write.UseVisualStyleBackColor = True
        '
        'nlpr_texttxt
        '
        Me.nlpr_texttxt.Location = New System.Drawing.Point(37, 54)
        Me.nlpr_texttxt.Multiline = True
        Me.nlpr_texttxt.Name = "nlpr_texttxt"
        Me.nlpr_texttxt.Size = New System.Drawing.Size(428, 42)
        Me.nlpr_texttxt.TabIndex = 3
        '
        'nlpr_filetxt
        '
        Me.nlpr_filetxt.Location = New System.Drawing.Point(37, 23)
        Me.nlpr_filetxt.Name = "nlpr_filetxt"
        Me.nlpr_filetxt.Size = New System.Drawing.Size(428, 20)
        Me.nlpr_filetxt.TabIndex = 2
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(6, 51)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 13)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Text"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 24)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 13)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "File "
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.GroupBox45)
        Me.TabPage24.Controls.Add(Me.GroupBox44)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(505, 516)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Search"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.nlps_inv)
        Me.GroupBox45.Controls.Add(Me.Button115)
        Me.GroupBox45.Controls.Add(Me.Button112)
        Me.GroupBox45.Controls.Add(Me.nlps_symbol)
        Me.GroupBox45.Controls.Add(Me.Label77)
        Me.GroupBox45.Controls.Add(Me.Button113)
        Me.GroupBox45.Controls.Add(Me.nlps_notspace)
        Me.GroupBox45.Controls.Add(Me.Label78)
        Me.GroupBox45.Controls.Add(Me.Button114)
        Me.GroupBox45.Controls.Add(Me.nlps_notalpha)
        Me.GroupBox45.Controls.Add(Me.Label79)
        Me.GroupBox45.Controls.Add(Me.Button111)
        Me.GroupBox45.Controls.Add(Me.nlps_notdigit)
        Me.GroupBox45.Controls.Add(Me.Label76)
        Me.GroupBox45.Controls.Add(Me.Button110)
        Me.GroupBox45.Controls.Add(Me.nlps_space)
        Me.GroupBox45.Controls.Add(Me.Label75)
        Me.GroupBox45.Controls.Add(Me.Button109)
        Me.GroupBox45.Controls.Add(Me.nlps_alpha)
        Me.GroupBox45.Controls.Add(Me.Label74)
        Me.GroupBox45.Controls.Add(Me.Button106)
        Me.GroupBox45.Controls.Add(Me.Button107)
        Me.GroupBox45.Controls.Add(Me.nlps_digit)
        Me.GroupBox45.Controls.Add(Me.Label73)
        Me.GroupBox45.Controls.Add(Me.nlps_pattern)
        Me.GroupBox45.Controls.Add(Me.Label72)
        Me.GroupBox45.Location = New System.Drawing.Point(17, 153)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Size = New System.Drawing.Size(466, 304)
        Me.GroupBox45.TabIndex = 1
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Pattern"
        '
        'nlps_inv
        '
        Me.nlps_inv.AutoSize = True
        Me.nlps_inv.Location = New System.Drawing.Point(243, 163)
        Me.nlps_inv.Name = "nlps_inv"
        Me.nlps_inv.Size = New System.Drawing.Size(63, 17)
        Me.nlps_inv.TabIndex = 30
        Me.nlps_inv.Text = "Inverse"
        Me.nlps_inv.UseVisualStyleBackColor = True
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(390, 166)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(52, 23)
        Me.Button115.TabIndex = 29
        Me.Button115.Text = "Reset"
        Me.Button115.UseVisualStyleBackColor = True
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(108, 222)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(52, 23)
        Me.Button112.TabIndex = 28
        Me.Button112.Text = "Add"
        Me.Button112.UseVisualStyleBackColor = True
        '
        'nlps_symbol
        '
        Me.nlps_symbol.Location = New System.Drawing.Point(71, 223)
        Me.nlps_symbol.Name = "nlps_symbol"
        Me.nlps_symbol.Size = New System.Drawing.Size(31, 20)
        Me.nlps_symbol.TabIndex = 27
        Me.nlps_symbol.Text = "-"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(9, 226)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 13)
        Me.Label77.TabIndex = 26
        Me.Label77.Text = "Symbol"
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(108, 192)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(52, 23)
        Me.Button113.TabIndex = 25
        Me.Button113.Text = "Add"
        Me.Button113.UseVisualStyleBackColor = True
        '
        'nlps_notspace
        '
        Me.nlps_notspace.Location = New System.Drawing.Point(71, 193)
        Me.nlps_notspace.Name = "nlps_notspace"
        Me.nlps_notspace.Size = New System.Drawing.Size(31, 20)
        Me.nlps_notspace.TabIndex = 24
        Me.nlps_notspace.Text = "1"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(9, 196)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(56, 13)
        Me.Label78.TabIndex = 23
        Me.Label78.Text = "Not Space"
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(108, 162)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(52, 23)
        Me.Button114.TabIndex = 22
        Me.Button114.Text = "Add"
        Me.Button114.UseVisualStyleBackColor = True
        '
        'nlps_notalpha
        '
        Me.nlps_notalpha.Location = New System.Drawing.Point(71, 163)
        Me.nlps_notalpha.Name = "nlps_notalpha"
        Me.nlps_notalpha.Size = New System.Drawing.Size(31, 20)
        Me.nlps_notalpha.TabIndex = 21
        Me.nlps_notalpha.Text = "1"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(9, 166)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(54, 13)
        Me.Label79.TabIndex = 20
        Me.Label79.Text = "Not Alpha"
        '
        'Button111
        '
        Me.Button111.Location = New System.Drawing.Point(108, 131)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(52, 23)
        Me.Button111.TabIndex = 19
        Me.Button111.Text = "Add"
        Me.Button111.UseVisualStyleBackColor = True
        '
        'nlps_notdigit
        '
        Me.nlps_notdigit.Location = New System.Drawing.Point(71, 132)
        Me.nlps_notdigit.Name = "nlps_notdigit"
        Me.nlps_notdigit.Size = New System.Drawing.Size(31, 20)
        Me.nlps_notdigit.TabIndex = 18
        Me.nlps_notdigit.Text = "1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(9, 135)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(48, 13)
        Me.Label76.TabIndex = 17
        Me.Label76.Text = "Not Digit"
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(108, 101)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(52, 23)
        Me.Button110.TabIndex = 16
        Me.Button110.Text = "Add"
        Me.Button110.UseVisualStyleBackColor = True
        '
        'nlps_space
        '
        Me.nlps_space.Location = New System.Drawing.Point(71, 102)
        Me.nlps_space.Name = "nlps_space"
        Me.nlps_space.Size = New System.Drawing.Size(31, 20)
        Me.nlps_space.TabIndex = 15
        Me.nlps_space.Text = "1"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(9, 105)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(36, 13)
        Me.Label75.TabIndex = 14
        Me.Label75.Text = "Space"
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(108, 71)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(52, 23)
        Me.Button109.TabIndex = 13
        Me.Button109.Text = "Add"
        Me.Button109.UseVisualStyleBackColor = True
        '
        'nlps_alpha
        '
        Me.nlps_alpha.Location = New System.Drawing.Point(71, 72)
        Me.nlps_alpha.Name = "nlps_alpha"
        Me.nlps_alpha.Size = New System.Drawing.Size(31, 20)
        Me.nlps_alpha.TabIndex = 12
        Me.nlps_alpha.Text = "1"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(9, 75)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(54, 13)
        Me.Label74.TabIndex = 11
        Me.Label74.Text = "Alphanum"
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(351, 253)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(101, 36)
        Me.Button106.TabIndex = 10
        Me.Button106.Text = "Search"
        Me.Button106.UseVisualStyleBackColor = True
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(108, 41)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(52, 23)
        Me.Button107.TabIndex = 9
        Me.Button107.Text = "Add"
        Me.Button107.UseVisualStyleBackColor = True
        '
        'nlps_digit
        '
        Me.nlps_digit.Location = New System.Drawing.Point(71, 42)
        Me.nlps_digit.Name = "nlps_digit"
        Me.nlps_digit.Size = New System.Drawing.Size(31, 20)
        Me.nlps_digit.TabIndex = 8
        Me.nlps_digit.Text = "1"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(9, 45)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 13)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "Digit"
        '
        'nlps_pattern
        '
        Me.nlps_pattern.Location = New System.Drawing.Point(243, 133)
        Me.nlps_pattern.Name = "nlps_pattern"
        Me.nlps_pattern.Size = New System.Drawing.Size(199, 20)
        Me.nlps_pattern.TabIndex = 6
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(194, 136)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(43, 13)
        Me.Label72.TabIndex = 5
        Me.Label72.Text = "Pattern"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.Button108)
        Me.GroupBox44.Controls.Add(Me.nlps_word)
        Me.GroupBox44.Controls.Add(Me.Label71)
        Me.GroupBox44.Location = New System.Drawing.Point(16, 33)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(467, 79)
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Word"
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(352, 27)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(101, 27)
        Me.Button108.TabIndex = 11
        Me.Button108.Text = "Search"
        Me.Button108.UseVisualStyleBackColor = True
        '
        'nlps_word
        '
        Me.nlps_word.Location = New System.Drawing.Point(77, 30)
        Me.nlps_word.Name = "nlps_word"
        Me.nlps_word.Size = New System.Drawing.Size(266, 20)
        Me.nlps_word.TabIndex = 4
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(17, 33)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(54, 13)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "The Word"
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.GroupBox50)
        Me.TabPage28.Controls.Add(Me.GroupBox49)
        Me.TabPage28.Controls.Add(Me.GroupBox48)
        Me.TabPage28.Controls.Add(Me.GroupBox47)
        Me.TabPage28.Controls.Add(Me.GroupBox46)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage28.Size = New System.Drawing.Size(505, 516)
        Me.TabPage28.TabIndex = 5
        Me.TabPage28.Text = "Token"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.CheckBox17)
        Me.GroupBox50.Controls.Add(Me.CheckBox18)
        Me.GroupBox50.Controls.Add(Me.Button120)
        Me.GroupBox50.Location = New System.Drawing.Point(13, 419)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(479, 82)
        Me.GroupBox50.TabIndex = 4
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Displacy"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(167, 36)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox17.TabIndex = 11
        Me.CheckBox17.Text = "Dep"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(23, 36)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(56, 17)
        Me.CheckBox18.TabIndex = 10
        Me.CheckBox18.Text = "Enitity"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Button120
        '
        Me.Button120.Location = New System.Drawing.Point(367, 30)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(101, 27)
        Me.Button120.TabIndex = 9
        Me.Button120.Text = "Apply"
        Me.Button120.UseVisualStyleBackColor = True
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.CheckBox14)
        Me.GroupBox49.Controls.Add(Me.CheckBox15)
        Me.GroupBox49.Controls.Add(Me.CheckBox16)
        Me.GroupBox49.Controls.Add(Me.Button119)
        Me.GroupBox49.Location = New System.Drawing.Point(13, 321)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(479, 82)
        Me.GroupBox49.TabIndex = 3
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Chunks"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(210, 36)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox14.TabIndex = 12
        Me.CheckBox14.Text = "Start and End"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
    End Sub

End Class
