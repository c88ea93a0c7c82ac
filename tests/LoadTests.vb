''' <summary>
''' The Load and Preparing tabs: open data, saved data, cleaning, scaling and splitting.
''' </summary>
Public Class LoadTests

    ''' <summary>
    ''' Drives the Open flow from start to finish. A temporary file with four columns separated by
    ''' semicolons is browsed to and then opened through the details dialog. The written pandas
    ''' lines are checked, along with the refusals for a blank path and for a negative number of
    ''' rows to skip.
    ''' </summary>
    <Fact>
    Sub Open_data_browses_a_file_and_writes_the_chosen_columns()
        Dim m = UI.Main
        Dim csv = Path.Combine(Path.GetTempPath, "ml2-houses.csv")
        ' The file has four columns and two rows, separated by semicolons so that the delimiter
        ' chosen below shows up in the read_csv call.
        File.WriteAllLines(csv, {"rooms;city;area;price", "3;Cairo;120;100", "2;Giza;80;70"})
        Dim found As String = Nothing
        Dim left As String = Nothing
        Run(Sub() NewScript())

        ' This handler answers the dialog that Button1 opens. It fills every ComboBox on the form,
        ' or one level below it, with the file path and then presses the form's accept button, so
        ' pathtxt ends up holding that path.
        OnDialog = Sub(f)
                       found = f.GetType.FullName
                       For Each c In f.Controls.Cast(Of Control).SelectMany(Function(x) x.Controls.Cast(Of Control)).Concat(f.Controls.Cast(Of Control))
                           If TypeOf c Is ComboBox Then c.Text = csv
                       Next
                       CType(f.AcceptButton, Button).PerformClick()
                   End Sub
        Run(Sub() Click(m.Button1))
        Assert.Equal(csv, m.pathtxt.Text)

        ' In the details dialog, d4lbl is the choice that yields sep = ';'. City is passed to
        ' xcmd, which writes the drop of that column, and price to ycmd, which writes y =
        ' data['price']. Of the four columns, rooms and area are left, so the count reads 2 Items.
        OnDialog = Sub(f)
                       Dim d = CType(f, ML_2.DataFileDetails)
                       Click(d.d4lbl)
                       d.Alllst.SelectedItem = "city"
                       Click(d.xcmd)
                       d.Alllst.SelectedItem = "price"
                       Click(d.ycmd)
                       left = d.listcount.Text
                       Click(d.backcmd)
                   End Sub
        Run(Sub() Click(m.pathcmd))
        Assert.Equal("2 Items", left)
        ' The main form is enabled again once the details dialog has closed.
        Assert.True(m.Enabled)
        Assert.Contains("import pandas as pd", Libs)
        Assert.Contains("data = pd.read_csv('" & csv & "' , sep = ';')", Code)
        Assert.Contains("data.drop(['city'], axis=1, inplace=True)", Code)
        Assert.Contains("X = data.drop(['price'], axis=1, inplace=False)", Code)
        Assert.Contains("y = data['price']", Code)

        ' With no delimiter chosen pandas keeps its default; a backslash is doubled in Python.
        OnDialog = Sub(f) Click(CType(f, ML_2.DataFileDetails).backcmd)
        Run(Sub() Click(m.pathcmd))
        Assert.Contains("data = pd.read_csv('" & csv & "')", Code)
        ' The lambdas below read csv only when they run, so reassigning it here points them at the
        ' new file separated by backslashes.
        csv = Path.Combine(Path.GetTempPath, "ml2-backslash.csv")
        File.WriteAllLines(csv, {"rooms\price", "3\100"})
        OnDialog = Sub(f)
                       Dim d = CType(f, ML_2.DataFileDetails)
                       ' d6lbl picks the backslash as this file's delimiter before the dialog is
                       ' backed out of.
                       Click(d.d6lbl)
                       Click(d.backcmd)
                   End Sub
        Run(Sub()
                m.pathtxt.Text = csv
                Click(m.pathcmd)
            End Sub)
        Assert.Contains("data = pd.read_csv('" & csv & "' , sep = '\\')", Code)

        ' Open with no path says so and opens nothing.
        Run(Sub()
                NewScript()
                ' A path made of a single space counts as no path at all.
                m.pathtxt.Text = " "
                Click(m.pathcmd)
            End Sub)
        Assert.Equal({"Select File . . "}, Messages)
        Assert.DoesNotContain("read_csv", Code)

        ' A negative number of rows to skip says so and opens nothing.
        OnDialog = Sub(f) Click(CType(f, ML_2.DataFileDetails).backcmd)
        ' This run has no NewScript, so the earlier message is still held and the new one follows
        ' it.
        Run(Sub()
                m.pathtxt.Text = csv
                m.coltxt.Text = "-1"
                Click(m.pathcmd)
                ' The skip box is emptied again inside the same run, so the -1 does not stay on
                ' the main form that every test shares.
                m.coltxt.Text = ""
            End Sub)
        Assert.Equal({"Select File . . ", "Skip rows is not right"}, Messages)
        Assert.DoesNotContain("read_csv", Code)
        ' Clearing the handler keeps dialogs opened in other tests from being answered by this
        ' one.
        OnDialog = Nothing
    End Sub

    ''' <summary>
    ''' Button9 writes a SelectPercentile import and a fit_transform that replaces X with the
    ''' selected features.
    ''' </summary>
    <Fact>
    Sub Feature_selection_writes_its_selector()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button9)
            End Sub)
        Assert.Contains("from sklearn.feature_selection import SelectPercentile", Libs)
        Assert.Contains("X = FeatureSelection.fit_transform(X, y)", Code)
    End Sub

    <Fact>
    Sub Saved_dataset_loads_X_and_y_and_prints_their_shapes()
        Run(Sub()
                NewScript()
                ' winecmd writes the load_wine import, then three lines that bind the dataset and
                ' take its data as X and its target as y.
                Click(UI.Main.winecmd)
            End Sub)
        Assert.Contains("from sklearn.datasets import load_wine", Libs)
        Assert.Contains("WineData = load_wine()" & vbCrLf & "X = WineData.data" & vbCrLf & "y = WineData.target", Code)
        Assert.Contains("print('X Data Shape is : ' , X.shape)", Code)
    End Sub

    <Fact>
    Sub Imputer_uses_the_chosen_strategy_and_needs_one()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' With no strategy selected, the click only shows a message and writes no imputer.
                m.missingvaluelst.ClearSelected()
                Click(m.missingvaluecmd)
            End Sub)
        Assert.Equal({"Please select the Strategy . . "}, Messages)
        Assert.DoesNotContain("SimpleImputer", Code)

        Run(Sub()
                ' The missing-value text is copied as it stands into missing_values, here 0, and
                ' the selected item becomes the strategy.
                m.missingvaluetxt.Text = "0"
                m.missingvaluelst.SelectedItem = "median"
                Click(m.missingvaluecmd)
            End Sub)
        Assert.Contains("from sklearn.impute import SimpleImputer", Libs)
        Assert.Contains("ImputedModule = SimpleImputer(missing_values = 0, strategy ='median')" & vbCrLf & "ImputedX = ImputedModule.fit(X)", Code)
    End Sub

    <Fact>
    Sub Scaler_transforms_X()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button3)
            End Sub)
        Assert.Contains("from sklearn.preprocessing import MinMaxScaler", Libs)
        Assert.Contains("scaler = MinMaxScaler(copy=True, feature_range=(0, 1))" & vbCrLf & "X = scaler.fit_transform(X)", Code)
    End Sub

    <Fact>
    Sub Split_uses_the_track_bar_size()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' A track bar value of 25 is shown as 0.25 in testsizetxt and written as
                ' test_size=0.25. Random state 7 and the unchecked shuffle box appear as
                ' random_state=7 and shuffle =False.
                m.TrackBar1.Value = 25
                m.randomstatetxt.Text = "7"
                m.shufflechk.Checked = False
                Click(m.splitcmd)
            End Sub)
        Assert.Equal("0.25", m.testsizetxt.Text)
        Assert.Contains("from sklearn.model_selection import train_test_split", Libs)
        Assert.Contains("X_train, X_test, y_train, y_test = train_test_split(X, y, test_size=0.25, random_state=7, shuffle =False)", Code)
    End Sub

    <Fact>
    Sub KFolds_loops_over_the_track_bar_splits()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' TrackBar2 at 6 gives n_splits=6 and the text 6. The ticked box gives shuffle
                ' =True, while random_state=44 comes from the program and not from this test.
                m.TrackBar2.Value = 6
                m.kfoldschk.Checked = True
                Click(m.kfoldscmd)
            End Sub)
        Assert.Equal("6", m.kfoldssplittxt.Text)
        Assert.Contains("from sklearn.model_selection import KFold", Libs)
        Assert.Contains("kf = KFold(n_splits=6, random_state=44, shuffle =True)", Code)
        ' The loop body is indented four spaces, so each split reassigns both the train and test
        ' arrays by index.
        Assert.Contains("for train_index, test_index in kf.split(X):" & vbCrLf & "    X_train, X_test = X[train_index], X[test_index]" & vbCrLf & "    y_train, y_test = y[train_index], y[test_index]", Code)
    End Sub
End Class
