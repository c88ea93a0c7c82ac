' Generates Python tkinter source from form inputs and hides preview controls. Add checks the
' width, height, title and parent fields in that order and stops at the first one that fails. When
' all pass, the checked type option picks a branch. That branch raises its own counter to build a
' numbered Python name, passes the generated lines to addc (import lines go to addl) and appends
' the name to TKItemsLst, so a later widget can pick it as its parent. Delete hides the TForm
' controls whose Tag matches the checked type and clears that type's TKAddNew flag, which Add also
' clears. Both handlers disable TKDelCmd.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each counter starts at 0 and this file only ever increments it, before the name is built, so
    ''' the first frame becomes ThisFrame1 and the second ThisFrame2; deleting does not lower it, so
    ''' names are not reused here.
    ''' </summary>
    Private TKFrameCounter As Integer
    Private TKButtonCounter As Integer
    ''' <summary>
    ''' Despite its name, this counts progress bars: the Scroll branch emits ttk.Progressbar code
    ''' named ThisProgress1, ThisProgress2 and so on.
    ''' </summary>
    Private TKScrollCounter As Integer
    Private TKTextCounter As Integer
    ''' <summary>
    ''' Numbers ThisCombo, TextVariable and the ThisList value list together, so ThisCombo2 is
    ''' filled from ThisList2.
    ''' </summary>
    Private TKComboCounter As Integer
    Private TKListCounter As Integer
    Private TKLabelCounter As Integer
    ''' <summary>
    ''' One value numbers three generated names, so the second check box gets ThisCheck2,
    ''' CheckVariable2 and CheckFunction2.
    ''' </summary>
    Private TKCheckCounter As Integer
    ''' <summary>
    ''' Also written as each radio button's value, so the third option is emitted with value=3.
    ''' </summary>
    Private TKOptionCounter As Integer
    Private TKImageCounter As Integer

    ''' <summary>
    ''' Hides, but does not remove, the preview controls of the checked widget type; the generated
    ''' Python lines and the counters are left as they are.
    ''' </summary>
    Private Sub TKDelCmd_Click(sender As Object, e As EventArgs) Handles TKDelCmd.Click

        ' The button is disabled before the search, so it goes off even when no control carries
        ' the tag or no type option is checked and no branch runs.
        TKDelCmd.Enabled = False

        Dim ctl As Object

        ' The branches differ only in which tag is matched and which TKAddNew flag is cleared; the
        ' checked type picks both.
        If TKFrameO.Checked = True Then

            For Each ctl In TForm.Controls
                ' Val turns each Tag into a number, so a non-numeric Tag counts as 0; every
                ' control whose number equals TKGroupTag is hidden, not only the first match.
                If Val(ctl.Tag) = TKGroupTag Then
                    ' ctl is Object, so this late-bound call needs Option Strict Off; the control
                    ' stays on TForm and keeps its entry in TKItemsLst, so later code can still
                    ' name it as a parent.
                    ctl.visible = False
                    ' The flag is cleared only inside a match, so if no control has the tag it
                    ' keeps its previous value.
                    TKAddNewGroup = False
                End If
            Next

        ElseIf TKButO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKButtonTag Then
                    ctl.visible = False
                    TKAddNewButton = False
                End If
            Next

        ElseIf TKLabO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKLabelTag Then
                    ctl.visible = False
                    TKAddNewLabel = False
                End If
            Next

        ElseIf TKTexO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKTexTag Then
                    ctl.visible = False
                    TKAddNewTex = False
                End If
            Next

        ElseIf TKScrollO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKScrollTag Then
                    ctl.visible = False
                    TKAddNewScroll = False
                End If
            Next

        ElseIf TKComboO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKComboTag Then
                    ctl.visible = False
                    TKAddNewCombo = False
                End If
            Next

        ElseIf TKListO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKListTag Then
                    ctl.visible = False
                    TKAddNewList = False
                End If
            Next

        ElseIf TKCheckO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKCheckTag Then
                    ctl.visible = False
                    TKAddNewCheck = False
                End If
            Next

        ElseIf TKOptionO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKOptionTag Then
                    ctl.visible = False
                    TKAddNewOption = False
                End If
            Next

        ElseIf TKImageO.Checked = True Then

            For Each ctl In TForm.Controls
                If Val(ctl.Tag) = TKImageTag Then
                    ctl.visible = False
                    TKAddNewImage = False
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' A width or height that Val reads as 0 is rejected, which covers empty and non-numeric
    ''' entries; Val("120px") gives 120 and passes, and a negative number also passes. The first
    ''' failing check shows its message, moves focus to that field and emits nothing.
    ''' </summary>
    Private Sub TKAddCmd_Click(sender As Object, e As EventArgs) Handles TKAddCmd.Click

        If Val(TKWTXT.Text) = 0 Then
            MsgBox("Please enter Width . .")
            TKWTXT.Focus()

        ElseIf Val(TKHTXT.Text) = 0 Then
            MsgBox("Please enter Height. .")
            TKHTXT.Focus()

        ElseIf Trim(TKNameTXT.Text) = "" Then
            MsgBox("Please enter Title . .")
            TKNameTXT.Focus()

        ElseIf Trim(TKItemsLst.Text) = "" Then
            MsgBox("Please Select the Parent . .")
            TKItemsLst.Focus()
        Else

            ' Branches are tested in a fixed order and only the first checked option runs; if none
            ' is checked, no code is emitted and only TKDelCmd is disabled.
            If TKFrameO.Checked = True Then

                TKFrameCounter = TKFrameCounter + 1
                Dim ThisFrame As String = "ThisFrame" & TKFrameCounter

                Call addc("")
                Call addc("# Adding Frame . . ")
                ' The parent is copied verbatim from TKItemsLst, so it must be a Python expression
                ' naming an existing widget, such as an earlier ThisFrame1. The frame's width and
                ' height stay in pixels, while X and Y go to place().
                Call addc(ThisFrame & "=t.LabelFrame(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & Val(TKWTXT.Text) & ",height =" & Val(TKHTXT.Text) & ")")
                Call addc(ThisFrame & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ")")
                Call addc("")

                ' Listing the name lets later widgets choose this frame as their parent.
                TKItemsLst.Items.Add(ThisFrame)
                TKAddNewGroup = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKButO.Checked = True Then

                TKButtonCounter = TKButtonCounter + 1
                Dim ThisButton As String = "ThisButton" & TKButtonCounter
                Dim ButtonFunction As String = "ButtonFunction" & TKButtonCounter

                Call addc("")
                Call addc("# Adding Function . . ")
                ' The stub callback is emitted before the button that names it in command=, so the
                ' generated script defines it first.
                Call addc("def " & ButtonFunction & "():")
                Call addc("    return None")
                Call addc("")
                Call addc("# Adding Button . . ")
                Call addc("ThisRel = None # 'solid','sunken','flat','groove','raised','ridge'")
                Call addc("ThisImage= None # 'error','hourglass','questhead','question','info','gray12','gray25','gray50','gray75','warning'")
                ' Width is divided by 9 and height by 20 to turn pixel entries into the text units
                ' a tk Button uses; CInt rounds half to even, so a height of 50 gives 2.5, which
                ' becomes 2, and a width of 180 gives 20.
                Call addc(ThisButton & "=t.Button(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & CInt(Val(TKWTXT.Text) / 9) & ",height=" & CInt(Val(TKHTXT.Text) / 20) & ",command=" & ButtonFunction & ",relief=ThisRel,bitmap=ThisImage)")
                Call addc(ThisButton & ".place(x=" & Val(TKXTXT.Text) & ",y =" & Val(TKYTXT.Text) & ")")
                Call addc("")

                TKItemsLst.Items.Add(ThisButton)
                TKAddNewButton = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKLabO.Checked = True Then

                TKLabelCounter = TKLabelCounter + 1
                Dim ThisLabel As String = "ThisLabel" & TKLabelCounter

                Call addc("")
                Call addc("# Adding Label . . ")
                ' Uses the same /9 and /20 scaling as the button, so a 45-pixel height becomes
                ' CInt(2.25) = 2 text lines.
                Call addc(ThisLabel & "=t.Label(" & Trim(TKItemsLst.Text) & ",text='" & pytext(Trim(TKNameTXT.Text)) & "',width=" & CInt(Val(TKWTXT.Text) / 9) & ",height=" & CInt(Val(TKHTXT.Text) / 20) & ")")
                Call addc(ThisLabel & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ")")
                Call addc("")

                TKItemsLst.Items.Add(ThisLabel)
                TKAddNewLabel = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKTexO.Checked = True Then

                TKTextCounter = TKTextCounter + 1
                Dim ThisText As String = "ThisText" & TKTextCounter
                Dim TextVariable As String = "TextVariable" & TKTextCounter

                Call addc("")
                Call addc("# Adding Variable . . ")
                Call addc(TextVariable & " = t.StringVar()")
                Call addc("")
                Call addc("#InputString = '#######'")
                Call addc("#" & TextVariable & ".set(InputString)")
                Call addc("#OutputString = " & TextVariable & ".get()")
                Call addc("")

                Call addc("# Adding Text . . ")
                ' The Entry is bound to the StringVar emitted just above it, and the commented
                ' set/get lines show how to reach its contents.
                Call addc(ThisText & "=t.Entry(" & Trim(TKItemsLst.Text) & ",text= '" & pytext(Trim(TKNameTXT.Text)) & "',textvariable=" & TextVariable & ")")
                ' Here the size goes through place(), so the pixel values are written unscaled,
                ' unlike the button and label branches.
                Call addc(ThisText & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")

                TKItemsLst.Items.Add(ThisText)
                TKAddNewTex = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKScrollO.Checked = True Then

                TKScrollCounter = TKScrollCounter + 1
                Dim ThisProgress As String = "ThisProgress" & TKScrollCounter

                ' The ttk import is requested through addl each time a progress bar is added,
                ' while the widget lines go through addc.
                Call addl("import tkinter.ttk ")
                Call addc("")
                Call addc("# Adding Progress Function . . ")
                ' Python resolves the bar's name only when the start function is called, so
                ' defining the function before the bar exists is fine.
                Call addc("def " & ThisProgress & "Start():")
                Call addc("    " & ThisProgress & ".start()")
                Call addc("")
                Call addc("# Adding ProgressBar . . ")
                ' Length, maximum and starting value are fixed literals, written the same whatever
                ' size was entered.
                Call addc(ThisProgress & "=tkinter.ttk.Progressbar(" & Trim(TKItemsLst.Text) & ",orient='horizontal',length=500,maximum=25,value=0)")
                Call addc(ThisProgress & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")
                Call addc("#" & ThisProgress & ".start()")

                TKItemsLst.Items.Add(ThisProgress)
                TKAddNewScroll = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKComboO.Checked = True Then

                TKComboCounter = TKComboCounter + 1
                Dim ThisCombo As String
                Dim TextVariable As String = "TextVariable" & TKComboCounter
                ThisCombo = "ThisCombo" & TKComboCounter

                Call addl("import tkinter.ttk ")
                Call addc("")
                Call addc("# Creating List . . ")
                ' Each combo box gets its own numbered list holding the integers 0 to 19.
                Call addc("ThisList" & TKComboCounter & "= list(range(20))")
                Call addc("")
                Call addc("# Adding ComboBox . . ")
                ' The combo is filled from the list emitted just above it with the same counter
                ' suffix.
                Call addc(ThisCombo & "=tkinter.ttk.Combobox(" & Trim(TKItemsLst.Text) & ",values=ThisList" & TKComboCounter & ")")
                Call addc(ThisCombo & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")
                Call addc("")
                Call addc("#InputString = '#######'")
                Call addc("#" & ThisCombo & ".set(InputString)")
                Call addc("#OutputString = " & ThisCombo & ".get()")

                TKItemsLst.Items.Add(ThisCombo)
                TKAddNewCombo = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKListO.Checked = True Then

                TKListCounter = TKListCounter + 1
                Dim ThisListBox As String = "ThisListBox" & TKListCounter

                Call addc("")
                Call addc("# Adding ListBox . . ")
                Call addc(ThisListBox & "=t.Listbox(" & Trim(TKItemsLst.Text) & ")")
                ' Like the ComboBox, the list is filled with the integers 0 to 19.
                Call addc("for item in range(20):")
                Call addc("    " & ThisListBox & ".insert(t.END, item)")
                Call addc(ThisListBox & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")
                ' The commented line shows how to read the entry under the cursor through
                ' t.ACTIVE.
                Call addc("#OutputString = " & ThisListBox & ".get(t.ACTIVE)")

                TKItemsLst.Items.Add(ThisListBox)
                TKAddNewList = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKCheckO.Checked = True Then

                TKCheckCounter = TKCheckCounter + 1
                Dim ThisCheck As String
                Dim ThisChkVariable As String = "CheckVariable" & TKCheckCounter
                ThisCheck = "ThisCheck" & TKCheckCounter
                Dim ThisCheckFunction As String = "CheckFunction" & TKCheckCounter

                Call addc("")
                Call addc("# Adding Function . . ")
                Call addc("def " & ThisCheckFunction & "():")
                ' The callback prints the IntVar's current state, so the variable must exist
                ' before the box is clicked; the script defines it right after the function.
                Call addc("    print(" & ThisChkVariable & ".get())")
                Call addc("")
                Call addc("# Adding Variable . . ")
                Call addc(ThisChkVariable & " = t.IntVar()")
                Call addc("")
                Call addc("# Adding CheckBox . . ")
                ' The title goes through pytext without Trim here, unlike the frame, button and
                ' label branches, so leading and trailing spaces reach the generated text.
                Call addc(ThisCheck & "=t.Checkbutton(" & Trim(TKItemsLst.Text) & ", text='" & pytext(TKNameTXT.Text) & "',variable = " & ThisChkVariable & ",command=" & ThisCheckFunction & ")")
                Call addc(ThisCheck & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")

                TKItemsLst.Items.Add(ThisCheck)
                TKAddNewCheck = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKOptionO.Checked = True Then

                TKOptionCounter = TKOptionCounter + 1
                Dim ThisOption As String
                Dim ThisOptVariable As String = "OptionVariable" & TKOptionCounter
                ThisOption = "ThisOption" & TKOptionCounter
                Dim ThisOptionFunction As String = "OptionFunction" & TKOptionCounter

                Call addc("")
                Call addc("# Adding Function . . ")
                Call addc("def " & ThisOptionFunction & "():")
                Call addc("    print(" & ThisOptVariable & ".get())")
                Call addc("")
                Call addc("# Adding Variable . . ")
                Call addc(ThisOptVariable & " = t.IntVar()")
                Call addc("")
                Call addc("# Adding OptionBox . . ")
                ' Each radio button gets its own IntVar, so selecting one writes its counter value
                ' only to its own variable, and no other button's variable changes.
                Call addc(ThisOption & "=t.Radiobutton(" & Trim(TKItemsLst.Text) & ", text='" & pytext(TKNameTXT.Text) & "',variable = " & ThisOptVariable & ",value=" & TKOptionCounter & ",command=" & ThisOptionFunction & ")")
                Call addc(ThisOption & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc("")

                TKItemsLst.Items.Add(ThisOption)
                TKAddNewOption = False

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ElseIf TKImageO.Checked = True Then

                TKImageCounter = TKImageCounter + 1
                Dim ThisImage As String = "ThisImage" & TKImageCounter

                ' The PIL import is requested through addl each time an image is added, and the
                ' image code depends on it.
                Call addl("from PIL import Image, ImageTk")

                Call addc("")
                Call addc("# Adding Image . . ")
                ' The path is emitted as a Python raw string, so backslashes in a Windows path
                ' need no escaping.
                Call addc("ThisPicture" & TKImageCounter & " = ImageTk.PhotoImage(Image.open(r'**************'))")
                ' Width and height go unscaled to a Label that shows an image, unlike the /9 and
                ' /20 used for the text label.
                Call addc(ThisImage & "=t.Label(" & Trim(TKItemsLst.Text) & ",image=ThisPicture" & TKImageCounter & ",width=" & CInt(Val(TKWTXT.Text)) & ",height=" & CInt(Val(TKHTXT.Text)) & ")")
                Call addc(ThisImage & ".place(x=" & Val(TKXTXT.Text) & ",y=" & Val(TKYTXT.Text) & ")")
                Call addc("")

                ' The image label is listed like any other widget, so it too can be chosen as a
                ' parent.
                TKItemsLst.Items.Add(ThisImage)
                TKAddNewImage = False

            End If

            ' Runs after any successful add, even when no type option was checked, so the delete
            ' button is off again after each accepted add.
            TKDelCmd.Enabled = False

        End If

    End Sub

End Class
