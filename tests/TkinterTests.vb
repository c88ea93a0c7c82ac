''' <summary>
''' The Tkinter tab: a form, its widgets placed or on a grid, and the preview in TForm.
''' </summary>
Public Class TkinterTests

    ''' <summary>The preview window: the window thread's own default instance of TForm.</summary>
    Private Function Preview() As Form
        Return Run(Function() ML_2.My.MyProject.Forms.TForm)
    End Function

    Private Sub NewForm()
        Dim m = UI.Main
        m.TKFormWTXT.Text = "800" : m.TKFormHTXT.Text = "600" : m.TKFormTitleTxt.Text = "My Program"
        Click(m.TKFormAdd)
    End Sub

    <Fact>
    Sub Form_widgets_grid_delete_and_finish()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.GroupBox61.Enabled = True
                m.TKFormWTXT.Text = "0"
                Click(m.TKFormAdd)
                m.TKFormWTXT.Text = "800"
                m.TKFormTitleTxt.Text = " "
                Click(m.TKFormAdd)
                NewForm()
            End Sub)
        Assert.Equal({"Please enter Width . .", "Please enter Title . ."}, Messages)
        Assert.Contains("import tkinter as t", Libs)
        Assert.Contains("master = t.Tk()", Code)
        Assert.Equal("master", m.TKItemsLst.Text)

        Run(Sub()
                m.TKLabO.Checked = True
                m.TKWTXT.Text = "90" : m.TKHTXT.Text = "40" : m.TKXTXT.Text = "5" : m.TKYTXT.Text = "15"
                Click(m.TKAddCmd)
                Click(m.TKShowCmd)
            End Sub)
        Assert.Matches("ThisLabel\d+=t\.Label\(master,text='Label',width=10,height=2\)\r\nThisLabel\d+\.place\(x=5,y=15\)", Code)
        Assert.True(Preview.Visible)
        Dim shown = Preview.Controls.OfType(Of Label).Last
        Assert.Equal("Label", shown.Text)
        Assert.Equal(New Point(5, 15), shown.Location)

        Run(Sub()
                Click(m.TKDelCmd)
                m.TKCheckO.Checked = True
                Click(m.TKGridCMD)
                m.TKOptionO.Checked = True
                Click(m.TKGridCMD)
                Click(m.TKFinishCmd)
            End Sub)
        Assert.False(shown.Visible)
        Assert.Matches("ThisCheck\d+\.grid\(row=\d+,column=\d+,padx=10,pady=10\)\r\n", Code)
        Assert.Matches("ThisOption\d+\.grid\(row=\d+,column=\d+,padx=10,pady=10\)\r\n", Code)
        Assert.EndsWith("master.title('My Program')" & vbCrLf & "master.deiconify()" & vbCrLf & "master.focus()" & vbCrLf & "master.mainloop()", Code)
    End Sub

    <Fact>
    Sub List_widget_is_shown_added_and_put_on_the_grid()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.GroupBox61.Enabled = True
                NewForm()
                m.TKListO.Checked = True
                m.TKWTXT.Text = "120" : m.TKHTXT.Text = "80" : m.TKXTXT.Text = "20" : m.TKYTXT.Text = "30"
                Click(m.TKShowCmd)
                Click(m.TKAddCmd)
                Click(m.TKGridCMD)
            End Sub)
        Assert.Equal("ListBox", m.TKNameTXT.Text)
        Dim shown = Preview.Controls.OfType(Of ListBox).Last
        Assert.True(shown.Visible)
        Assert.Equal(New Point(20, 30), shown.Location)
        Assert.Equal(120, shown.Width)
        Assert.Matches("ThisListBox\d+=t\.Listbox\(master\)\r\nfor item in range\(20\):\r\n    ThisListBox\d+\.insert\(t\.END, item\)\r\nThisListBox\d+\.place\(x=20,y=30,width=120,height=80\)", Code)
        Assert.Matches("ThisListBox\d+\.grid\(row=\d+,column=\d+,padx=10,pady=10\)", Code)
        Assert.Contains("ThisListBox", m.TKItemsLst.Items.Cast(Of String).Last)
    End Sub
End Class
