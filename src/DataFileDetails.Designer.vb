<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataFileDetails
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rlbl5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rlbl4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rlbl3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.rlbl2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rlbl1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.columnslbl = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.noofrowslbl = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fnamelbl = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.backcmd = New System.Windows.Forms.Button()
        Me.featuregroup = New System.Windows.Forms.GroupBox()
        Me.xcount = New System.Windows.Forms.Label()
        Me.listcount = New System.Windows.Forms.Label()
        Me.ycmd = New System.Windows.Forms.Button()
        Me.xcmd = New System.Windows.Forms.Button()
        Me.ylst = New System.Windows.Forms.ListBox()
        Me.xlst = New System.Windows.Forms.ListBox()
        Me.Alllst = New System.Windows.Forms.ListBox()
        Me.resetcmd = New System.Windows.Forms.Button()
        Me.delimitergroup = New System.Windows.Forms.GroupBox()
        Me.dtxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.d6lbl = New System.Windows.Forms.Button()
        Me.d5lbl = New System.Windows.Forms.Button()
        Me.d4lbl = New System.Windows.Forms.Button()
        Me.d3lbl = New System.Windows.Forms.Button()
        Me.d2lbl = New System.Windows.Forms.Button()
        Me.d1lbl = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.featuregroup.SuspendLayout()
        Me.delimitergroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rlbl5)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.rlbl4)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.rlbl3)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.rlbl2)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.rlbl1)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.columnslbl)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.noofrowslbl)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.fnamelbl)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(720, 181)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Details"
        '
        'rlbl5
        '
        Me.rlbl5.AutoSize = True
        Me.rlbl5.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.rlbl5.Location = New System.Drawing.Point(113, 160)
        Me.rlbl5.Name = "rlbl5"
        Me.rlbl5.Size = New System.Drawing.Size(13, 13)
        Me.rlbl5.TabIndex = 15
        Me.rlbl5.Text = "--"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(13, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Fifth row : "
        '
        'rlbl4
        '
        Me.rlbl4.AutoSize = True
        Me.rlbl4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.rlbl4.Location = New System.Drawing.Point(113, 140)
        Me.rlbl4.Name = "rlbl4"
        Me.rlbl4.Size = New System.Drawing.Size(13, 13)
        Me.rlbl4.TabIndex = 13
        Me.rlbl4.Text = "--"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Fourth row : "
        '
        'rlbl3
        '
        Me.rlbl3.AutoSize = True
        Me.rlbl3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.rlbl3.Location = New System.Drawing.Point(113, 120)
        Me.rlbl3.Name = "rlbl3"
        Me.rlbl3.Size = New System.Drawing.Size(13, 13)
        Me.rlbl3.TabIndex = 11
        Me.rlbl3.Text = "--"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Third row : "
        '
        'rlbl2
        '
        Me.rlbl2.AutoSize = True
        Me.rlbl2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.rlbl2.Location = New System.Drawing.Point(113, 100)
        Me.rlbl2.Name = "rlbl2"
        Me.rlbl2.Size = New System.Drawing.Size(13, 13)
        Me.rlbl2.TabIndex = 9
        Me.rlbl2.Text = "--"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Second row : "
        '
        'rlbl1
        '
        Me.rlbl1.AutoSize = True
        Me.rlbl1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.rlbl1.Location = New System.Drawing.Point(113, 80)
        Me.rlbl1.Name = "rlbl1"
        Me.rlbl1.Size = New System.Drawing.Size(13, 13)
        Me.rlbl1.TabIndex = 7
        Me.rlbl1.Text = "--"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "First row : "
        '
        'columnslbl
        '
        Me.columnslbl.AutoSize = True
        Me.columnslbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.columnslbl.Location = New System.Drawing.Point(113, 60)
        Me.columnslbl.Name = "columnslbl"
        Me.columnslbl.Size = New System.Drawing.Size(13, 13)
        Me.columnslbl.TabIndex = 5
        Me.columnslbl.Text = "--"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Columns : "
        '
        'noofrowslbl
        '
        Me.noofrowslbl.AutoSize = True
        Me.noofrowslbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.noofrowslbl.Location = New System.Drawing.Point(113, 40)
        Me.noofrowslbl.Name = "noofrowslbl"
        Me.noofrowslbl.Size = New System.Drawing.Size(13, 13)
        Me.noofrowslbl.TabIndex = 3
        Me.noofrowslbl.Text = "--"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "No. of rows : "
        '
        'fnamelbl
        '
        Me.fnamelbl.AutoSize = True
        Me.fnamelbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.fnamelbl.Location = New System.Drawing.Point(113, 20)
        Me.fnamelbl.Name = "fnamelbl"
        Me.fnamelbl.Size = New System.Drawing.Size(13, 13)
        Me.fnamelbl.TabIndex = 1
        Me.fnamelbl.Text = "--"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "File Name  : "
        '
        'backcmd
        '
        Me.backcmd.Location = New System.Drawing.Point(602, 503)
        Me.backcmd.Name = "backcmd"
        Me.backcmd.Size = New System.Drawing.Size(129, 32)
        Me.backcmd.TabIndex = 5
        Me.backcmd.Text = "Apply Selection"
        Me.backcmd.UseVisualStyleBackColor = True
        '
        'featuregroup
        '
        Me.featuregroup.Controls.Add(Me.xcount)
        Me.featuregroup.Controls.Add(Me.listcount)
        Me.featuregroup.Controls.Add(Me.ycmd)
        Me.featuregroup.Controls.Add(Me.xcmd)
        Me.featuregroup.Controls.Add(Me.ylst)
        Me.featuregroup.Controls.Add(Me.xlst)
        Me.featuregroup.Controls.Add(Me.Alllst)
        Me.featuregroup.Enabled = False
        Me.featuregroup.Location = New System.Drawing.Point(14, 269)
        Me.featuregroup.Name = "featuregroup"
        Me.featuregroup.Size = New System.Drawing.Size(717, 228)
        Me.featuregroup.TabIndex = 6
        Me.featuregroup.TabStop = False
        Me.featuregroup.Text = "Select Features"
        '
        'xcount
        '
        Me.xcount.ForeColor = System.Drawing.Color.Maroon
        Me.xcount.Location = New System.Drawing.Point(417, 166)
        Me.xcount.Name = "xcount"
        Me.xcount.Size = New System.Drawing.Size(177, 15)
        Me.xcount.TabIndex = 16
        '
        'listcount
        '
        Me.listcount.ForeColor = System.Drawing.Color.Maroon
        Me.listcount.Location = New System.Drawing.Point(15, 210)
        Me.listcount.Name = "listcount"
        Me.listcount.Size = New System.Drawing.Size(177, 15)
        Me.listcount.TabIndex = 15
        '
        'ycmd
        '
        Me.ycmd.Location = New System.Drawing.Point(250, 185)
        Me.ycmd.Name = "ycmd"
        Me.ycmd.Size = New System.Drawing.Size(138, 26)
        Me.ycmd.TabIndex = 4
        Me.ycmd.Text = "Select Output  -->"
        Me.ycmd.UseVisualStyleBackColor = True
        '
        'xcmd
        '
        Me.xcmd.Location = New System.Drawing.Point(250, 40)
        Me.xcmd.Name = "xcmd"
        Me.xcmd.Size = New System.Drawing.Size(138, 26)
        Me.xcmd.TabIndex = 3
        Me.xcmd.Text = "Dropped Features -->"
        Me.xcmd.UseVisualStyleBackColor = True
        '
        'ylst
        '
        Me.ylst.FormattingEnabled = True
        Me.ylst.Location = New System.Drawing.Point(420, 184)
        Me.ylst.Name = "ylst"
        Me.ylst.Size = New System.Drawing.Size(285, 30)
        Me.ylst.TabIndex = 2
        '
        'xlst
        '
        Me.xlst.FormattingEnabled = True
        Me.xlst.Location = New System.Drawing.Point(419, 20)
        Me.xlst.Name = "xlst"
        Me.xlst.Size = New System.Drawing.Size(287, 147)
        Me.xlst.Sorted = True
        Me.xlst.TabIndex = 1
        '
        'Alllst
        '
        Me.Alllst.FormattingEnabled = True
        Me.Alllst.Location = New System.Drawing.Point(14, 21)
        Me.Alllst.Name = "Alllst"
        Me.Alllst.Size = New System.Drawing.Size(214, 186)
        Me.Alllst.TabIndex = 0
        '
        'resetcmd
        '
        Me.resetcmd.Enabled = False
        Me.resetcmd.Location = New System.Drawing.Point(19, 503)
        Me.resetcmd.Name = "resetcmd"
        Me.resetcmd.Size = New System.Drawing.Size(114, 32)
        Me.resetcmd.TabIndex = 7
        Me.resetcmd.Text = "Reset Selection"
        Me.resetcmd.UseVisualStyleBackColor = True
        '
        'delimitergroup
        '
        Me.delimitergroup.Controls.Add(Me.dtxt)
        Me.delimitergroup.Controls.Add(Me.Label2)
        Me.delimitergroup.Controls.Add(Me.d6lbl)
        Me.delimitergroup.Controls.Add(Me.d5lbl)
        Me.delimitergroup.Controls.Add(Me.d4lbl)
        Me.delimitergroup.Controls.Add(Me.d3lbl)
        Me.delimitergroup.Controls.Add(Me.d2lbl)
        Me.delimitergroup.Controls.Add(Me.d1lbl)
        Me.delimitergroup.Controls.Add(Me.Label1)
        Me.delimitergroup.Enabled = False
        Me.delimitergroup.Location = New System.Drawing.Point(16, 199)
        Me.delimitergroup.Name = "delimitergroup"
        Me.delimitergroup.Size = New System.Drawing.Size(715, 68)
        Me.delimitergroup.TabIndex = 8
        Me.delimitergroup.TabStop = False
        Me.delimitergroup.Text = "Delimiter"
        '
        'dtxt
        '
        Me.dtxt.Location = New System.Drawing.Point(586, 25)
        Me.dtxt.Name = "dtxt"
        Me.dtxt.Size = New System.Drawing.Size(58, 20)
        Me.dtxt.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(542, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Other : "
        '
        'd6lbl
        '
        Me.d6lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d6lbl.Location = New System.Drawing.Point(452, 19)
        Me.d6lbl.Name = "d6lbl"
        Me.d6lbl.Size = New System.Drawing.Size(58, 32)
        Me.d6lbl.TabIndex = 13
        Me.d6lbl.Text = "\"
        Me.d6lbl.UseVisualStyleBackColor = True
        '
        'd5lbl
        '
        Me.d5lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d5lbl.Location = New System.Drawing.Point(384, 19)
        Me.d5lbl.Name = "d5lbl"
        Me.d5lbl.Size = New System.Drawing.Size(58, 32)
        Me.d5lbl.TabIndex = 12
        Me.d5lbl.Text = "/"
        Me.d5lbl.UseVisualStyleBackColor = True
        '
        'd4lbl
        '
        Me.d4lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d4lbl.Location = New System.Drawing.Point(316, 19)
        Me.d4lbl.Name = "d4lbl"
        Me.d4lbl.Size = New System.Drawing.Size(58, 32)
        Me.d4lbl.TabIndex = 11
        Me.d4lbl.Text = ";"
        Me.d4lbl.UseVisualStyleBackColor = True
        '
        'd3lbl
        '
        Me.d3lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d3lbl.Location = New System.Drawing.Point(248, 19)
        Me.d3lbl.Name = "d3lbl"
        Me.d3lbl.Size = New System.Drawing.Size(58, 32)
        Me.d3lbl.TabIndex = 10
        Me.d3lbl.Text = "."
        Me.d3lbl.UseVisualStyleBackColor = True
        '
        'd2lbl
        '
        Me.d2lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2lbl.Location = New System.Drawing.Point(180, 19)
        Me.d2lbl.Name = "d2lbl"
        Me.d2lbl.Size = New System.Drawing.Size(58, 32)
        Me.d2lbl.TabIndex = 9
        Me.d2lbl.Text = ","
        Me.d2lbl.UseVisualStyleBackColor = True
        '
        'd1lbl
        '
        Me.d1lbl.Location = New System.Drawing.Point(112, 19)
        Me.d1lbl.Name = "d1lbl"
        Me.d1lbl.Size = New System.Drawing.Size(58, 32)
        Me.d1lbl.TabIndex = 8
        Me.d1lbl.Text = "Space"
        Me.d1lbl.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select delimiter : "
        '
        'DataFileDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 543)
        Me.Controls.Add(Me.delimitergroup)
        Me.Controls.Add(Me.resetcmd)
        Me.Controls.Add(Me.featuregroup)
        Me.Controls.Add(Me.backcmd)
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DataFileDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data File Details"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.featuregroup.ResumeLayout(False)
        Me.delimitergroup.ResumeLayout(False)
        Me.delimitergroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents rlbl4 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents rlbl3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents rlbl2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents rlbl1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents columnslbl As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents noofrowslbl As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents fnamelbl As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents backcmd As Button
    Friend WithEvents featuregroup As GroupBox
    Friend WithEvents ycmd As Button
    Friend WithEvents xcmd As Button
    Friend WithEvents ylst As ListBox
    Friend WithEvents xlst As ListBox
    Friend WithEvents Alllst As ListBox
    Friend WithEvents resetcmd As Button
    Friend WithEvents delimitergroup As GroupBox
    Friend WithEvents dtxt As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents d6lbl As Button
    Friend WithEvents d5lbl As Button
    Friend WithEvents d4lbl As Button
    Friend WithEvents d3lbl As Button
    Friend WithEvents d2lbl As Button
    Friend WithEvents d1lbl As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents rlbl5 As Label
    Friend WithEvents listcount As Label
    Friend WithEvents xcount As Label
End Class
