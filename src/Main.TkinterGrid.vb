' Generates Python tkinter code for widgets placed in a grid, one widget per click of TKGridCMD.
' When no grid is in progress, a click starts one at cell (1,1) and locks the grid-size and
' padding inputs. Each later click moves one cell along the row, wrapping to the next row, until
' the last cell is filled and the inputs unlock. The checked option picks which block of Python
' lines goes to addc, with the parent read from TKItemsLst and the position from the current cell.
' Each new widget name is added to TKItemsLst, so it can be picked as a parent for later widgets.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True while a grid is being filled; while it is true, the next click advances the cell
    ''' instead of restarting at (1,1).
    ''' </summary>
    Dim TKGridBoolean As Boolean
    ''' <summary>
    ''' TKGridX is the 1-based grid row and TKGridY the 1-based column of the current cell;
    ''' TKGridCounter counts widgets placed in the current grid.
    ''' </summary>
    Dim TKGridCounter, TKGridX, TKGridY As Integer

    ''' <summary>
    ''' Container that Dispose releases when the form is disposed.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Private Sub TKGridCMD_Click(sender As Object, e As EventArgs) Handles TKGridCMD.Click
        ' Val returns 0 for empty or non-numeric text, so zero and text are both rejected. Each
        ' check exits before any grid state changes, and focus goes to the first failing field.
        If Val(TKWTXT.Text) = 0 Then MsgBox("Please enter Width . .") : TKWTXT.Focus() : Exit Sub
        If Val(TKHTXT.Text) = 0 Then MsgBox("Please enter Height. .") : TKHTXT.Focus() : Exit Sub
        If Trim(TKNameTXT.Text) = "" Then MsgBox("Please enter Title . .") : TKNameTXT.Focus() : Exit Sub
        If Trim(TKItemsLst.Text) = "" Then MsgBox("Please Select the Parent . .") : TKItemsLst.Focus() : Exit Sub
        If Val(TKGridXTXT.Text) = 0 Then MsgBox("Please enter Grid X . .") : TKGridXTXT.Focus() : Exit Sub
        If Val(TKGridYTXT.Text) = 0 Then MsgBox("Please enter Grid Y. .") : TKGridYTXT.Focus() : Exit Sub

        ' Starting a grid locks its size and padding inputs so that every cell of the grid uses
        ' the same bounds and spacing.
        If TKGridBoolean = False Then
            TKGridBoolean = True
            TKGridX = 1 : TKGridY = 1 : TKGridCounter = 0
            TKGridXTXT.Enabled = False : TKGridYTXT.Enabled = False
            TKPadXTXT.Enabled = False : TKPadYTXT.Enabled = False
        Else
            ' The column advances first; a full row wraps to column 1 of the next row. For a 2 by
            ' 3 grid the clicks give (1,1),(1,2),(1,3),(2,1),(2,2),(2,3).
            If TKGridX <= Val(TKGridXTXT.Text) And TKGridY < Val(TKGridYTXT.Text) Then
                TKGridY = TKGridY + 1
            ElseIf TKGridX <= Val(TKGridXTXT.Text) And TKGridY = Val(TKGridYTXT.Text) Then
                TKGridY = 1 : TKGridX = TKGridX + 1
            End If
        End If
        ' The counter and cell advance even when no widget option is checked, in which case no
        ' code is emitted for that cell.
        TKGridCounter = TKGridCounter + 1
        TKGridLBL.Text = "Grid Item : " & TKGridCounter

        ' Only the first checked option in this chain is used. Each branch raises its own counter,
        ' so generated Python names such as ThisFrame1 and ThisFrame2 stay unique.
        If TKFrameO.Checked = True Then
            TKFrameCounter = TKFrameCounter + 1
            Dim ThisC As String = "ThisFrame" & TKFrameCounter
            addc("")
            addc("# Adding Frame . . ")
            ' Frame width and height are passed as entered, while button and label sizes below are
            ' scaled.
            addc(ThisC & "=t.LabelFrame(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & Val(TKWTXT.Text) & ",height =" & Val(TKHTXT.Text) & ")")
            ' tkinter grid indices start at 0, so cell (2,3) is emitted as row=1,column=2.
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            ' Adding the frame name lets later widgets choose this frame as their parent.
            TKItemsLst.Items.Add(ThisC)
            TKAddNewGroup = False

        ElseIf TKButO.Checked = True Then
            TKButtonCounter = TKButtonCounter + 1
            Dim ThisC As String = "ThisButton" & TKButtonCounter
            ' Each button gets its own empty handler function, emitted before the button so that
            ' command= can refer to it.
            Dim ThisFunction As String = "ButtonFunction" & TKButtonCounter
            addc("")
            addc("# Adding Function . . ")
            addc("def " & ThisFunction & "():")
            addc("    return None")
            addc("")
            addc("# Adding Button . . ")
            addc("ThisRel = None # 'solid','sunken','flat','groove','raised','ridge'")
            addc("ThisImage= None # 'error','hourglass','questhead','question','info','gray12','gray25','gray50','gray75','warning'")
            ' Width is divided by 9 and height by 20 before CInt. For example, 100 wide and 50
            ' high give width=11 and height=2, because CInt rounds 2.5 to the even number.
            addc(ThisC & "=t.Button(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & CInt(Val(TKWTXT.Text) / 9) & ",height=" & CInt(Val(TKHTXT.Text) / 20) & ",command=" & ThisFunction & ",relief=ThisRel,bitmap=ThisImage)")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewButton = False
        ElseIf TKLabO.Checked = True Then
            TKLabelCounter = TKLabelCounter + 1
            Dim ThisC As String = "ThisLabel" & TKLabelCounter
            addc("")
            addc("# Adding Label . . ")
            addc(ThisC & "=t.Label(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & CInt(Val(TKWTXT.Text) / 9) & ",height=" & CInt(Val(TKHTXT.Text) / 20) & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewLabel = False

        ElseIf TKTexO.Checked = True Then
            TKTextCounter = TKTextCounter + 1
            Dim ThisC As String = "ThisText" & TKTextCounter
            ' The Entry is bound to its own StringVar; the commented lines show how to set and
            ' read it.
            Dim ThisVar As String = "TextVariable" & TKTextCounter
            addc("")
            addc("# Adding Variable . . ")
            addc(ThisVar & " = t.StringVar()")
            addc("")
            addc("#InputString = '#######'")
            addc("#" & ThisVar & ".set(InputString)")
            addc("#OutputString = " & ThisVar & ".get()")
            addc("")
            addc("# Adding Text . . ")
            addc(ThisC & "=t.Entry(" & Trim(TKItemsLst.Text) & ",text= '" & pytext(Trim(TKNameTXT.Text)) & "',textvariable=" & ThisVar & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewTex = False

        ElseIf TKScrollO.Checked = True Then
            TKScrollCounter = TKScrollCounter + 1
            Dim ThisC As String = "ThisProgress" & TKScrollCounter
            ' Import lines go through addl rather than addc, for both the ttk widgets and the
            ' image branch.
            addl("import tkinter.ttk ")
            addc("")
            addc("# Adding Progress Function . . ")
            ' A Start function is emitted that calls start on the progress bar; the start call
            ' after the widget is written commented out.
            addc("def " & ThisC & "Start():")
            addc("    " & ThisC & ".start()")
            addc("")
            addc("# Adding ProgressBar . . ")
            addc(ThisC & "=tkinter.ttk.Progressbar(" & Trim(TKItemsLst.Text) & ",orient='horizontal',length=500,maximum=25,value=0)")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            addc("#" & ThisC & ".start()")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewScroll = False
        ElseIf TKComboO.Checked = True Then
            TKComboCounter = TKComboCounter + 1
            Dim ThisVar As String = "TextVariable" & TKComboCounter
            Dim ThisC As String = "ThisCombo" & TKComboCounter
            addl("import tkinter.ttk ")
            addc("")
            addc("# Creating List . . ")
            ' The combobox values come from a generated list of 0 to 19.
            addc("ThisList" & TKComboCounter & "= list(range(20))")
            addc("")
            addc("# Adding ComboBox . . ")
            addc(ThisC & "=tkinter.ttk.Combobox(" & Trim(TKItemsLst.Text) & ",values=ThisList" & TKComboCounter & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            addc("")
            addc("#InputString = '#######'")
            addc("#" & ThisC & ".set(InputString)")
            addc("#OutputString = " & ThisC & ".get()")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewCombo = False
        ElseIf TKListO.Checked = True Then
            TKListCounter = TKListCounter + 1
            Dim ThisC As String = "ThisListBox" & TKListCounter
            addc("")
            addc("# Adding ListBox . . ")
            addc(ThisC & "=t.Listbox(" & Trim(TKItemsLst.Text) & ")")
            ' The listbox is filled with 0 to 19 by a generated loop before it is placed in the
            ' grid.
            addc("for item in range(20):")
            addc("    " & ThisC & ".insert(t.END, item)")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            addc("#OutputString = " & ThisC & ".get(t.ACTIVE)")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewList = False
        ElseIf TKCheckO.Checked = True Then
            TKCheckCounter = TKCheckCounter + 1
            Dim ThisVar As String = "CheckVariable" & TKCheckCounter
            Dim ThisC As String = "ThisCheck" & TKCheckCounter
            Dim ThisFunction As String = "CheckFunction" & TKCheckCounter
            addc("")
            addc("# Adding Function . . ")
            addc("def " & ThisFunction & "():")
            ' The handler prints the checkbox IntVar, so the variable is emitted after the
            ' function but before the Checkbutton that uses it.
            addc("    print(" & ThisVar & ".get())")
            addc("")
            addc("# Adding Variable . . ")
            addc(ThisVar & " = t.IntVar()")
            addc("")
            addc("# Adding CheckBox . . ")
            addc(ThisC & "=t.Checkbutton(" & Trim(TKItemsLst.Text) & ", text='" & pytext(TKNameTXT.Text) & "',variable = " & ThisVar & ",command=" & ThisFunction & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewCheck = False
        ElseIf TKOptionO.Checked = True Then
            TKOptionCounter = TKOptionCounter + 1
            Dim ThisVar As String = "OptionVariable" & TKOptionCounter
            Dim ThisC As String = "ThisOption" & TKOptionCounter
            Dim ThisFunction As String = "OptionFunction" & TKOptionCounter
            addc("")
            addc("# Adding Function . . ")
            addc("def " & ThisFunction & "():")
            addc("    print(" & ThisVar & ".get())")
            addc("")
            addc("# Adding Variable . . ")
            addc(ThisVar & " = t.IntVar()")
            addc("")
            addc("# Adding OptionBox . . ")
            ' Each radiobutton gets its own IntVar, and its value is set to its own counter
            ' number.
            addc(ThisC & "=t.Radiobutton(" & Trim(TKItemsLst.Text) & ", text='" & pytext(TKNameTXT.Text) & "',variable = " & ThisVar & ",value=" & TKOptionCounter & ",command=" & ThisFunction & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewOption = False

        ElseIf TKImageO.Checked = True Then
            TKImageCounter = TKImageCounter + 1
            Dim ThisC As String = "ThisImage" & TKImageCounter
            addl("from PIL import Image, ImageTk")
            addc("")
            addc("# Adding Image . . ")
            addc("ThisPicture" & TKImageCounter & " = ImageTk.PhotoImage(Image.open(r'**************'))")
            ' The image label uses the entered width and height, rounded by CInt but not scaled.
            addc(ThisC & "=t.Label(" & Trim(TKItemsLst.Text) & ",image=ThisPicture" & TKImageCounter & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
            addc(ThisC & ".grid(row=" & (TKGridX - 1) & ",column=" & (TKGridY - 1) & ",padx=" & Val(TKPadXTXT.Text) & ",pady=" & Val(TKPadYTXT.Text) & ")")
            addc("")
            TKItemsLst.Items.Add(ThisC)
            TKAddNewImage = False

        End If

        ' TKDelCmd is disabled after every placement.
        TKDelCmd.Enabled = False

        ' Ends the grid once its last cell is filled: the inputs unlock, the label resets and the
        ' flag clears, so the next click starts a new grid at (1,1). For a 2 by 3 grid this
        ' happens on the sixth click.
        If TKGridX = Val(TKGridXTXT.Text) And TKGridY = Val(TKGridYTXT.Text) Then
            TKGridXTXT.Enabled = True : TKGridYTXT.Enabled = True
            TKPadXTXT.Enabled = True : TKPadYTXT.Enabled = True
            TKGridLBL.Text = "Grid Item : "
            TKGridBoolean = False
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
