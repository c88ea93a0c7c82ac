' The Main form builds matplotlib Python snippets and browses two folder trees on disk. The
' snippet buttons either append lines through addl and addc or rebuild legendtxt or limittxt. The
' project browser works in two steps: readprojs walks ProjFiles three folder levels deep, filling
' the TreeView and the parallel 1-based arrays; then the tree selection and the search button scan
' AllFiles up to its first empty entry and read each project's 0.cod. The dictionary browser lists
' sector and item folders under DictFile, loads an item's 0.cod and picture, and records the
' picture source in PICCASE for pic_Click.
Imports System.IO


Partial Public Class Main
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Root folder that readprojs reads as category, then subfolder, then project folder.
  ''' </summary>
  Dim ProjFiles As String


  ''' <summary>
  ''' Full path of each project folder, filled from index 1; the first empty entry marks the end of
  ''' the list, and readprojs clears indices 1 to 100000.
  ''' </summary>
  Dim AllFiles() As String
  ''' <summary>
  ''' Folder1, Folder2 and ProjNames run parallel to AllFiles: for the same index they hold the top
  ''' folder name, the second-level folder name and the project folder name.
  ''' </summary>
  Dim Folder1() As String
  Dim Folder2() As String
  Dim ProjNames() As String
  ''' <summary>
  ''' One row per second-level folder, from index 1: column 1 is the top folder name and column 2 is
  ''' the second-level name; the first row with an empty column 1 ends the list.
  ''' </summary>
  Dim Parents(,) As String
  ''' <summary>
  ''' Read by pic_Click: 0 ignores clicks, 1 builds the picture path from Sectorlst and Itemlst, and
  ''' 2 builds it from Searchlst; the Itemlst handler sets 1.
  ''' </summary>
  Dim PICCASE As Integer
  ''' <summary>
  ''' Path of the 0.cod last loaded into projectstxt, or empty; Button80 needs it, and Button81 and
  ''' Button82 clear it.
  ''' </summary>
  Dim LASTPATH As String

  Friend WithEvents Projects As TabControl
  Friend WithEvents ctxt As TextBox
  Friend WithEvents xtotxt As TextBox
  Friend WithEvents xfromtxt As TextBox
  Friend WithEvents ytotxt As TextBox
  Friend WithEvents yfromtxt As TextBox
  Friend WithEvents projectstxt As TextBox
  Friend WithEvents Tree As TreeView
  Friend WithEvents projlbl As Label
  Friend WithEvents Nodelbl As Label
  Friend WithEvents projectssearch As TextBox
  Friend WithEvents ProjLst As ListBox
  Friend WithEvents linestxt As Label
  Friend WithEvents pleasewaitcmd As Button
  Friend WithEvents ll2 As Label
  Friend WithEvents ll1 As Label
  Friend WithEvents pic As PictureBox
  Friend WithEvents Itemlst As ListBox
  Friend WithEvents Sectorlst As ListBox
  Friend WithEvents Searchlst As ListBox

  ''' <summary>
  ''' Adds a 2D histogram snippet; the import goes through addl and the body through addc, and the
  ''' cmap catalogue is emitted only when okdetails is True. The script must already define X_train
  ''' and y_train, and only column 0 of X_train is plotted.
  ''' </summary>
  Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
    addl("import matplotlib.pyplot as plt")

    figuresize()

    If okdetails = True Then
      addc("")
      addc("'''")
      addc("Possible cmap are ")
      addc("Accent, Accent_r, Blues, Blues_r, BrBG, BrBG_r, BuGn, BuGn_r, BuPu, BuPu_r, CMRmap, CMRmap_r, Dark2,")
      addc("Dark2_r, GnBu, GnBu_r, Greens, Greens_r, Greys, Greys_r, OrRd, OrRd_r, Oranges, Oranges_r, PRGn, PRGn_r,")
      addc("Paired, Paired_r, Pastel1, Pastel1_r, Pastel2, Pastel2_r, PiYG, PiYG_r, PuBu, PuBuGn, PuBuGn_r, PuBu_r, PuOr,")
      addc("PuOr_r, PuRd, PuRd_r, Purples, Purples_r, RdBu, RdBu_r, RdGy, RdGy_r, RdPu, RdPu_r, RdYlBu, RdYlBu_r, RdYlGn,")
      addc("RdYlGn_r, Reds, Reds_r, Set1, Set1_r, Set2, Set2_r, Set3, Set3_r, Spectral, Spectral_r, Wistia, Wistia_r,")
      addc("YlGn, YlGnBu, YlGnBu_r, YlGn_r, YlOrBr, YlOrBr_r, YlOrRd, YlOrRd_r, afmhot, afmhot_r, autumn, autumn_r, binary,")
      addc("binary_r, bone, bone_r, brg, brg_r, bwr, bwr_r, cividis, cividis_r, cool, cool_r, coolwarm, coolwarm_r, copper,")
      addc("copper_r, cubehelix, cubehelix_r, flag, flag_r, gist_earth, gist_earth_r, gist_gray, gist_gray_r, gist_heat,")
      addc("gist_heat_r, gist_ncar, gist_ncar_r, gist_rainbow, gist_rainbow_r, gist_stern, gist_stern_r, gist_yarg, gist_yarg_r,")
      addc("gnuplot, gnuplot2, gnuplot2_r, gnuplot_r, gray, gray_r, hot, hot_r, hsv, hsv_r, inferno, inferno_r, jet, jet_r,")
      addc("magma, magma_r, nipy_spectral, nipy_spectral_r, ocean, ocean_r, pink, pink_r, plasma, plasma_r, prism,")
      addc("prism_r, rainbow, rainbow_r, seismic, seismic_r, spring, spring_r, summer, summer_r, tab10, tab10_r, tab20,")
      addc("tab20_r, tab20b, tab20b_r, tab20c, tab20c_r, terrain, terrain_r, twilight, twilight_r, twilight_shifted,")
      addc("twilight_shifted_r, viridis, viridis_r, winter, winter_r")
      addc("'''")
      addc("")
    End If

    addc("")
    addc("#----------------------------------------------------")
    addc("#Defining Data")
    addc("XGraph = X_train[:,0]")
    addc("yGraph = y_train")
    addc("")
    addc("#----------------------------------------------------")
    addc("# Drawing Hist2D graph ")
    ' bins = 20 splits each axis into 20 ranges, giving a 20 by 20 grid of counts.
    addc("plt.hist2d(XGraph, yGraph, bins = 20, cmap ='Blues')# it can be : Reds,Greens")
    addc("plt.colorbar()")
    addc("plt.show()")

  End Sub

  ''' <summary>
  ''' Same snippet as Button68, except that the data is drawn as hexagonal bins instead of square
  ''' ones.
  ''' </summary>
  Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
    addl("import matplotlib.pyplot as plt")

    figuresize()

    If okdetails = True Then
      addc("")
      addc("'''")
      addc("Possible cmap are ")
      addc("Accent, Accent_r, Blues, Blues_r, BrBG, BrBG_r, BuGn, BuGn_r, BuPu, BuPu_r, CMRmap, CMRmap_r, Dark2,")
      addc("Dark2_r, GnBu, GnBu_r, Greens, Greens_r, Greys, Greys_r, OrRd, OrRd_r, Oranges, Oranges_r, PRGn, PRGn_r,")
      addc("Paired, Paired_r, Pastel1, Pastel1_r, Pastel2, Pastel2_r, PiYG, PiYG_r, PuBu, PuBuGn, PuBuGn_r, PuBu_r, PuOr,")
      addc("PuOr_r, PuRd, PuRd_r, Purples, Purples_r, RdBu, RdBu_r, RdGy, RdGy_r, RdPu, RdPu_r, RdYlBu, RdYlBu_r, RdYlGn,")
      addc("RdYlGn_r, Reds, Reds_r, Set1, Set1_r, Set2, Set2_r, Set3, Set3_r, Spectral, Spectral_r, Wistia, Wistia_r,")
      addc("YlGn, YlGnBu, YlGnBu_r, YlGn_r, YlOrBr, YlOrBr_r, YlOrRd, YlOrRd_r, afmhot, afmhot_r, autumn, autumn_r, binary,")
      addc("binary_r, bone, bone_r, brg, brg_r, bwr, bwr_r, cividis, cividis_r, cool, cool_r, coolwarm, coolwarm_r, copper,")
      addc("copper_r, cubehelix, cubehelix_r, flag, flag_r, gist_earth, gist_earth_r, gist_gray, gist_gray_r, gist_heat,")
      addc("gist_heat_r, gist_ncar, gist_ncar_r, gist_rainbow, gist_rainbow_r, gist_stern, gist_stern_r, gist_yarg, gist_yarg_r,")
      addc("gnuplot, gnuplot2, gnuplot2_r, gnuplot_r, gray, gray_r, hot, hot_r, hsv, hsv_r, inferno, inferno_r, jet, jet_r,")
      addc("magma, magma_r, nipy_spectral, nipy_spectral_r, ocean, ocean_r, pink, pink_r, plasma, plasma_r, prism,")
      addc("prism_r, rainbow, rainbow_r, seismic, seismic_r, spring, spring_r, summer, summer_r, tab10, tab10_r, tab20,")
      addc("tab20_r, tab20b, tab20b_r, tab20c, tab20c_r, terrain, terrain_r, twilight, twilight_r, twilight_shifted,")
      addc("twilight_shifted_r, viridis, viridis_r, winter, winter_r")
      addc("'''")
      addc("")
    End If

    addc("")
    addc("#----------------------------------------------------")
    addc("#Defining Data")
    addc("XGraph = X_train[:,0]")
    addc("yGraph = y_train")
    addc("")
    addc("#----------------------------------------------------")
    addc("# Drawing HexBin graph ")
    ' gridsize=5 sets the number of hexagons across the x direction, so the bins are much coarser
    ' than the hist2d version.
    addc("plt.hexbin(XGraph, yGraph, gridsize=5, cmap ='Blues')# it can be : Reds,Greens")
    addc("plt.colorbar()")
    addc("plt.show()")

  End Sub


  ''' <summary>
  ''' Rebuilds legendtxt from scratch on each call, so only the last chosen location is kept; the
  ''' text starts with a newline so it can be appended after other code.
  ''' </summary>
  Sub legend(loc As String)
    legendtxt = ""
    legendtxt += vbNewLine + "#----------------------------------------------------"
    legendtxt += vbNewLine & "#Adding Legend Box"
    legendtxt += vbNewLine & "#SelectedLabels = ['Data 1','Data 2','Data 3','Data 4','Data 5','Data 6']"
    ' loc goes inside single quotes as a matplotlib loc name. SelectedLabels is commented out in
    ' the output, so the user's script must define it.
    legendtxt += vbNewLine & "plt.legend(labels=SelectedLabels,loc ='" & loc & "',frameon=True)"


  End Sub

  ''' <summary>
  ''' Each of the eight legend buttons passes one matplotlib location name to legend.
  ''' </summary>
  Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
    legend("upper left")

  End Sub

  Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
    legend("upper center")

  End Sub

  Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
    legend("upper right")

  End Sub

  Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
    legend("center right")

  End Sub

  Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
    legend("center left")

  End Sub

  Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
    legend("lower right")

  End Sub

  Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
    legend("lower center")

  End Sub


  Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
    legend("lower left")

  End Sub

  ''' <summary>
  ''' Rebuilds limittxt from the four boxes; Val reads the leading number of each box, so "12.5kg"
  ''' gives 12.5 and an empty or non-numeric box gives 0.
  ''' </summary>
  Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click

    limittxt = ""
    limittxt += vbNewLine + "#----------------------------------------------------"
    limittxt += vbNewLine & "# Adjusting Limits "
    limittxt += vbNewLine & "plt.xlim(" & Val(xfromtxt.Text) & ", " & Val(xtotxt.Text) & ")"
    limittxt += vbNewLine & "plt.ylim(" & Val(yfromtxt.Text) & ", " & Val(ytotxt.Text) & ")"


  End Sub

  ''' <summary>
  ''' Loads the project whose folder name equals the selected node's text, shows it in projectstxt
  ''' and copies it to the clipboard.
  ''' </summary>
  Private Sub Tree_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles Tree.AfterSelect
    Nodelbl.Text = Tree.SelectedNode.Text
    projectstxt.Text = ""
    linestxt.Text = ""
    LASTPATH = ""

    Dim f As Object
    Dim lastfile As String
    Dim FilesTxt As Object
    Dim LineTxt As Object
    ' Stops at the first empty AllFiles entry; if two projects share a folder name, the first one
    ' read by readprojs is loaded.
    For f = 1 To 100000
      If Trim(AllFiles(f)) = "" Then Exit For
      If Nodelbl.Text = FolderName(AllFiles(f)) Then
        lastfile = AllFiles(f) & "\0.cod"
        Exit For
      End If

    Next

    ' When no entry matched or the project has no 0.cod, the handler ends with the text boxes
    ' already cleared and LASTPATH empty.
    If My.Computer.FileSystem.FileExists(lastfile) = False Then Exit Sub
    pleasewaitcmd.Visible = True
    ' DoEvents lets the wait button paint before the file read blocks the UI thread.
    Application.DoEvents()
    FilesTxt = My.Computer.FileSystem.OpenTextFileReader(lastfile)
    LASTPATH = lastfile
    ' The first line is read apart so that later lines are joined with vbCrLf and no leading line
    ' break appears.
    projectstxt.Text = FilesTxt.ReadLine
    Do While Not FilesTxt.EndOfStream
      LineTxt = FilesTxt.ReadLine
      projectstxt.Text = projectstxt.Text & vbCrLf & LineTxt

    Loop
    FilesTxt.Close()
    Clipboard.Clear()
    ' Clipboard.SetText rejects an empty string, so an empty project is not copied.
    If projectstxt.Text <> "" Then Clipboard.SetText(projectstxt.Text)
    ' For a file of three lines, joining gives two breaks and Lines.Count reports "3  Lines".
    linestxt.Text = projectstxt.Lines.Count & "  Lines"
    pleasewaitcmd.Visible = False

  End Sub

  ''' <summary>
  ''' Rebuilds the project tree and the parallel arrays from ProjFiles; Tree_AfterSelect, Button82
  ''' and GetFolder depend on its output.
  ''' </summary>
  Sub readprojs()
    Tree.Nodes.Clear()
    Nodelbl.Text = ""

    ' The clearing loops write up to index 100000, 10000 and 1000, so the arrays must be at least
    ' that large.
    Dim X As Object
    For X = 1 To 100000
      AllFiles(X) = ""
    Next

    Dim F As Object
    Dim F0 As Object

    For F = 1 To 10000
      Folder1(F) = ""
      Folder2(F) = ""
      ProjNames(F) = ""
    Next

    For F0 = 1 To 1000
      Parents(F0, 1) = ""
      Parents(F0, 2) = ""
    Next


    ' F counts projects and F0 counts second-level folders; both start at 0 so the first stored
    ' index is 1.
    F = 0
    F0 = 0

    For Each dir2 In Directory.GetDirectories(ProjFiles)
      Dim childNode As TreeNode = Tree.Nodes.Add(FolderName(dir2))

      For Each dir3 In Directory.GetDirectories(dir2)
        Dim childNode2 As TreeNode = childNode.Nodes.Add(FolderName(dir3))


        ' A row is added for every second-level folder, even one that holds no project folders.
        F0 += 1
        Parents(F0, 1) = FolderName(dir2)
        Parents(F0, 2) = FolderName(dir3)

        For Each dir4 In Directory.GetDirectories(dir3)
          childNode2.Nodes.Add(FolderName(dir4))
          ' The same index F ties AllFiles, Folder1, Folder2 and ProjNames together for one project.
          F += 1
          AllFiles(F) = dir4
          Folder1(F) = FolderName(dir2)
          Folder2(F) = FolderName(dir3)
          ProjNames(F) = FolderName(dir4)

        Next

      Next
    Next
    ' For example, two categories each holding one subfolder with three projects give F = 6 and
    ' "Found 6  Projects".
    projlbl.Text = "Found " & F & "  Projects"




  End Sub

  ''' <summary>
  ''' Clearing LASTPATH makes Button80 do nothing until a project is loaded again.
  ''' </summary>
  Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
    projectstxt.Text = ""
    LASTPATH = ""
  End Sub

  ''' <summary>
  ''' Replaces the text with the clipboard contents; LASTPATH keeps pointing at the last loaded
  ''' file.
  ''' </summary>
  Private Sub projectstxt_DoubleClick(sender As Object, e As EventArgs) Handles projectstxt.DoubleClick
    projectstxt.Text = Clipboard.GetText
  End Sub

  ''' <summary>
  ''' Opens Explorer with the last loaded 0.cod selected; the quotes keep paths with spaces intact.
  ''' </summary>
  Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click

    If LASTPATH = "" Then Exit Sub
    If My.Computer.FileSystem.FileExists(LASTPATH) = False Then
      Exit Sub
    End If
    Shell("Explorer.exe /select,""" & LASTPATH & """", AppWinStyle.NormalFocus)
  End Sub

  ''' <summary>
  ''' Returns the top folder whose second-level name matches Nodelbl, trimmed on both sides; every
  ''' row is checked, so the last match wins, and Nothing is returned when none matches.
  ''' </summary>
  Function GetFolder() As String
    Dim f0 As Object
    For f0 = 1 To 10000

      If Parents(f0, 1) = "" Then Exit For
      If Trim(Nodelbl.Text) = Trim(Parents(f0, 2)) Then
        GetFolder = Parents(f0, 1)
      End If

    Next

  End Function

  ''' <summary>
  ''' Case-insensitive substring search through every project's 0.cod; each project whose file
  ''' contains the trimmed term is listed once by its folder name.
  ''' </summary>
  Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
    If Trim(projectssearch.Text) = "" Then
      Exit Sub
    End If

    ProjLst.Items.Clear()
    ll1.Text = ""
    ll2.Text = ""
    Dim lenn As Object = Len(Trim(projectssearch.Text))
    LASTPATH = ""
    pleasewaitcmd.Visible = True
    Application.DoEvents()

    Dim f As Object
    For f = 1 To 100000
      If AllFiles(f) = "" Then Exit For

      If My.Computer.FileSystem.FileExists(AllFiles(f) & "\0.cod") = False Then
        GoTo NextProject
      End If


      Dim FilesTxt As Object
      FilesTxt = My.Computer.FileSystem.OpenTextFileReader(AllFiles(f) & "\0.cod")
      Do While Not FilesTxt.EndOfStream
        Dim LineTxt As Object = FilesTxt.ReadLine
        Dim i As Object
        ' Slides a window of the term's length along the line: for "Hello World" and "world", i
        ' runs from 1 to 7 and matches at 7; a line shorter than the term gives an empty loop.
        For i = 1 To Len(LineTxt) - lenn + 1
          If Mid(LCase(LineTxt), i, lenn) = LCase(Trim(projectssearch.Text)) Then
            ProjLst.Items.Add(FolderName(AllFiles(f)))
            ' The reader is closed here because the jump skips the Close after the loop.
            FilesTxt.Close()
            GoTo NextProject
          End If
        Next


      Loop
      FilesTxt.Close()
' Both the missing-file jump and the match jump land here to move on to the next project.
NextProject:

    Next
    pleasewaitcmd.Visible = False

  End Sub

  ''' <summary>
  ''' Keeps the line count current for every change, including loads and clipboard pastes.
  ''' </summary>
  Private Sub projectstxt_TextChanged(sender As Object, e As EventArgs) Handles projectstxt.TextChanged
    linestxt.Text = projectstxt.Lines.Count & "  Lines"
  End Sub

  ''' <summary>
  ''' Shows the current picture file selected in Explorer, choosing the path source by PICCASE.
  ''' </summary>
  Private Sub pic_Click(sender As Object, e As EventArgs) Handles pic.Click


    If PICCASE = 0 Then

      Exit Sub

    ElseIf PICCASE = 1 Then
      ' 0.jpg is preferred, and 0.png is tried only when no jpg exists; if neither exists the
      ' click does nothing.
      Dim xpic As Object = DictFile & "\" & Sectorlst.Text & "\" & Itemlst.Text & "\0.jpg"
      If My.Computer.FileSystem.FileExists(xpic) = False Then
        xpic = DictFile & "\" & Sectorlst.Text & "\" & Itemlst.Text & "\0.png"
      End If
      If My.Computer.FileSystem.FileExists(xpic) = False Then

        Exit Sub
      End If
      Shell("Explorer.exe /select,""" & xpic & """", AppWinStyle.NormalFocus)


    ElseIf PICCASE = 2 Then

      ' The Searchlst text is used as a folder path below DictFile.
      Dim xpic As Object = DictFile & "\" & Searchlst.Text & "\0.jpg"
      If My.Computer.FileSystem.FileExists(xpic) = False Then
        xpic = DictFile & "\" & Searchlst.Text & "\0.png"
      End If
      If My.Computer.FileSystem.FileExists(xpic) = False Then
        Exit Sub
      End If
      Shell("Explorer.exe /select,""" & xpic & """", AppWinStyle.NormalFocus)


    End If



  End Sub

  ''' <summary>
  ''' Adds the trimmed entry only if no existing item equals it, so each search entry appears once.
  ''' </summary>
  Sub addsearch(entry As String)
    Dim i As Object
    For i = 0 To Searchlst.Items.Count - 1
      If Trim(entry) = Searchlst.Items(i) Then
        Exit Sub
      End If
    Next
    Searchlst.Items.Add(Trim(entry))
  End Sub


  ''' <summary>
  ''' Double-clicking the code box reloads the sector list from DictFile.
  ''' </summary>
  Private Sub ctxt_DoubleClick(sender As Object, e As EventArgs) Handles ctxt.DoubleClick
    readsectors()
  End Sub

  Sub readsectors()
    Sectorlst.Items.Clear()
    For Each dd As String In Directory.GetDirectories(DictFile)
      ' Folders named "0" are left out of the sector list.
      If Not FolderName(dd) = "0" Then
        Sectorlst.Items.Add(FolderName(dd))
      End If
    Next
  End Sub

  Private Sub Sectorlst_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles Sectorlst.SelectedIndexChanged
    DELCODE()
    Itemlst.Items.Clear()

    ' The old image is disposed before replacing it, because Image.FromFile keeps its file open
    ' until the image is disposed.
    If pic.Image IsNot Nothing Then pic.Image.Dispose()
    ' DictFile\0.jpg is shown as the default picture while no item is chosen.
    pic.Image = Image.FromFile(Path.GetFullPath(DictFile & "\0.jpg"))

    Dim xitems As Object = DictFile & "\" & Sectorlst.Text
    ' If the sector text names no folder, for example with no selection, the item list stays
    ' empty.
    If My.Computer.FileSystem.DirectoryExists(xitems) = False Then Exit Sub
    For Each dd As String In Directory.GetDirectories(xitems)
      If Not FolderName(dd) = "0" Then
        Itemlst.Items.Add(FolderName(dd))
      End If
    Next
  End Sub

  ''' <summary>
  ''' Loads the selected item's 0.cod into ctxt and the clipboard, then shows the item's own picture
  ''' when it has one.
  ''' </summary>
  Private Sub Itemlst_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles Itemlst.SelectedIndexChanged

    DELCODE()
    Dim cfile As Object = DictFile & "\" & Sectorlst.Text & "\" & Itemlst.Text & "\0.cod"
    If My.Computer.FileSystem.FileExists(cfile) = False Then
      Exit Sub
    End If

    Dim FilesTxt As Object
    Dim LineTxt As Object

    FilesTxt = My.Computer.FileSystem.OpenTextFileReader(cfile)
    LineTxt = FilesTxt.ReadLine
    ctxt.Text = LineTxt
    Do While Not FilesTxt.EndOfStream
      LineTxt = FilesTxt.ReadLine
      ctxt.Text = ctxt.Text & vbCrLf & LineTxt
    Loop
    FilesTxt.Close()

    ' A blank code file ends the handler before the clipboard and picture are touched, so the
    ' previous picture and PICCASE stay as they were.
    If Trim(ctxt.Text) = "" Then Exit Sub
    Clipboard.Clear()
    Clipboard.SetText(ctxt.Text)

    ' The default picture is restored first, so an item without 0.jpg or 0.png shows the
    ' dictionary-wide image.
    If pic.Image IsNot Nothing Then pic.Image.Dispose()
    pic.Image = Image.FromFile(Path.GetFullPath(DictFile & "\0.jpg"))

    Dim xpic As Object = DictFile & "\" & Sectorlst.Text & "\" & Itemlst.Text & "\0.jpg"
    If My.Computer.FileSystem.FileExists(xpic) = False Then
      xpic = DictFile & "\" & Sectorlst.Text & "\" & Itemlst.Text & "\0.png"
    End If
    If My.Computer.FileSystem.FileExists(xpic) = False Then Exit Sub
    If pic.Image IsNot Nothing Then pic.Image.Dispose()
    pic.Image = Image.FromFile(Path.GetFullPath(xpic))

    ' PICCASE becomes 1 only after an item picture has loaded; otherwise it keeps its previous
    ' value.
    PICCASE = 1

  End Sub




End Class
