''' <summary>
''' Builds pandas code from a header line of column names: the user picks a delimiter, moves column
''' names into a drop list and a single target list, and the Back button turns those choices into
''' lines passed to addl and addc. showf splits columnslbl by the delimiter in dtxt into allfeatures
''' and Alllst. Changing the delimiter goes through resetcmd_Click to clear earlier choices and
''' rebuild the list. backcmd_Click first writes the read, drop and X/y code, then clears every list
''' and disables the groups before closing the dialog.
''' </summary>
Public Class DataFileDetails
    Private Sub backcmd_Click(sender As Object, e As EventArgs) Handles backcmd.Click


        addl("import pandas as pd")
        addc("#reading data")

        ' With no delimiter chosen pandas uses its default. The delimiter is escaped for the
        ' Python string, so a backslash is doubled.
        Dim sep As String = If(dtxt.Text = "", "", " , sep = '" & pytext(dtxt.Text) & "'")
        ' skiprows is written only for a nonzero coln; for example, coln = 2 with a comma
        ' delimiter gives read_csv('f.csv' , sep = ',' , skiprows = 2).
        If coln = 0 Then
            addc("data = pd.read_csv('" + fnamelbl.Text + "'" + sep + ")")
        Else
            addc("data = pd.read_csv('" + fnamelbl.Text + "'" + sep + " , skiprows = " & coln & ")")
        End If


        addc("")
        addc("#data.describe()")
        '----------------------------------------------------------------------------------
        'Code for Updating Columns

        Dim i As Object
        Dim drstring As String
        ' The drop list is joined with quotes and separators, so items a and b give ['a' , 'b'];
        ' with no items no drop line is written at all.
        If xlst.Items.Count <> 0 Then
            drstring = ""
            For i = 0 To xlst.Items.Count - 1
                Dim das As String
                das = "'" + xlst.Items(i) + "'"
                If i = 0 Then
                    drstring = das
                Else
                    drstring = drstring + " , " + das
                End If
            Next
            addc("")
            addc("#dropping columns")
            addc("data.drop([" + drstring + "], axis=1, inplace=True)")
        End If


        ' Only the first target item is used, and ycmd is disabled after one pick, so a single
        ' column becomes y.
        If ylst.Items.Count <> 0 Then
            '---------------------------------------------------------

            addc("")
            addc("#X Data")
            ' inplace=False leaves data untouched, which the y line below needs because it still
            ' reads the target column from data.
            addc("X = data.drop(['" + ylst.Items(0) + "'], axis=1, inplace=False)")
            addc("#print('X Data is \n' , X.head())")
            addc("#print('X shape is ' , X.shape)")
            '---------------------------------------------------------

            addc("")
            addc("#y Data")
            addc("y = data['" + ylst.Items(0) + "']")
            addc("#print('y Data is \n' , y.head())")
            addc("#print('y shape is ' , y.shape)")

            '---------------------------------------------------------

        Else
            addc("")
            addc("#X Data")
            ' Without a target every remaining column is treated as features.
            addc("X = data")
            addc("#print('X Data is \n' , X.head())")
            addc("#print('X shape is ' , X.shape)")
        End If

        '----------------------------------------------------------------------------------

        featuregroup.Enabled = False
        delimitergroup.Enabled = False
        resetcmd.Enabled = False

        Alllst.Items.Clear()
        xlst.Items.Clear()
        ylst.Items.Clear()
        dtxt.Text = ""
        listcount.Text = ""
        xcount.Text = ""

        ycmd.Enabled = True


        ' Setting DialogResult hides the dialog rather than closing it, so this instance and its
        ' cleared state are reused, and it gives the main window back (Hide leaves it disabled
        ' under Mono).
        Me.DialogResult = DialogResult.OK

    End Sub
    ''' <summary>
    ''' Only the delimiter group is enabled here; the feature group waits until showf finds the
    ''' delimiter in the header.
    ''' </summary>
    Public Sub checkenable()
        If Trim(columnslbl.Text) <> "" Then
            delimitergroup.Enabled = True
        End If
    End Sub

    Private Sub columnslbl_Click_1(sender As Object, e As EventArgs) Handles columnslbl.Click
        MsgBox(columnslbl.Text)
    End Sub
    Private Sub rlbl1_Click_1(sender As Object, e As EventArgs) Handles rlbl1.Click
        ' The "--" placeholder counts as empty, so no message box opens for it.
        If Trim(rlbl1.Text) <> "" And Trim(rlbl1.Text) <> "--" Then MsgBox(rlbl1.Text)
    End Sub

    Private Sub rlbl2_Click_1(sender As Object, e As EventArgs) Handles rlbl2.Click
        If Trim(rlbl2.Text) <> "" And Trim(rlbl2.Text) <> "--" Then MsgBox(rlbl2.Text)
    End Sub

    Private Sub rlbl3_Click_1(sender As Object, e As EventArgs) Handles rlbl3.Click
        If Trim(rlbl3.Text) <> "" And Trim(rlbl3.Text) <> "--" Then MsgBox(rlbl3.Text)
    End Sub

    Private Sub rlbl4_Click_1(sender As Object, e As EventArgs) Handles rlbl4.Click
        If Trim(rlbl4.Text) <> "" And Trim(rlbl4.Text) <> "--" Then MsgBox(rlbl4.Text)
    End Sub
    Private Sub rlbl5_Click_1(sender As Object, e As EventArgs) Handles rlbl5.Click
        If Trim(rlbl5.Text) <> "" And Trim(rlbl5.Text) <> "--" Then MsgBox(rlbl5.Text)
    End Sub

    ''' <summary>
    ''' Each delimiter label sets dtxt, which raises TextChanged and rebuilds the column list with
    ''' the new split.
    ''' </summary>
    Private Sub d1lbl_Click(sender As Object, e As EventArgs) Handles d1lbl.Click
        dtxt.Text = " "
    End Sub

    Private Sub d2lbl_Click(sender As Object, e As EventArgs) Handles d2lbl.Click
        dtxt.Text = ","
    End Sub

    Private Sub d3lbl_Click(sender As Object, e As EventArgs) Handles d3lbl.Click
        dtxt.Text = "."
    End Sub

    Private Sub d4lbl_Click(sender As Object, e As EventArgs) Handles d4lbl.Click
        dtxt.Text = ";"
    End Sub

    Private Sub d5lbl_Click(sender As Object, e As EventArgs) Handles d5lbl.Click
        dtxt.Text = "/"
    End Sub

    Private Sub d6lbl_Click(sender As Object, e As EventArgs) Handles d6lbl.Click
        dtxt.Text = "\"
    End Sub

    Private Sub dtxt_TextChanged(sender As Object, e As EventArgs) Handles dtxt.TextChanged
        ' Clearing dtxt in backcmd_Click fires this event, and this guard stops it from rebuilding
        ' the lists. Clicking the same delimiter button twice does not fire the event again. A new
        ' delimiter gives new column names, so the earlier selection is reset with them.
        If dtxt.Text <> "" Then
            resetcmd_Click(sender, e)

        End If
    End Sub

    Private Sub xcmd_Click(sender As Object, e As EventArgs) Handles xcmd.Click
        ' An empty Text means nothing is selected, so nothing is moved.
        If Alllst.Text = "" Then Exit Sub
        xlst.Items.Add(Alllst.Text)
        ' Remove takes the first item equal to the text, so with duplicate names only one copy
        ' leaves Alllst; reselecting the first item lets repeated clicks keep moving names.
        Alllst.Items.Remove(Alllst.Text)
        If Alllst.Items.Count > 0 Then
            Alllst.SelectedItem = Alllst.Items(0)
        End If

        listcount.Text = Alllst.Items.Count & " Items"
        xcount.Text = xlst.Items.Count & " Items"
    End Sub

    Private Sub ycmd_Click(sender As Object, e As EventArgs) Handles ycmd.Click
        If Alllst.Text = "" Then Exit Sub
        ylst.Items.Add(Alllst.Text)
        Alllst.Items.Remove(Alllst.Text)
        If Alllst.Items.Count > 0 Then
            Alllst.SelectedItem = Alllst.Items(0)
        End If
        ' Disabling the button keeps the target list to one item until a reset.
        ycmd.Enabled = False
        ' Unlike xcmd_Click, only the source count is refreshed, since the target list never holds
        ' more than one item.
        listcount.Text = Alllst.Items.Count & " Items"
    End Sub

    ''' <summary>
    ''' Names moved to either list return to Alllst because showf rebuilds it from columnslbl.
    ''' </summary>
    Private Sub resetcmd_Click(sender As Object, e As EventArgs) Handles resetcmd.Click
        xlst.Items.Clear()
        ylst.Items.Clear()
        ycmd.Enabled = True
        xcount.Text = ""
        showf()
    End Sub

    Public Sub showf()

        If Trim(columnslbl.Text) = "" Then Exit Sub
        Dim i As Object
        ' If the delimiter is absent the lists stay as they are and the feature group is not
        ' enabled.
        If columnslbl.Text.IndexOf(dtxt.Text) = -1 Then
            MsgBox("Delimiter not exits in the Columns")

            Exit Sub
        End If

        featuregroup.Enabled = True
        resetcmd.Enabled = True


        ' Split keeps spaces and empty pieces, so "a,,b" split on "," yields a, an empty name and
        ' b.
        allfeatures = Split(columnslbl.Text, dtxt.Text)
        Alllst.Items.Clear()

        For i = 0 To allfeatures.Length - 1
            Alllst.Items.Add(allfeatures(i))
        Next

        listcount.Text = Alllst.Items.Count & " Items"
    End Sub
    ''' <summary>
    ''' Holds the most recent split of the header; only showf reads and writes it.
    ''' </summary>
    Private allfeatures As String()

End Class
