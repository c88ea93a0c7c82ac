' Searches a code dictionary kept as folders on disk, loads stored snippets and projects into text
' boxes and the clipboard, checks the data files and versions at startup, and emits Python
' snippets that load Keras datasets. Main_Load sets DictFile, ProjFiles and the shared arrays
' before it calls chkexistance, Check_Version, readprojs, readsectors and Reset_Keras, so the
' search and selection handlers depend on those paths. searchcmd fills Searchlst with
' "sector\item" entries. Selecting one reads that item's 0.cod into ctxt and shows its picture in
' pic, and DELCODE resets both between selections. The dataset buttons send import lines through
' addl and code lines through addc.
Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup folder of the application, set in Main_Load and used by chkexistance and
    ''' Check_Version to build every Data path; it is empty until Load runs.
    ''' </summary>
    Dim appPath As String
    ''' <summary>
    ''' When True, Check_Version runs the online check on any day; clicking either version label
    ''' sets it, and nothing here resets it.
    ''' </summary>
    Dim CheckNow As Boolean

    Friend WithEvents Label1 As Label
    Friend WithEvents lbl As Label
    Friend WithEvents chk As CheckBox
    Friend WithEvents stxt As TextBox
    Friend WithEvents Label18 As Label

    ''' <summary>
    ''' Searchlst.Text has the form "sector\item", as added by searchcmd, so the path resolves to
    ''' DictFile\sector\item\0.cod; DELCODE runs first so that an early exit leaves empty text and
    ''' the default picture.
    ''' </summary>
    Private Sub Searchlst_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles Searchlst.SelectedIndexChanged
        DELCODE()

        Dim CodFile As Object
        CodFile = DictFile & "\" & Searchlst.Text & "\0.cod"
        ' A missing snippet file ends here with ctxt empty and the default picture shown.
        If My.Computer.FileSystem.FileExists(CodFile) = True Then Else Exit Sub

        Dim FilesTxt As Object
        FilesTxt = My.Computer.FileSystem.OpenTextFileReader(CodFile)

        Dim LineTxt As Object
        ' The first line is assigned directly and each later line is prefixed with vbNewLine, so
        ' the text gets no leading line break.
        LineTxt = FilesTxt.readline
        ctxt.Text = LineTxt

        Do Until FilesTxt.EndOfStream()
            LineTxt = FilesTxt.readline
            ctxt.Text = ctxt.Text & vbNewLine & LineTxt
        Loop
        FilesTxt.Close()


        ' A snippet of only whitespace stops here, leaving the clipboard and the picture
        ' unchanged.
        If Trim(ctxt.Text) = "" Then Exit Sub
        Clipboard.Clear()
        Clipboard.SetText(ctxt.Text)


        Dim xpic As Object

        xpic = DictFile & "\" & Searchlst.Text & "\0.jpg"
        ' A .jpg takes precedence; the .png is tried only when no .jpg exists, and with neither
        ' the default picture from DELCODE stays.
        If My.Computer.FileSystem.FileExists(xpic) = True Then Else xpic = DictFile & "\" & Searchlst.Text & "\0.png"

        If My.Computer.FileSystem.FileExists(xpic) = True Then Else Exit Sub

        ' The old image is disposed before it is replaced, because Image.FromFile keeps its file
        ' open until the image is disposed.
        If pic.Image IsNot Nothing Then pic.Image.Dispose()
        pic.Image = Image.FromFile(Path.GetFullPath(xpic))

        ' Marks that a snippet picture is shown; DELCODE sets it back to 0.
        PICCASE = 2


    End Sub

    ''' <summary>
    ''' Lists each "sector\item" entry whose item folder name contains the trimmed search text,
    ''' ignoring case; with chk ticked it also lists entries whose 0.cod has a line containing it.
    ''' Folders named "0" are skipped at both levels.
    ''' </summary>
    Private Sub searchcmd_Click(sender As Object, e As EventArgs) Handles searchcmd.Click
        DELCODE()

        Searchlst.Items.Clear()
        Dim LetterNo As Object

        ' Trimmed length of the search text. For "conv" against item "Conv2D" it is 4, so Pos runs
        ' 1 to 3 and Mid at position 1 gives "conv", a match. An empty search gives 0, and Mid
        ' with length 0 returns "", so every item is listed.
        LetterNo = Len(Trim(stxt.Text))

        Dim ItemName, Pos, LineTxt, CodFile As Object
        For Each sector As String In IO.Directory.GetDirectories(DictFile)
            If Not (FolderName(sector) = "0") Then
                For Each item As String In IO.Directory.GetDirectories(sector)
                    If Not (FolderName(item) = "0") Then
                        ItemName = FolderName(item)
                        ' When the name is shorter than the search text the upper bound falls
                        ' below 1 and the loop does not run, so that item cannot match; Exit For
                        ' stops after the first hit.
                        For Pos = 1 To Len(ItemName) - LetterNo + 1
                            If Mid(LCase(ItemName), Pos, LetterNo) = LCase(Trim(stxt.Text)) Then
                                addsearch(FolderName(sector) & "\" & FolderName(item))
                                Exit For
                            End If

                        Next


                    End If
                Next
            End If
        Next


        ' This content pass calls addsearch again for items already found by name, so whether an
        ' entry appears twice depends on addsearch.
        If chk.Checked = True Then
            For Each sector As String In IO.Directory.GetDirectories(DictFile)
                If Not (FolderName(sector) = "0") Then
                    For Each item As String In IO.Directory.GetDirectories(sector)
                        If Not (FolderName(item) = "0") Then
                            CodFile = item & "\0.cod"
                            If My.Computer.FileSystem.FileExists(CodFile) = True Then

                                Dim FilesTxt As Object
                                FilesTxt = My.Computer.FileSystem.OpenTextFileReader(CodFile)


                                Do Until FilesTxt.EndOfStream()

                                    LineTxt = FilesTxt.readline
                                    ' Exit For leaves only the position loop, not the Do loop, so
                                    ' every matching line in a file calls addsearch again.
                                    For Pos = 1 To Len(LineTxt) - LetterNo + 1
                                        If Mid(LCase(LineTxt), Pos, LetterNo) = LCase(Trim(stxt.Text)) Then
                                            addsearch(FolderName(sector) & "\" & FolderName(item))
                                            Exit For
                                        End If
                                    Next


                                Loop
                                FilesTxt.Close()
                            End If
                        End If
                    Next
                End If
            Next
        End If

        ' Picks the singular wording for exactly one result; zero results read "0 Items".
        If Searchlst.Items.Count = 1 Then
            lbl.Text = "1 Item .. "
        Else

            lbl.Text = Searchlst.Items.Count & " Items .. "
        End If


    End Sub

    ''' <summary>
    ''' Clears the snippet text and shows DictFile\0.jpg as the default picture, which chkexistance
    ''' checks at startup; the previous image is disposed first so its file is released.
    ''' </summary>
    Sub DELCODE()
        PICCASE = 0
        ctxt.Text = ""
        If pic.Image IsNot Nothing Then pic.Image.Dispose()
        pic.Image = Image.FromFile(Path.GetFullPath(DictFile & "\0.jpg"))
    End Sub

    ''' <summary>
    ''' Fills ll1 and ll2 for the selected project, then loads that project's 0.cod into projectstxt
    ''' and the clipboard.
    ''' </summary>
    Private Sub ProjLst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProjLst.SelectedIndexChanged
        ' Cleared first so that LASTPATH stays empty unless a project folder with a matching name
        ' is found.
        LASTPATH = ""

        Dim i, CodFile, LineTxt As Object
        ' ProjNames, Folder1 and Folder2 are parallel arrays read from index 1. The first match
        ' wins, and with no match ll1 and ll2 keep their old text.
        For i = 1 To 10000 Step 1
            If ProjLst.Text = ProjNames(i) Then
                ll1.Text = Folder1(i)
                ll2.Text = Folder2(i)

                Exit For

            End If
        Next


        ' AllFiles is read until its first empty entry, and trimmed folder names are compared, so
        ' surrounding spaces in the list text do not prevent a match.
        For i = 1 To 100000 Step 1
            If AllFiles(i) = "" Then Exit For
            If Trim(ProjLst.Text) = Trim(FolderName(AllFiles(i))) Then
                projectstxt.Text = ""
                CodFile = AllFiles(i) & "\0.cod"
                ' LASTPATH is set before the existence check, so it holds the path even when 0.cod
                ' is missing.
                LASTPATH = CodFile

                ' With no 0.cod the search ends, leaving projectstxt cleared.
                If My.Computer.FileSystem.FileExists(CodFile) Then Else Exit For
                ' DoEvents lets the wait indicator paint before the file is read on the UI thread.
                pleasewaitcmd.Visible = True
                Application.DoEvents()
                Dim FilesTxt As Object
                FilesTxt = My.Computer.FileSystem.OpenTextFileReader(CodFile)

                projectstxt.Text = FilesTxt.readline
                Do Until FilesTxt.endofstream()
                    LineTxt = FilesTxt.readline
                    projectstxt.Text = projectstxt.Text & vbNewLine & LineTxt

                Loop
                FilesTxt.Close()


                Clipboard.Clear()
                ' Clipboard.SetText rejects an empty string, so an empty project is not copied.
                If projectstxt.Text <> "" Then Clipboard.SetText(projectstxt.Text)

                pleasewaitcmd.Visible = False
                Exit For
            End If
        Next

    End Sub


    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Numbers are written into Python code, which takes a decimal point whatever the user's
        ' culture.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' The three paths below depend on this value, and every later startup step depends on
        ' them.
        appPath = Application.StartupPath
        DictFile = appPath & "\Data\Code Dictionary"
        ProjFiles = appPath & "\Data\Projects"
        ' The sizes are the bounds that readprojs, GetFolder and the project lookups loop to.
        ReDim AllFiles(100000), Folder1(10000), Folder2(10000), ProjNames(10000), Parents(10000, 2)
        ' Entry 0 is empty, so the colour letters start at index 1.
        cols = {"", "b", "g", "y", "c", "m", "k", "w"}

        ' chkexistance runs first because Check_Version opens the two settings files it verifies;
        ' a missing file ends the application before that read.
        chkexistance()
        Check_Version()
        readprojs()
        readsectors()
        Reset_Keras()
    End Sub

    ''' <summary>
    ''' Each missing folder or file jumps to MissingData, which shows a message and ends the
    ''' application with End, so none of the later startup calls run.
    ''' </summary>
    Public Sub chkexistance()
        If My.Computer.FileSystem.DirectoryExists(appPath & "\Data\") Then Else GoTo MissingData

        If My.Computer.FileSystem.DirectoryExists(appPath & "\Data\Code Dictionary\") Then Else GoTo MissingData
        If My.Computer.FileSystem.DirectoryExists(appPath & "\Data\Projects\") Then Else GoTo MissingData
        If My.Computer.FileSystem.DirectoryExists(appPath & "\Data\Settings\") Then Else GoTo MissingData

        If My.Computer.FileSystem.FileExists(appPath & "\Data\Code Dictionary\0.jpg") Then Else GoTo MissingData
        If My.Computer.FileSystem.FileExists(appPath & "\Data\Settings\Drawings.dll") Then Else GoTo MissingData
        If My.Computer.FileSystem.FileExists(appPath & "\Data\Settings\Frames.dll") Then Else GoTo MissingData



        Exit Sub
MissingData:
        MsgBox("it looks you have missing data files , please visit ( https://downloads.example/mlhelper) to download the complete program & data . . ")
        End
    End Sub

    ''' <summary>
    ''' Reads the first line of two local settings files as the software and data versions and shows
    ''' them in Label18 and Label1. On days 5, 10, 15, 20 and 25, or when CheckNow is set, it
    ''' downloads two text files from the UpdateServer app setting and compares their first lines
    ''' with the local values.
    ''' </summary>
    Public Sub Check_Version()
        Dim SettingsPath, DataVersion, SoftwareVersion
        SettingsPath = appPath & "\Data\Settings\"

        DataFile = SettingsPath & "Drawings.dll"
        Dim objReader As StreamReader
        objReader = My.Computer.FileSystem.OpenTextFileReader(DataFile)
        SoftwareVersion = objReader.ReadLine()
        objReader.Close()

        Label18.Text = "Software : " & SoftwareVersion


        DataFile = SettingsPath & "Frames.dll"
        objReader = My.Computer.FileSystem.OpenTextFileReader(DataFile)
        DataVersion = objReader.ReadLine()
        objReader.Close()

        Label1.Text = "Data : " & DataVersion

        ' On day 12 with CheckNow False, for example, the sub exits here after only the labels
        ' have been filled.
        If CheckNow = True Or Today.Day = 5 Or Today.Day = 10 Or Today.Day = 15 Or Today.Day = 20 Or Today.Day = 25 Then Else Exit Sub
        ' From here, any network or file error jumps to CheckFailed and ends the check silently. The
        ' labels were already filled above.
        On Error GoTo CheckFailed
        Dim url As Object
        Dim Answer As Object

        ' The old download is deleted first because My.Computer.Network.DownloadFile without its
        ' overwrite flag throws when the target file exists.
        If My.Computer.FileSystem.FileExists(SettingsPath & "Keys.dll") Then My.Computer.FileSystem.DeleteFile(SettingsPath & "Keys.dll")
        ' The UpdateServer setting is used as a plain prefix, so it must end with a separator for
        ' the file name to attach correctly.
        url = System.Configuration.ConfigurationManager.AppSettings("UpdateServer") & "Software_Version.txt"
        My.Computer.Network.DownloadFile(url, SettingsPath & "Keys.dll")

        If My.Computer.FileSystem.FileExists(SettingsPath & "Sizes.dll") Then My.Computer.FileSystem.DeleteFile(SettingsPath & "Sizes.dll")
        url = System.Configuration.ConfigurationManager.AppSettings("UpdateServer") & "Data_Version.txt"
        My.Computer.Network.DownloadFile(url, SettingsPath & "Sizes.dll")


        DataFile = SettingsPath & "Keys.dll"
        objReader = My.Computer.FileSystem.OpenTextFileReader(DataFile)
        Dim OnlineSoftwareVersion As Object
        OnlineSoftwareVersion = objReader.ReadLine()
        objReader.Close()
        ' Versions are compared as strings, so any difference, including an online value that is
        ' lower, is reported as newer, and the label turns red.
        If OnlineSoftwareVersion <> SoftwareVersion Then

            Label18.ForeColor = Color.Red
            Answer = MsgBox("There is a NEWER Version of the software , which is version (" & OnlineSoftwareVersion & ")" & vbNewLine & vbNewLine & "it`s recommended to update it quickly . .  " & vbNewLine & vbNewLine & "Would you like to update it now  ? ", MsgBoxStyle.YesNo)
            ' Yes opens the program page and ends the application; No goes on to the data check.
            If Answer = MsgBoxResult.Yes Then
                MsgBox("Software will be closed right now & will direct you to the program webpage " & vbNewLine & vbNewLine & "Please download the new one & use it")
                System.Diagnostics.Process.Start("https://downloads.example/mlhelper")
                End
            ElseIf Answer = MsgBoxResult.No Then
            End If
        End If

        DataFile = SettingsPath & "Sizes.dll"
        objReader = My.Computer.FileSystem.OpenTextFileReader(DataFile)
        Dim OnlineDataVersion As Object
        OnlineDataVersion = objReader.ReadLine()
        objReader.Close()

        If OnlineDataVersion <> DataVersion Then

            Label1.ForeColor = Color.Red


            Answer = MsgBox("There is a NEWER Version of the DATA , which is version (" & OnlineDataVersion & ")" & vbNewLine & vbNewLine & "it`s recommended to update it quickly . .  " & vbNewLine & vbNewLine & "Would you like to update it now  ? ", MsgBoxStyle.YesNo)
            If Answer = MsgBoxResult.Yes Then
                MsgBox("Software will be closed right now & will direct you to the program webpage " & vbNewLine & vbNewLine & "Please download the new one & use it")
                System.Diagnostics.Process.Start("https://downloads.example/mlhelper")
                End
            ElseIf Answer = MsgBoxResult.No Then
                ' Leaving here has the same effect as falling through to the Exit Sub below.
                Exit Sub
            End If

        End If
        Exit Sub
' Nothing follows the label, so a failed download or read ends the sub without a message.
CheckFailed:

    End Sub

    ''' <summary>
    ''' Clicking either version label forces the online check regardless of the day.
    ''' </summary>
    Private Sub Label18_Click(sender As Object, e As EventArgs) Handles Label18.Click
        CheckNow = True
        Check_Version()
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        CheckNow = True
        Check_Version()
    End Sub

    ''' <summary>
    ''' Emits a snippet that loads Boston housing through Keras with a 0.2 test split and seed 113,
    ''' then prints the shape of each of the four arrays and their element at index 5. The import
    ''' goes through addl and the code lines through addc.
    ''' </summary>
    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        addl("import tensorflow as tf")

        addc("")
        addc("# Adding TF Boston Housing Data ..")
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.boston_housing.load_data(path='boston_housing.npz',test_split = 0.2,seed=113)")
        addc("")

        addc("print('X Train Shape is : ' , X_train.shape)")
        addc("print('X Train  is : ' , X_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('X Test Shape is : ' , X_test.shape)")
        addc("print('X Test  is : ' , X_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Train Shape is : ' , y_train.shape)")
        addc("print('y Train is : ' , y_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Test Shape is : ' , y_test.shape)")
        addc("print('y Test  is : ' , y_test[5])")

    End Sub

    ''' <summary>
    ''' Same pattern for cifar10, adding the numpy and pyplot imports, the distinct training labels
    ''' through np.unique and an imshow of sample 5. The %matplotlib inline line is an IPython
    ''' magic, so the snippet runs only in a notebook or IPython shell.
    ''' </summary>
    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click

        addl("import tensorflow as tf")
        addl("import matplotlib.pyplot as plt")
        addl("import numpy as np")
        addl("%matplotlib inline")
        addc("")
        addc("# Adding TF Cifar10 Data ..")
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.cifar10.load_data()")
        addc("")

        addc("print('X Train Shape is : ' , X_train.shape)")
        addc("print('X Train  is : ' , X_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('X Test Shape is : ' , X_test.shape)")
        addc("print('X Test  is : ' , X_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Train Shape is : ' , y_train.shape)")
        addc("print('y Train is : ' , y_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Test Shape is : ' , y_test.shape)")
        addc("print('y Test  is : ' , y_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('All y is : ' , np.unique(y_train))")
        addc("print('---------------------------------------- ')")

        addc("")
        addc("# Drawing sample . ")
        addc("plt.imshow(X_train[5])")
    End Sub

    ''' <summary>
    ''' Same snippet as the cifar10 button, but it loads cifar100.
    ''' </summary>
    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click

        addl("import tensorflow as tf")
        addl("import matplotlib.pyplot as plt")
        addl("import numpy as np")
        addl("%matplotlib inline")
        addc("")
        addc("# Adding TF Cifar100 Data ..")
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.cifar100.load_data()")
        addc("")

        addc("print('X Train Shape is : ' , X_train.shape)")
        addc("print('X Train  is : ' , X_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('X Test Shape is : ' , X_test.shape)")
        addc("print('X Test  is : ' , X_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Train Shape is : ' , y_train.shape)")
        addc("print('y Train is : ' , y_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Test Shape is : ' , y_test.shape)")
        addc("print('y Test  is : ' , y_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('All y is : ' , np.unique(y_train))")
        addc("print('---------------------------------------- ')")

        addc("")
        addc("# Drawing sample . ")
        addc("plt.imshow(X_train[5])")
    End Sub

    ''' <summary>
    ''' Same snippet as the cifar10 button, but it loads mnist, whose samples are single-channel 28
    ''' by 28 arrays.
    ''' </summary>
    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click

        addl("import tensorflow as tf")
        addl("import matplotlib.pyplot as plt")
        addl("import numpy as np")
        addl("%matplotlib inline")
        addc("")
        addc("# Adding TF mnist Data ..")
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.mnist.load_data()")
        addc("")

        addc("print('X Train Shape is : ' , X_train.shape)")
        addc("print('X Train  is : ' , X_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('X Test Shape is : ' , X_test.shape)")
        addc("print('X Test  is : ' , X_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Train Shape is : ' , y_train.shape)")
        addc("print('y Train is : ' , y_train[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Test Shape is : ' , y_test.shape)")
        addc("print('y Test  is : ' , y_test[5])")
        addc("print('---------------------------------------- ')")
        addc("print('All y is : ' , np.unique(y_train))")
        addc("print('---------------------------------------- ')")


        addc("")
        addc("# Drawing sample . ")
        addc("plt.imshow(X_train[5])")
    End Sub
End Class
