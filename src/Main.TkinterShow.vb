' Lets the user build a preview form, TForm, one control of each kind at a time. The toolkit's
' Show button reads a position, size, title and control type from text boxes and radio buttons,
' then either adds that control to TForm or edits the one it added before. Per-type Boolean flags
' record whether a kind has been placed. Per-type tag fields hold the Tag it was given, taken from
' one shared counter. A later press on the same type finds the control again by comparing every
' Tag on TForm with that stored tag, so each type's placement must come before its edits.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True when a GroupBox is first added, and nothing in this handler sets it back to
    ''' False, so from then on the Group choice edits that GroupBox instead of adding another. The
    ''' other nine flags below follow the same rule for their own control type.
    ''' </summary>
    Dim TKAddNewGroup As Boolean
    Dim TKAddNewButton As Boolean
    Dim TKAddNewLabel As Boolean
    Dim TKAddNewTex As Boolean
    Dim TKAddNewScroll As Boolean
    Dim TKAddNewCombo As Boolean
    Dim TKAddNewList As Boolean
    Dim TKAddNewCheck As Boolean
    Dim TKAddNewOption As Boolean
    Dim TKAddNewImage As Boolean

    ''' <summary>
    ''' Shared by all ten types. It starts at 0 and is raised by one before each placement, so
    ''' within this handler tags run 1, 2, 3 in placement order across all types and no two placed
    ''' controls share a tag.
    ''' </summary>
    Dim TKTagCounter As Integer
    ''' <summary>
    ''' One tag per control type, holding the tag of that type's control placed last. If a group is
    ''' placed (tag 1) and then a button (tag 2), choosing the group again updates the group.
    ''' </summary>
    Dim TKGroupTag, TKButtonTag, TKLabelTag, TKTexTag, TKScrollTag, TKComboTag, TKListTag, TKCheckTag, TKOptionTag, TKImageTag As Integer

#Region "ToolKit"
    ''' <summary>
    ''' Validates the inputs, then either places a new control of the chosen type on TForm or, once
    ''' that type has been placed, moves, resizes and retitles the control with that type's tag.
    ''' Only one message is shown per press, and focus goes to the first field that fails.
    ''' </summary>
    Private Sub TKShowCmd_Click(sender As Object, e As EventArgs) Handles TKShowCmd.Click
        ' Val reads the leading number of the text, so an empty box, letters or "0" all give 0 and
        ' stop here, while "120px" passes as 120. X and Y are not checked, so empty position boxes
        ' give 0 and place the control at the top-left corner of TForm.
        If Val(TKWTXT.Text) = 0 Then
            MsgBox("Please enter Width . .")
            TKWTXT.Focus()
            Exit Sub
        ElseIf Val(TKHTXT.Text) = 0 Then
            MsgBox("Please enter Height. .")
            TKHTXT.Focus()
            Exit Sub
        ElseIf Trim(TKNameTXT.Text) = "" Then
            ' The title is required even for the types whose branch never sets Text: the
            ' ProgressBar, ComboBox, ListBox and PictureBox.
            MsgBox("Please enter Title . .")
            TKNameTXT.Focus()
            Exit Sub
        ElseIf Trim(TKItemsLst.Text) = "" Then
            ' Only the parent choice's presence is checked; every control below is added to
            ' TForm.Controls directly.
            MsgBox("Please Select the Parent . .")
            TKItemsLst.Focus()
            Exit Sub
        Else
            ' Declared As Object so the update loops below reach Location, Width, Height and Text
            ' through late binding, whatever the control's actual type.
            Dim ctl As Object
            If TKFrameO.Checked Then
                Dim ThisFrame As New GroupBox
                ' First Group press builds and adds the GroupBox. It is added without a
                ' BringToFront, so, as a newly added control, it sits beneath controls already on
                ' TForm rather than covering them.
                If TKAddNewGroup = False Then
                    ThisFrame.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisFrame.Width = Val(TKWTXT.Text)
                    ThisFrame.Height = Val(TKHTXT.Text)
                    ThisFrame.Text = Trim(TKNameTXT.Text)
                    ' The counter goes up before the tag is copied, so TKGroupTag always equals the
                    ' newest tag.
                    TKTagCounter += 1
                    TKGroupTag = TKTagCounter
                    ThisFrame.Tag = TKGroupTag
                    ThisFrame.Visible = True
                    TForm.Controls.Add(ThisFrame)
                    TKAddNewGroup = True
                Else
                    ' Later Group presses scan every control on TForm and rewrite the one whose
                    ' Tag matches. With a group at tag 1, a button at tag 2 and a label at tag 3,
                    ' TKGroupTag is 1, so only the GroupBox moves and the other two keep their
                    ' place.
                    For Each ctl In TForm.Controls
                        ' Val turns the stored Integer tag back into a number for the comparison.
                        ' Because tags start at 1, a control whose tag reads as 0 never matches
                        ' any type.
                        If Val(ctl.Tag) = TKGroupTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKButO.Checked Then
                Dim ThisBut As New Button
                If TKAddNewButton = False Then
                    ThisBut.BringToFront()
                    ThisBut.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisBut.BringToFront()
                    ThisBut.Width = Val(TKWTXT.Text)
                    ThisBut.BringToFront()
                    ThisBut.Height = Val(TKHTXT.Text)
                    ThisBut.BringToFront()
                    ThisBut.Text = Trim(TKNameTXT.Text)
                    TKTagCounter += 1
                    TKButtonTag = TKTagCounter
                    ThisBut.BringToFront()
                    ThisBut.Tag = TKButtonTag
                    ThisBut.BringToFront()
                    ThisBut.Visible = True
                    ThisBut.BringToFront()
                    TForm.Controls.Add(ThisBut)
                    TKAddNewButton = True
                    ' Once the button is on TForm, BringToFront puts it at the top of TForm's
                    ' z-order, so it is drawn over a GroupBox it overlaps even when the group was
                    ' placed first.
                    ThisBut.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKButtonTag Then
                            ' Every field is read again from the boxes on each edit, so the button
                            ' takes the new position, size and caption together. A blank X or Y
                            ' moves it to the left or top edge.
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKLabO.Checked Then
                Dim ThisLab As New Label
                If TKAddNewLabel = False Then
                    ThisLab.BringToFront()
                    ThisLab.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisLab.BringToFront()
                    ThisLab.Width = Val(TKWTXT.Text)
                    ThisLab.BringToFront()
                    ThisLab.Height = Val(TKHTXT.Text)
                    ThisLab.BringToFront()
                    ThisLab.Text = Trim(TKNameTXT.Text)
                    TKTagCounter += 1
                    TKLabelTag = TKTagCounter
                    ThisLab.BringToFront()
                    ThisLab.Tag = TKLabelTag
                    ThisLab.BringToFront()
                    ThisLab.Visible = True
                    ThisLab.BringToFront()
                    ' The Label takes the title as its visible caption and is lifted to the front
                    ' after the Add, like the button.
                    TForm.Controls.Add(ThisLab)
                    TKAddNewLabel = True
                    ThisLab.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKLabelTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKTexO.Checked Then
                Dim ThisTex As New TextBox
                If TKAddNewTex = False Then
                    ThisTex.BringToFront()
                    ThisTex.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisTex.BringToFront()
                    ThisTex.Width = Val(TKWTXT.Text)
                    ThisTex.BringToFront()
                    ThisTex.Height = Val(TKHTXT.Text)
                    ThisTex.BringToFront()
                    ' For a TextBox the title becomes its starting contents rather than a caption,
                    ' and the update loop below overwrites whatever the user typed in it.
                    ThisTex.Text = Trim(TKNameTXT.Text)
                    TKTagCounter += 1
                    TKTexTag = TKTagCounter
                    ThisTex.BringToFront()
                    ThisTex.Tag = TKTexTag
                    ThisTex.BringToFront()
                    ThisTex.Visible = True
                    ThisTex.BringToFront()
                    TForm.Controls.Add(ThisTex)
                    TKAddNewTex = True
                    ThisTex.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKTexTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKScrollO.Checked Then
                ' The Scroll choice places a ProgressBar. Only position and size are set, here and
                ' in its update loop, so it shows no title.
                Dim ThisScroll As New ProgressBar
                If TKAddNewScroll = False Then
                    ThisScroll.BringToFront()
                    ThisScroll.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisScroll.BringToFront()
                    ThisScroll.Width = Val(TKWTXT.Text)
                    ThisScroll.BringToFront()
                    ThisScroll.Height = Val(TKHTXT.Text)
                    ThisScroll.BringToFront()
                    TKTagCounter += 1
                    TKScrollTag = TKTagCounter
                    ThisScroll.BringToFront()
                    ThisScroll.Tag = TKScrollTag
                    ThisScroll.BringToFront()
                    ThisScroll.Visible = True
                    ThisScroll.BringToFront()
                    TForm.Controls.Add(ThisScroll)
                    TKAddNewScroll = True
                    ThisScroll.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKScrollTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKComboO.Checked Then
                ' The ComboBox gets position and size only and is created with no items, so it
                ' opens empty on TForm.
                Dim ThisCom As New ComboBox
                If TKAddNewCombo = False Then
                    ThisCom.BringToFront()
                    ThisCom.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisCom.BringToFront()
                    ThisCom.Width = Val(TKWTXT.Text)
                    ThisCom.BringToFront()
                    ThisCom.Height = Val(TKHTXT.Text)
                    ThisCom.BringToFront()
                    TKTagCounter += 1
                    TKComboTag = TKTagCounter
                    ThisCom.BringToFront()
                    ThisCom.Tag = TKComboTag
                    ThisCom.BringToFront()
                    ThisCom.Visible = True
                    ThisCom.BringToFront()
                    TForm.Controls.Add(ThisCom)
                    TKAddNewCombo = True
                    ThisCom.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKComboTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKListO.Checked Then
                ' As with the ComboBox, the title is never applied.
                Dim ThisLst As New ListBox
                If TKAddNewList = False Then
                    ThisLst.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisLst.Width = Val(TKWTXT.Text)
                    ThisLst.Height = Val(TKHTXT.Text)
                    TKTagCounter += 1
                    TKListTag = TKTagCounter
                    ThisLst.Tag = TKListTag
                    ThisLst.Visible = True
                    TForm.Controls.Add(ThisLst)
                    TKAddNewList = True
                    ' Called once, after the Add, so the ListBox is lifted above earlier controls
                    ' in the same way as the other types that are brought to front.
                    ThisLst.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKListTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKCheckO.Checked Then
                Dim ThisCh As New CheckBox
                If TKAddNewCheck = False Then
                    ThisCh.BringToFront()
                    ThisCh.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisCh.BringToFront()
                    ThisCh.Width = Val(TKWTXT.Text)
                    ThisCh.BringToFront()
                    ThisCh.Height = Val(TKHTXT.Text)
                    ThisCh.BringToFront()
                    ' For a CheckBox the title is the caption shown beside the box, and edits
                    ' rewrite it along with the position and size.
                    ThisCh.Text = Trim(TKNameTXT.Text)
                    TKTagCounter += 1
                    TKCheckTag = TKTagCounter
                    ThisCh.BringToFront()
                    ThisCh.Tag = TKCheckTag
                    ThisCh.BringToFront()
                    ThisCh.Visible = True
                    ThisCh.BringToFront()
                    TForm.Controls.Add(ThisCh)
                    TKAddNewCheck = True
                    ThisCh.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKCheckTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKOptionO.Checked Then
                Dim ThisOp As New RadioButton
                ' At most one RadioButton is ever placed, since this flag turns later Option
                ' presses into edits. Its group on TForm is therefore just itself.
                If TKAddNewOption = False Then
                    ThisOp.BringToFront()
                    ThisOp.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    ThisOp.BringToFront()
                    ThisOp.Width = Val(TKWTXT.Text)
                    ThisOp.BringToFront()
                    ThisOp.Height = Val(TKHTXT.Text)
                    ThisOp.BringToFront()
                    ThisOp.Text = Trim(TKNameTXT.Text)
                    TKTagCounter += 1
                    TKOptionTag = TKTagCounter
                    ThisOp.BringToFront()
                    ThisOp.Tag = TKOptionTag
                    ThisOp.BringToFront()
                    ThisOp.Visible = True
                    ThisOp.BringToFront()
                    TForm.Controls.Add(ThisOp)
                    TKAddNewOption = True
                    ThisOp.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        If Val(ctl.Tag) = TKOptionTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                            ctl.Text = Trim(TKNameTXT.Text)
                        End If
                    Next
                End If
            ElseIf TKImageO.Checked Then
                Dim Thisim As New PictureBox
                If TKAddNewImage = False Then
                    Thisim.BringToFront()
                    Thisim.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                    Thisim.BringToFront()
                    Thisim.Width = Val(TKWTXT.Text)
                    Thisim.BringToFront()
                    Thisim.Height = Val(TKHTXT.Text)
                    Thisim.BringToFront()
                    TKTagCounter += 1
                    TKImageTag = TKTagCounter
                    Thisim.BringToFront()
                    Thisim.Tag = TKImageTag
                    Thisim.BringToFront()
                    Thisim.Visible = True
                    Thisim.BringToFront()
                    ' The gray background keeps the PictureBox visible on TForm, since no image is
                    ' loaded into it.
                    Thisim.BackColor = Color.Gray
                    TForm.Controls.Add(Thisim)
                    TKAddNewImage = True
                    Thisim.BringToFront()
                Else
                    For Each ctl In TForm.Controls
                        ' The PictureBox is edited by tag like the rest. Its gray background, set
                        ' only at placement, is left as it is.
                        If Val(ctl.Tag) = TKImageTag Then
                            ctl.Location = New Point(Val(TKXTXT.Text), Val(TKYTXT.Text))
                            ctl.Width = Val(TKWTXT.Text)
                            ctl.Height = Val(TKHTXT.Text)
                        End If
                    Next
                End If
            End If
            ' Reached after any press that passed validation, whether it added a control or edited
            ' one. It is also reached when no type radio button is checked, in which case nothing
            ' on TForm changes.
            TKDelCmd.Enabled = True
            ' Makes TForm visible on the first successful press. On later presses it is already
            ' shown and stays so, now displaying the added or edited control.
            TForm.Show()
        End If
    End Sub

#End Region

End Class
