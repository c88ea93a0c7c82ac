''' <summary>
''' The Tkinter tab: a form, its widgets placed or on a grid, and the preview in TForm. The form
''' box is locked once a form is added, so the whole tab is one test.
''' </summary>
Public Class TkinterTests

    ''' <summary>The preview window: the window thread's own default instance of TForm.</summary>
    Private Function Preview() As Form
        Return Run(Function() ML_2.My.MyProject.Forms.TForm)
    End Function

    <Fact>
    Sub Form_widgets_preview_grid_delete_and_finish()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.TKFormWTXT.Text = "0"
                Click(m.TKFormAdd)
                m.TKFormWTXT.Text = "800"
                m.TKFormHTXT.Text = ""
                Click(m.TKFormAdd)
                m.TKFormHTXT.Text = "450"
                m.TKFormTitleTxt.Text = " "
                Click(m.TKFormAdd)
                m.TKFormTitleTxt.Text = "My Program"
                Click(m.TKFormCmd)
                Click(m.TKFormAdd)
            End Sub)
        Assert.Equal("My Program", Preview.Text)
        Assert.Equal(800, Preview.Width)
        Assert.Equal({"Please enter Width . .", "Please enter Height . .", "Please enter Title . ."}, Messages)
        Assert.Contains("import tkinter as t", Libs)
        Assert.Contains("ThisHeight = 427" & vbCrLf, Code)
        Assert.Contains("master = t.Tk()", Code)
        Assert.Equal("master", m.TKItemsLst.Text)

        ' A label placed on the form, and shown in the preview.
        Run(Sub()
                m.TKLabO.Checked = True
                m.TKWTXT.Text = "90" : m.TKHTXT.Text = "40" : m.TKXTXT.Text = "5" : m.TKYTXT.Text = "15"
                Click(m.TKAddCmd)
                Click(m.TKShowCmd)
            End Sub)
        Assert.Matches("ThisLabel\d+=t\.Label\(master,text='Label',width=10,height=2\)\r\nThisLabel\d+\.place\(x=5,y=15\)", Code)
        Assert.True(Preview.Visible)
        Dim label = Preview.Controls.OfType(Of Label).Last
        Assert.Equal("Label", label.Text)
        Assert.Equal(New Point(5, 15), label.Location)

        ' Delete hides it; Check and Option go on the grid, which takes no width or height.
        Run(Sub()
                Click(m.TKDelCmd)
                m.TKCheckO.Checked = True
                Click(m.TKGridCMD)
                m.TKOptionO.Checked = True
                Click(m.TKGridCMD)
            End Sub)
        Assert.False(label.Visible)
        Assert.Matches("ThisCheck\d+\.grid\(row=0,column=0,padx=10,pady=10\)\r\n", Code)
        Assert.Matches("ThisOption\d+\.grid\(row=0,column=1,padx=10,pady=10\)\r\n", Code)

        ' A frame, then a button, then the frame again: the frame is the one that moves. A title
        ' with an apostrophe stays one Python string.
        Run(Sub()
                m.TKFrameO.Checked = True
                m.TKWTXT.Text = "200" : m.TKHTXT.Text = "100" : m.TKXTXT.Text = "0" : m.TKYTXT.Text = "0"
                Click(m.TKShowCmd)
                m.TKButO.Checked = True
                Click(m.TKShowCmd)
                m.TKFrameO.Checked = True
                m.TKXTXT.Text = "40"
                m.TKNameTXT.Text = "Ann's"
                Click(m.TKShowCmd)
                Click(m.TKAddCmd)
            End Sub)
        Assert.Equal(New Point(40, 0), Preview.Controls.OfType(Of GroupBox).Last.Location)
        Assert.Equal("Ann's", Preview.Controls.OfType(Of GroupBox).Last.Text)
        Assert.Equal(New Point(0, 0), Preview.Controls.OfType(Of Button).Last.Location)
        Assert.Matches("ThisFrame\d+=t\.LabelFrame\(master,text='Ann\\'s',width=200,height =100\)", Code)

        ' A list: shown, placed and on the grid's next cell.
        Run(Sub()
                m.TKListO.Checked = True
                m.TKWTXT.Text = "120" : m.TKHTXT.Text = "80" : m.TKXTXT.Text = "20" : m.TKYTXT.Text = "30"
                Click(m.TKShowCmd)
                Click(m.TKAddCmd)
                Click(m.TKGridCMD)
                Click(m.TKFinishCmd)
            End Sub)
        Assert.Equal("ListBox", m.TKNameTXT.Text)
        Dim list = Preview.Controls.OfType(Of ListBox).Last
        Assert.True(list.Visible)
        Assert.Equal(New Point(20, 30), list.Location)
        Assert.Equal(120, list.Width)
        Assert.Matches("ThisListBox\d+=t\.Listbox\(master\)\r\nfor item in range\(20\):\r\n    ThisListBox\d+\.insert\(t\.END, item\)\r\nThisListBox\d+\.place\(x=20,y=30,width=120,height=80\)", Code)
        Assert.Matches("ThisListBox\d+\.grid\(row=0,column=2,padx=10,pady=10\)", Code)
        Assert.Equal("Grid Item : 3", m.TKGridLBL.Text)
        Assert.EndsWith("master.title('My Program')" & vbCrLf & "master.deiconify()" & vbCrLf & "master.focus()" & vbCrLf & "master.mainloop()", Code)
    End Sub
End Class
