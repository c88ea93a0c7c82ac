''' <summary>
''' The Code Dictionary and Projects tabs, on the dictionary and projects shipped in src/Data.
''' </summary>
Public Class DictionaryTests

    ''' <summary>
    ''' Puts a recorder named Explorer.exe first on PATH and returns what it was asked to select
    ''' after the steps ran ("" when it was not run).
    ''' </summary>
    Private Function Revealed(steps As Action) As String
        ' The fake Explorer.exe sits in a fixed temp folder that is created when it is missing,
        ' and the previous log is deleted so a selection from an earlier call cannot be read back.
        Dim dir = Path.Combine(Path.GetTempPath, "ml2-explorer")
        Directory.CreateDirectory(dir)
        Dim log = Path.Combine(dir, "log")
        File.Delete(log)
        ' The script writes all of its arguments to log.tmp and then renames that file to log, so
        ' the log only appears once it is complete and the polling below never reads a
        ' half-written file.
        File.WriteAllText(Path.Combine(dir, "Explorer.exe"), "#!/bin/sh" & vbLf & "printf '%s' ""$*"" > """ & log & ".tmp"" && mv """ & log & ".tmp"" """ & log & """" & vbLf)
        ' chmod makes the script runnable, and the ":" separator used for PATH below also expects
        ' a Unix-like host.
        Process.Start("chmod", "+x """ & Path.Combine(dir, "Explorer.exe") & """").WaitForExit()
        Dim paths = Environment.GetEnvironmentVariable("PATH")
        ' The folder is put first on PATH only when it is not already there, so repeated calls do
        ' not keep growing PATH.
        If Not paths.StartsWith(dir) Then Environment.SetEnvironmentVariable("PATH", dir & ":" & paths)
        Run(steps)
        ' The loop polls 30 times at 100 ms, about 3 seconds, because the launched script can
        ' write its log after the steps have returned; backslashes become slashes so that expected
        ' paths can be written with "/".
        For i = 1 To 30
            If File.Exists(log) Then Return File.ReadAllText(log).Replace("\", "/")
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    <Fact>
    Sub Browse_shows_items_code_and_picture_and_reveals_the_picture()
        Dim m = UI.Main
        Dim shown = Revealed(Sub()
                                 m.Sectorlst.SelectedItem = "Models"
                                 Assert.Equal({"Linear Regression"}, m.Itemlst.Items.Cast(Of String))
                                 m.Itemlst.SelectedItem = "Linear Regression"
                                 Assert.StartsWith("from sklearn.linear_model import LinearRegression" & vbCrLf & "model = LinearRegression()", m.ctxt.Text)
                                 ' The picture width tells the two cases apart: 32 is the item's
                                 ' own picture here, and 64 below is the one shown for Scaling.
                                 Assert.Equal(32, m.pic.Image.Width)
                                 Click(m.pic)
                             End Sub)
        Assert.EndsWith("Code Dictionary/Models/Linear Regression/0.png", shown)

        ' An item with no picture of its own shows the default one, and clicking it does nothing.
        shown = Revealed(Sub()
                             m.Sectorlst.SelectedItem = "Preprocessing"
                             m.Itemlst.SelectedItem = "Scaling"
                             Assert.Contains("StandardScaler()", m.ctxt.Text)
                             Assert.Equal(64, m.pic.Image.Width)
                             Click(m.pic)
                         End Sub)
        Assert.Equal("", shown)
    End Sub

    <Fact>
    Sub Search_finds_by_name_and_with_Deep_by_content()
        Dim m = UI.Main
        Run(Sub()
                ' With chk unchecked, only item names are searched and case is ignored, so "SCAL"
                ' finds Scaling alone and "fit_transform" finds nothing; once chk is checked, the
                ' text of the items is searched too, which finds both Imputing and Scaling.
                m.chk.Checked = False
                m.stxt.Text = "SCAL"
                Click(m.searchcmd)
                Assert.Equal({"Preprocessing\Scaling"}, m.Searchlst.Items.Cast(Of String))
                ' The label uses "Item" for one result and "Items" for zero or two.
                Assert.Equal("1 Item .. ", m.lbl.Text)
                m.Searchlst.SelectedIndex = 0
                Assert.Contains("StandardScaler()", m.ctxt.Text)

                m.stxt.Text = "fit_transform"
                Click(m.searchcmd)
                Assert.Equal("0 Items .. ", m.lbl.Text)
                m.chk.Checked = True
                Click(m.searchcmd)
                ' The results are sorted before they are compared, so only which items are found
                ' is fixed, not their order.
                Assert.Equal({"Preprocessing\Imputing", "Preprocessing\Scaling"}, m.Searchlst.Items.Cast(Of String).OrderBy(Function(s) s))
                Assert.Equal("2 Items .. ", m.lbl.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Project_tree_shows_the_code_and_its_lines()
        Dim m = UI.Main
        Run(Sub()
                ' The top-level node names are sorted before comparing, so the test fixes the set
                ' of categories but not the order of the tree.
                Assert.Equal({"Classification", "Regression"}, m.Tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).OrderBy(Function(s) s))
                Dim node = m.Tree.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Regression").Nodes(0).Nodes(0)
                Assert.Equal("Price Model", node.Text)
                OpenTabs(m.Tree)
                m.Tree.SelectedNode = node
                Assert.StartsWith("import pandas as pd" & vbCrLf & "data = pd.read_csv(""houses.csv"")", m.projectstxt.Text)
                ' The line-count label is written with two spaces between the number and "Lines".
                Assert.Equal("4  Lines", m.linestxt.Text)
            End Sub)

        ' An empty project shows no code.
        Dim empty = Path.Combine(Application.StartupPath, "Data", "Projects", "Regression", "Houses", "Empty Model")
        Directory.CreateDirectory(empty)
        File.WriteAllText(Path.Combine(empty, "0.cod"), "")
        Try
            Run(Sub()
                    m.readprojs()
                    ' The path runs Regression, then its first child, then the child named Empty
                    ' Model.
                    m.Tree.SelectedNode = m.Tree.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Regression").Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "Empty Model")
                    Assert.Equal("", m.projectstxt.Text)
                End Sub)
        Finally
            Directory.Delete(empty, True)
            Run(Sub() m.readprojs())
        End Try
    End Sub

    <Fact>
    Sub Project_search_finds_a_first_line_and_Browse_and_Delete_act_on_it()
        Dim m = UI.Main
        Dim shown = Revealed(Sub()
                                 m.projectssearch.Text = "from sklearn.datasets"
                                 Click(m.Button82)
                                 Assert.Equal({"Iris Model"}, m.ProjLst.Items.Cast(Of String))
                                 m.ProjLst.SelectedIndex = 0
                                 Assert.Equal("Classification", m.ll1.Text)
                                 Assert.Equal("Flowers", m.ll2.Text)
                                 Assert.StartsWith("from sklearn.datasets import load_iris", m.projectstxt.Text)
                                 Click(m.Button80)
                             End Sub)
        Assert.EndsWith("Projects/Classification/Flowers/Iris Model/0.cod", shown)
        ' Browse hands the project's 0.cod path to Explorer, and that file must not appear in
        ' OpenFiles afterwards.
        Assert.DoesNotContain("0.cod", OpenFiles)

        ' An empty search changes nothing; after Delete, Browse has nothing to show.
        shown = Revealed(Sub()
                             m.projectssearch.Text = "  "
                             Click(m.Button82)
                             ' ProjLst still holding the single earlier result shows that the
                             ' whitespace-only text did not start a new search.
                             Assert.Equal(1, m.ProjLst.Items.Count)
                             Click(m.Button81)
                             Assert.Equal("", m.projectstxt.Text)
                             Click(m.Button80)
                         End Sub)
        Assert.Equal("", shown)
    End Sub
End Class
