' Builds a Python scikit-learn script one snippet at a time from button clicks, and previews the
' first lines of a chosen data file. Each handler passes import lines to addl and code lines to
' addc, either directly or through the shared helpers loaddataset, printshapes, scaling and
' classifier. The snippets share fixed Python names: X and y from loading, cleaning, scaling and
' feature selection; X_train, X_test, y_train and y_test from splitting; and y_pred from each
' model. The generated script therefore runs only if the buttons are clicked in that order. The
' public okdetails flag adds reference signatures in triple-quoted strings, and commented-out
' print lines, to many snippets. The file button reads up to 100000 lines and fills
' DataFileDetails' labels before showing that form modally.
Imports System.IO

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, the snippet writers add the library's constructor signature inside a
    ''' triple-quoted Python string, plus commented-out print lines. When False, only the working
    ''' lines are written. As a Boolean field it starts False, and being Public it can be set from
    ''' outside this class.
    ''' </summary>
    Public okdetails As Boolean
    ''' <summary>
    ''' Holds the number of leading lines to skip before the header in the preview. pathcmd_Click
    ''' reads it with Val, so text that does not start with a number counts as 0.
    ''' </summary>
    Friend WithEvents coltxt As TextBox
    ''' <summary>
    ''' Holds the data file path, either typed or filled by Button1_Click. pathcmd_Click trims it
    ''' only for the empty check and uses the untrimmed text as the path.
    ''' </summary>
    Friend WithEvents pathtxt As TextBox

    ''' <summary>
    ''' Reads the chosen text file, then fills DataFileDetails with the file name, line count,
    ''' header and five data rows, and shows that form. Checks run in this order: empty path,
    ''' missing file, then the skip-row count. The last check runs only after the whole file has
    ''' been read.
    ''' </summary>
    Private Sub pathcmd_Click(sender As Object, e As EventArgs) Handles pathcmd.Click
        ' An upper bound of 100000 gives slots 0 to 100000. Slot 0 is never filled because the
        ' counter is raised before each store, so line n of the file lands in lines(n).
        Dim lines(100000) As String
        ' A path made only of spaces counts as empty, since Trim leaves an empty string.
        If Trim(pathtxt.Text) = "" Then
            MsgBox("Select File . . ")
            Exit Sub
        End If
        ' DataFile takes the text before the existence check, so it keeps the typed path even when
        ' the check below rejects it.
        DataFile = pathtxt.Text
        If My.Computer.FileSystem.FileExists(DataFile) = False Then
            MsgBox("File Path is not right")
            Exit Sub
        End If

        Dim objreader As StreamReader
        ' Opens the file as text for reading line by line. The reader is closed below, before any
        ' of the dialog work starts.
        objreader = My.Computer.FileSystem.OpenTextFileReader(DataFile)
        Dim c As Integer = 0
        ' c counts the lines stored. For an empty file the loop never runs and c stays 0, so every
        ' preview label gets Nothing.
        Do While objreader.EndOfStream = False
            c = c + 1
            lines(c) = objreader.ReadLine
            ' Caps the read at 100000 lines, the last slot of the array. A longer file is reported
            ' as 100000 lines and the rest of it is never read.
            If c = 100000 Then
                Exit Do
            End If
        Loop
        objreader.Close()


        ' Val takes the leading number, so 3x gives 3 and blank text gives 0. A value of 0
        ' previews the file from its first line.
        coln = Val(coltxt.Text)
        ' The preview reads lines(coln + 1) to lines(coln + 6), which must stay inside the array.
        If coln < 0 Or coln + 6 > 100000 Then
            MsgBox("Skip rows is not right")
            coltxt.Focus()
            Exit Sub
        End If

        ' LastIndexOf is zero-based and Mid is one-based, so adding 2 starts just past the last
        ' backslash. For C:\data\a.csv the index is 7, and Mid from position 9 gives a.csv. With
        ' no backslash the index is -1 and Mid starts at 1, keeping the whole path.
        DataFileDetails.fnamelbl.Text = Mid(DataFile, DataFile.LastIndexOf("\") + 2)
        ' Shows the number of lines actually read, which is capped at 100000 and can be less than
        ' the file's true length.
        DataFileDetails.noofrowslbl.Text = c & " lines"
        DataFileDetails.columnslbl.Text = lines(coln + 1)
        DataFileDetails.rlbl1.Text = lines(coln + 2)
        DataFileDetails.rlbl2.Text = lines(coln + 3)
        DataFileDetails.rlbl3.Text = lines(coln + 4)
        DataFileDetails.rlbl4.Text = lines(coln + 5)
        DataFileDetails.rlbl5.Text = lines(coln + 6)
        ' Runs after all labels are set, so it sees the filled form before the dialog opens.
        DataFileDetails.checkenable()

        ' ShowDialog blocks this handler until DataFileDetails closes.
        DataFileDetails.ShowDialog()
    End Sub

    ''' <summary>
    ''' Lets the user pick the file instead of typing its path. The chosen path still goes through
    ''' pathcmd_Click's checks like typed text.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A cancelled dialog leaves the path as it was.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then pathtxt.Text = OpenFileDialog1.FileName
    End Sub

    '############################################################################################################
    '#*****************************************  SAVED DATA   ********************************************
    '############################################################################################################

    ''' <summary>
    ''' Loads one of sklearn's saved datasets into X and y, then prints their shapes.
    ''' </summary>
    Sub loaddataset(ByVal loader As String, ByVal data As String)
        ' For the iris button the code lines read IrisData = load_iris(), X = IrisData.data and y
        ' = IrisData.target. The import alone goes through addl.
        addl("from sklearn.datasets import " & loader)

        addc("")
        addc("#----------------------------------------------------")
        addc("#load " & data & " data")
        addc("")
        ' The data argument becomes a Python variable name, so it must be a valid identifier. The
        ' loader name is both imported and called, so it must match a function in
        ' sklearn.datasets.
        addc(data & " = " & loader & "()")
        addc("X = " & data & ".data")
        addc("y = " & data & ".target")
        ' Shape prints follow every loader, whatever okdetails says.
        printshapes()
    End Sub

    ''' <summary>
    ''' Appends three print lines that actually run in the generated script, unlike the
    ''' commented-out prints elsewhere. They read X and y, so they must come after both are set. For
    ''' iris they print (150, 4) and (150,).
    ''' </summary>
    Sub printshapes()
        addc("")
        addc("print('X Data Shape is : ' , X.shape)")
        addc("print('y Data Shape is : ' , y.shape)")
        addc("print('---------------------------------------- ')")
    End Sub

    Private Sub iriscmd_Click(sender As Object, e As EventArgs) Handles iriscmd.Click
        ' Iris has 150 samples of 4 features in three classes, so it suits the classifier buttons.
        loaddataset("load_iris", "IrisData")
    End Sub

    Private Sub bostoncmd_Click(sender As Object, e As EventArgs) Handles bostoncmd.Click
        ' Boston has a continuous target, so it pairs with the regressor buttons rather than the
        ' classifiers.
        loaddataset("load_boston", "BostonData")
    End Sub

    Private Sub breastcmd_Click(sender As Object, e As EventArgs) Handles breastcmd.Click
        ' Breast cancer has 569 samples, 30 features and two classes.
        loaddataset("load_breast_cancer", "BreastData")
    End Sub

    Private Sub diabetescmd_Click(sender As Object, e As EventArgs) Handles diabetescmd.Click
        ' Diabetes has a continuous target, with 442 samples of 10 features.
        loaddataset("load_diabetes", "DiabetesData")
    End Sub

    Private Sub digitscmd_Click(sender As Object, e As EventArgs) Handles digitscmd.Click
        ' Digits gives 1797 samples of 64 pixel features, each from 0 to 16. Its X is therefore
        ' non-negative, as chi2 selection and MultinomialNB need.
        loaddataset("load_digits", "DigitsData")
    End Sub

    Private Sub winecmd_Click(sender As Object, e As EventArgs) Handles winecmd.Click
        ' Wine has 178 samples, 13 features and three classes.
        loaddataset("load_wine", "WineData")
    End Sub

    Private Sub regcmd_Click(sender As Object, e As EventArgs) Handles regcmd.Click
        ' Builds synthetic data instead of loading it: 1000 rows of 10 features, so printshapes
        ' reports (1000, 10) and (1000,). random_state=33 makes every run produce the same data.
        addl("from sklearn.datasets import make_regression")

        addc("")
        addc("#----------------------------------------------------")
        addc("#making regression data")
        addc("")
        addc("X, y = make_regression(n_samples=1000, n_features=10, noise=0.5, shuffle=True, random_state=33)")
        printshapes()
    End Sub

    Private Sub classcmd_Click(sender As Object, e As EventArgs) Handles classcmd.Click
        ' Same sizes as regcmd, but y holds the class labels 0 and 1, so it suits the classifier
        ' buttons.
        addl("from sklearn.datasets import make_classification")

        addc("")
        addc("#----------------------------------------------------")
        addc("#making classification data")
        addc("")
        ' make_classification can return negative feature values. chi2 selection or MultinomialNB
        ' would then need X shifted to non-negative values first, for example with MinMaxScaler.
        addc("X, y = make_classification(n_samples=1000, n_features=10, n_classes=2, shuffle=True, random_state=33)")
        printshapes()
    End Sub

    '############################################################################################################
    '#*****************************************  DATA CLEANING   ********************************************
    '############################################################################################################

    Private Sub missingvaluecmd_Click(sender As Object, e As EventArgs) Handles missingvaluecmd.Click
        ' A strategy must be chosen first, because its text goes straight into the strategy
        ' argument of the generated SimpleImputer call.
        If Trim(missingvaluelst.Text) = "" Then
            MsgBox("Please select the Strategy . . ")
            missingvaluelst.Focus()
            Exit Sub
        End If

        ' numpy is imported so that np.nan can be typed as the missing-value marker.
        addl("import numpy as np")
        addl("from sklearn.impute import SimpleImputer")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Cleaning data")
        If okdetails Then
            addc("")
            addc("'''")
            ' The signature block is fixed text showing library defaults, not the settings chosen
            ' on the form.
            addc("impute.SimpleImputer(missing_values=nan, strategy='mean', fill_value=None, verbose=0, copy=True)")
            addc("'''")
        End If
        addc("")
        ' Both texts are inserted as typed. missingvaluetxt must be a Python expression such as
        ' np.nan or 0. missingvaluelst goes inside quotes, so it must read mean, median,
        ' most_frequent or constant. With mean and np.nan, each NaN becomes its column's mean.
        addc("ImputedModule = SimpleImputer(missing_values = " & missingvaluetxt.Text & ", strategy ='" & missingvaluelst.Text & "')")
        ' fit learns the fill values from X, and the next line applies them and overwrites X.
        ' Later steps therefore see the filled data, and this step must come before splitting to
        ' reach X_train.
        addc("ImputedX = ImputedModule.fit(X)")
        addc("X = ImputedX.transform(X)")
        If okdetails Then
            addc("")
            addc("#X Data")
            addc("#print('X Data is \n' , X[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  SCALING   ********************************************
    '############################################################################################################

    ''' <summary>
    ''' Writes one transformer of sklearn.preprocessing with the given settings, fitted on X and
    ''' applied to it.
    ''' </summary>
    Sub scaling(ByVal name As String, ByVal title As String, ByVal settings As String)
        ' name goes into both the import and the constructor call, so it must be an exact class
        ' name in sklearn.preprocessing. settings is used twice, so the reference block shows the
        ' arguments actually applied rather than the library defaults.
        addl("from sklearn.preprocessing import " & name)

        addc("")
        addc("#----------------------------------------------------")
        addc("#" & title & " for Data")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.preprocessing." & name & "(" & settings & ")")
            addc("'''")
        End If
        addc("")
        ' Every scaling writes to the same scaler variable, so the latest click replaces the
        ' fitted object. X itself is overwritten, so scalings stack in click order. They must
        ' precede the split to change X_train.
        addc("scaler = " & name & "(" & settings & ")")
        addc("X = scaler.fit_transform(X)")
        If okdetails Then
            addc("")
            addc("#showing data")
            addc("#print('X \n' , X[:10])")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Subtracts each column's mean and divides by its standard deviation. A column of 1, 2, 3
        ' has mean 2 and deviation about 0.816, so it becomes about -1.22, 0, 1.22.
        scaling("StandardScaler", "Standard Scaler", "copy=True, with_mean=True, with_std=True")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Maps each column into 0 to 1 by (x - min) / (max - min), so 2, 4, 6 become 0, 0.5, 1.
        scaling("MinMaxScaler", "MinMaxScaler", "copy=True, feature_range=(0, 1)")
    End Sub

    ''' <summary>
    ''' With the l2 norm the row 3, 4 has length 5, so it becomes 0.6, 0.8.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Normalizer scales each row, not each column, to unit norm.
        scaling("Normalizer", "Normalizing", "copy=True, norm='l2'")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' A value becomes 1 only if it is strictly above 1.0, otherwise 0, so 0.5, 1.0, 2 become
        ' 0, 0, 1.
        scaling("Binarizer", "Binarizing", "threshold = 1.0")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' The lambda squares every element, so 3 becomes 9 and -2 becomes 4. The settings text is
        ' Python source and goes into the script exactly as written.
        scaling("FunctionTransformer", "Function Transforming", "func = lambda x: x**2, validate = True")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Divides each column by its largest absolute value, so a column of -4, 2 becomes -1, 0.5.
        ' Zeros stay zero.
        scaling("MaxAbsScaler", "MaxAbsScaler", "copy=True")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Replaces X with every product of up to two features, plus a constant column. 10 features
        ' become 1 + 10 + 55 = 66 columns, so later steps see the wider X.
        scaling("PolynomialFeatures", "Polynomial the Data", "degree = 2, include_bias = True, interaction_only = False")
    End Sub

    '############################################################################################################
    '#*****************************************  SPLITTING   ********************************************
    '############################################################################################################

    Private Sub splitcmd_Click(sender As Object, e As EventArgs) Handles splitcmd.Click
        ' Reads X and y as they stand at this point, so any cleaning, scaling or selection must be
        ' written above this step.
        addl("from sklearn.model_selection import train_test_split")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Splitting data")
        ' Val turns the box texts into numbers, and Checked becomes True or False, which Python
        ' accepts as written. With 0.33, 44 and the box ticked, the call reads test_size=0.33,
        ' random_state=44, shuffle =True.
        addc("")
        ' X_train, X_test, y_train and y_test are the names every model snippet reads.
        addc("X_train, X_test, y_train, y_test = train_test_split(X, y, test_size=" & Val(testsizetxt.Text) & ", random_state=" & Val(randomstatetxt.Text) & ", shuffle =" & shufflechk.Checked & ")")
        ' With 1000 rows and test_size 0.33, these prints would show 670 training rows and 330
        ' test rows.
        If okdetails Then
            addc("")
            addc("#Splitted Data")
            addc("#print('X_train shape is ' , X_train.shape)")
            addc("#print('X_test shape is ' , X_test.shape)")
            addc("#print('y_train shape is ' , y_train.shape)")
            addc("#print('y_test shape is ' , y_test.shape)")
        End If
    End Sub

    ''' <summary>
    ''' Writing to the box keeps the slider and the typed text as one value, since splitcmd reads
    ''' only testsizetxt.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged
        ' The bar runs from 0 to 100, so 33 gives a test size of 0.33.
        testsizetxt.Text = TrackBar1.Value / 100
    End Sub

    ''' <summary>
    ''' Writes a KFold loop as an alternative to splitcmd. It assigns the same X_train, X_test,
    ''' y_train and y_test names, so model snippets added after it use its final fold.
    ''' </summary>
    Private Sub kfoldscmd_Click(sender As Object, e As EventArgs) Handles kfoldscmd.Click
        addl("from sklearn.model_selection import KFold")

        addc("")
        addc("#----------------------------------------------------")
        addc("#KFold Splitting data")
        addc("")
        ' Uses the same conversion as splitcmd: Val for the numbers and True or False from the
        ' check box. With 5 splits on 1000 rows, each fold tests on 200 rows and trains on 800.
        addc("kf = KFold(n_splits=" & Val(kfoldssplittxt.Text) & ", random_state=" & Val(kfoldsrandomtxt.Text) & ", shuffle =" & kfoldschk.Checked & ")")
        addc("")
        addc("#KFold Data")
        ' Each pass leaves the last split in X_train, X_test, y_train and y_test.
        addc("for train_index, test_index in kf.split(X):")
        ' Lines inside the loop start with four spaces so Python keeps them in the for body.
        ' Without the indent the loop body would end there.
        If okdetails Then
            addc("    #print('Train Data is : \n', train_index)")
            addc("    #print('Test Data is  : \n', test_index)")
            addc("    #print('-------------------------------')")
        End If
        ' X and y are indexed with index arrays, which works on the numpy arrays that the loaders
        ' and make_ functions return.
        addc("    X_train, X_test = X[train_index], X[test_index]")
        addc("    y_train, y_test = y[train_index], y[test_index]")
        If okdetails Then
            addc("    #print('X_train Shape is  ' , X_train.shape)")
            addc("    #print('X_test Shape is  ' , X_test.shape)")
            addc("    #print('y_train Shape is ' ,y_train.shape)")
            addc("    #print('y_test Shape is ' , y_test.shape)")
            addc("    #print('========================================')")
        End If
    End Sub

    Private Sub TrackBar2_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar2.ValueChanged
        ' The slider value goes straight into the splits box, which kfoldscmd reads with Val.
        ' KFold needs at least 2 splits.
        kfoldssplittxt.Text = TrackBar2.Value
    End Sub


    ''' <summary>
    ''' Keeps the top 20 percent of features by chi2 score and overwrites X, so 10 features become
    ''' 2. chi2 raises an error on negative values, so X must be non-negative first.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        addl("from sklearn.feature_selection import SelectPercentile")
        ' f_classif is imported alongside chi2 so the score function can be swapped in the
        ' generated line without adding an import.
        addl("from sklearn.feature_selection import chi2 , f_classif ")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Feature Selection by Percentile")

        If okdetails Then
            addc("#print('Original X Shape is ' , X.shape)")
        End If
        addc("FeatureSelection = SelectPercentile(score_func = chi2, percentile=20) # score_func can = f_classif")
        ' fit_transform needs y to score each feature, so a target must already exist. Like
        ' scaling, this step must come before the split.
        addc("X = FeatureSelection.fit_transform(X, y)")
        If okdetails Then
            addc("")
            addc("#showing X Dimension ")
            addc("#print('X Shape is ' , X.shape)")
            addc("#print('Selected Features are : ' , FeatureSelection.get_support())")

        End If
    End Sub

    ''' <summary>
    ''' Mode k_best with param=3 keeps the three highest-scoring features, matching Button12's
    ''' SelectKBest with k=3. Under another mode param means something else, such as a percentage
    ''' for percentile.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        addl("from sklearn.feature_selection import GenericUnivariateSelect")
        addl("from sklearn.feature_selection import chi2 , f_classif ")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Feature Selection by Generic")
        If okdetails Then
            addc("#print('Original X Shape is ' , X.shape)")
        End If
        addc("FeatureSelection = GenericUnivariateSelect(score_func= chi2, mode= 'k_best', param=3) # score_func can = f_classif : mode can = percentile,fpr,fdr,fwe ")
        addc("X = FeatureSelection.fit_transform(X, y)")
        If okdetails Then
            addc("")
            addc("#showing X Dimension ")
            addc("#print('X Shape is ' , X.shape)")
            addc("#print('Selected Features are : ' , FeatureSelection.get_support())")

        End If
    End Sub

    ''' <summary>
    ''' Keeps the three features with the highest chi2 scores. The get_support print shows which
    ''' columns stayed, as a True and False mask.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        addl("from sklearn.feature_selection import SelectKBest")
        addl("from sklearn.feature_selection import chi2 , f_classif ")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Feature Selection by KBest ")
        If okdetails Then
            addc("#print('Original X Shape is ' , X.shape)")
        End If
        addc("FeatureSelection = SelectKBest(score_func= chi2 ,k=3) # score_func can = f_classif ")
        addc("X = FeatureSelection.fit_transform(X, y)")
        If okdetails Then
            addc("")
            addc("#showing X Dimension ")
            addc("#print('X Shape is ' , X.shape)")
            addc("#print('Selected Features are : ' , FeatureSelection.get_support())")

        End If
    End Sub

    ''' <summary>
    ''' Keeps the features that the given estimator rates as important after fitting on X and y, and
    ''' overwrites X with them.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        addl("from sklearn.feature_selection import SelectFromModel")

        addc("")
        addc("#----------------------------------------------------")
        addc("#Feature Selection by KBest ")
        If okdetails Then
            addc("#print('Original X Shape is ' , X.shape)")
            addc("")
            ' These LinearRegression lines sit inside a triple-quoted string, so the script does
            ' not run them. thismodel must be defined by the user's own code before this step.
            addc("'''")
            addc("from sklearn.linear_model import LinearRegression")
            addc("thismodel = LinearRegression()")
            addc("'''")
            addc("")
        End If
        addc("FeatureSelection = SelectFromModel(estimator = thismodel, max_features = None) # make sure that thismodel is well-defined")
        addc("X = FeatureSelection.fit_transform(X, y)")
        If okdetails Then
            addc("")
            addc("#showing X Dimension ")
            addc("#print('X Shape is ' , X.shape)")
            addc("#print('Selected Features are : ' , FeatureSelection.get_support())")

        End If
    End Sub

    '############################################################################################################
    '#*****************************************  LINEAR REGRESSION   ********************************************
    '############################################################################################################

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Fits on X_train and y_train, so a split or KFold step must be written first. n_jobs=-1
        ' uses all processor cores.
        addl("from sklearn.linear_model import LinearRegression")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying Linear Regression Model ")
        addc("")
        addc("LinearRegressionModel = LinearRegression(fit_intercept=True, normalize=True,copy_X=True,n_jobs=-1)")
        addc("LinearRegressionModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('Linear Regression Train Score is : ' , LinearRegressionModel.score(X_train, y_train))")
            addc("#print('Linear Regression Test Score is : ' , LinearRegressionModel.score(X_test, y_test))")
            addc("#print('Linear Regression Coef is : ' , LinearRegressionModel.coef_)")
            addc("#print('Linear Regression intercept is : ' , LinearRegressionModel.intercept_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        ' Every model snippet writes y_pred, so the last model clicked decides what y_pred holds
        ' at the end of the script.
        addc("y_pred = LinearRegressionModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for Linear Regression is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  RIDGE REGRESSION   ********************************************
    '############################################################################################################

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' alpha=1.0 sets the strength of the squared-weight penalty. random_state only matters for
        ' the sag and saga solvers.
        addl("from sklearn.linear_model import Ridge")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying Ridge Regression Model ")
        addc("")
        If okdetails Then
            addc("'''")
            addc("sklearn.linear_model.Ridge(alpha=1.0, fit_intercept=True, normalize=False,")
            addc("                           copy_X=True, max_iter=None, tol=0.001, solver='auto',")
            addc("                           random_state=None)")
            addc("'''")
        End If
        addc("")
        addc("RidgeRegressionModel = Ridge(alpha=1.0,random_state=33)")
        addc("RidgeRegressionModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('Ridge Regression Train Score is : ' , RidgeRegressionModel.score(X_train, y_train))")
            addc("#print('Ridge Regression Test Score is : ' , RidgeRegressionModel.score(X_test, y_test))")
            addc("#print('Ridge Regression Coef is : ' , RidgeRegressionModel.coef_)")
            addc("#print('Ridge Regression intercept is : ' , RidgeRegressionModel.intercept_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = RidgeRegressionModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for Ridge Regression is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  LASSO REGRESSION   ********************************************
    '############################################################################################################

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' Lasso penalises absolute weights, so with alpha=1.0 some coefficients can become exactly
        ' 0, which the coef_ print would show.
        addl("from sklearn.linear_model import Lasso")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying Lasso Regression Model ")

        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.linear_model.Lasso(alpha=1.0, fit_intercept=True, normalize=False, precompute=")
            addc("                           False, copy_X=True, max_iter=1000, tol=0.0001,")
            addc("                           warm_start=False, positive=False, random_state=None,selection='cyclic')")
            addc("'''")
        End If
        addc("")
        addc("LassoRegressionModel = Lasso(alpha=1.0,random_state=33,normalize=False)")
        addc("LassoRegressionModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('Lasso Regression Train Score is : ' , LassoRegressionModel.score(X_train, y_train))")
            addc("#print('Lasso Regression Test Score is : ' , LassoRegressionModel.score(X_test, y_test))")
            addc("#print('Lasso Regression Coef is : ' , LassoRegressionModel.coef_)")
            addc("#print('Lasso Regression intercept is : ' , LassoRegressionModel.intercept_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = LassoRegressionModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for Lasso Regression is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  SGD Regessor ELASTICNET REGRESSION  ***************************
    '############################################################################################################

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' The reference block lists library defaults, while the model below uses huber loss with
        ' alpha=0.1.
        addl("from sklearn.linear_model import SGDRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying SGDRegressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.linear_model.SGDRegressor(loss='squared_loss’, penalty=’l2’, alpha=0.0001,")
            addc("                                  l1_ratio=0.15, fit_intercept=True, max_iter=None,")
            addc("                                  tol=None, shuffle=True, verbose=0, epsilon=0.1,")
            addc("                                  random_state=None, learning_rate='invscaling’,")
            addc("                                  eta0=0.01, power_t=0.25, early_stopping=False,")
            addc("                                  validation_fraction=0.1, n_iter_no_change=5,")
            addc("                                  warm_start=False, average=False, n_iter=None)")
            addc("'''")
        End If
        addc("")
        ' Huber loss is squared for small errors and linear for large ones, so outliers in y_train
        ' pull the fit less than squared loss would.
        addc("SGDRegressionModel = SGDRegressor(alpha=0.1,random_state=33,penalty='l2',loss = 'huber')")
        addc("SGDRegressionModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('SGD Regression Train Score is : ' , SGDRegressionModel.score(X_train, y_train))")
            addc("#print('SGD Regression Test Score is : ' , SGDRegressionModel.score(X_test, y_test))")
            addc("#print('SGD Regression Coef is : ' , SGDRegressionModel.coef_)")
            addc("#print('SGD Regression intercept is : ' , SGDRegressionModel.intercept_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = SGDRegressionModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for SGD Regression is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  Random Forest Regressor  ************************************
    '############################################################################################################

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' Uses 100 trees, each limited to depth 2 and so to at most 4 leaves. random_state=33
        ' fixes the bootstrap samples and feature picks.
        addl("from sklearn.ensemble import RandomForestRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying Random Forest Regressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.ensemble.RandomForestRegressor(n_estimators='warn', criterion=’mse’, max_depth=None,")
            addc("                                       min_samples_split=2, min_samples_leaf=1,min_weight_fraction_leaf=0.0,")
            addc("                                       max_features=’auto’, max_leaf_nodes=None,min_impurity_decrease=0.0,")
            addc("                                       min_impurity_split=None, bootstrap=True,oob_score=False, n_jobs=None,")
            addc("                                       random_state=None, verbose=0,warm_start=False)")
            addc("'''")
        End If
        addc("")
        addc("RandomForestRegressorModel = RandomForestRegressor(n_estimators=100,max_depth=2, random_state=33)")
        addc("RandomForestRegressorModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('Random Forest Regressor Train Score is : ' , RandomForestRegressorModel.score(X_train, y_train))")
            addc("#print('Random Forest Regressor Test Score is : ' , RandomForestRegressorModel.score(X_test, y_test))")
            addc("#print('Random Forest Regressor No. of features are : ' , RandomForestRegressorModel.n_features_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = RandomForestRegressorModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for Random Forest Regressor is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  Gradient Boosting Regressor  ************************************
    '############################################################################################################

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' learning_rate 1.5 scales each tree's correction by 1.5, well above the 0.1 shown in the
        ' reference block. The model has 100 stages of depth-2 trees.
        addl("from sklearn.ensemble import GradientBoostingRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying Gradient Boosting Regressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.ensemble.GradientBoostingRegressor(loss='ls’, learning_rate=0.1,n_estimators=100, subsample=")
            addc("                                           1.0, criterion='friedman_mse’,min_samples_split=2,min_samples_leaf=1,")
            addc("                                           min_weight_fraction_leaf=0.0,max_depth=3,min_impurity_decrease=0.0,")
            addc("                                           min_impurity_split=None,init=None, random_state=None,max_features=None, alpha=0.9,")
            addc("                                           verbose=0, max_leaf_nodes=None,warm_start=False, presort='auto'")
            addc("                                           , validation_fraction=0.1,n_iter_no_change=None, tol=0.0001)")
            addc("'''")
        End If
        addc("")
        addc("GBRModel = GradientBoostingRegressor(n_estimators=100,max_depth=2,learning_rate = 1.5 ,random_state=33)")
        addc("GBRModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('GBRModel Train Score is : ' , GBRModel.score(X_train, y_train))")
            addc("#print('GBRModel Test Score is : ' , GBRModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = GBRModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for GBRModel is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  SVR Regressor  **************************************************
    '############################################################################################################

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' No random_state is written because SVR takes none. With epsilon=0.1, errors within 0.1
        ' of the target cost nothing.
        addl("from sklearn.svm import SVR")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying SVR Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.svm.SVR(kernel=’rbf’, degree=3, gamma=’auto_deprecated’, coef0=0.0, tol=0.001,")
            addc("                C=1.0, epsilon=0.1, shrinking=True, cache_size=200, verbose=False,max_iter=-1)")
            addc("'''")
        End If
        addc("")
        addc("SVRModel = SVR(C = 1.0 ,epsilon=0.1,kernel = 'rbf') # it also can be : linear, poly, rbf, sigmoid, precomputed")
        addc("SVRModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('SVRModel Train Score is : ' , SVRModel.score(X_train, y_train))")
            addc("#print('SVRModel Test Score is : ' , SVRModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = SVRModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for SVRModel is : ' , y_pred[:10])")
        End If
    End Sub

    '############################################################################################################
    '#*****************************************  DecisionTree Regressor ******************************************
    '############################################################################################################

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        ' max_depth=3 gives at most 8 leaves, so predictions take at most 8 distinct values.
        addl("from sklearn.tree import DecisionTreeRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying DecisionTreeRegressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.tree.DecisionTreeRegressor(criterion='mse’, splitter=’best’, max_depth=None,min_samples_split=2,")
            addc("                                   min_samples_leaf=1,min_weight_fraction_leaf=0.0, max_features=None,")
            addc("                                   random_state=None, max_leaf_nodes=None,min_impurity_decrease=0.0,")
            addc("                                   min_impurity_split=None, presort=False)")
            addc("'''")
        End If
        addc("")
        addc("DecisionTreeRegressorModel = DecisionTreeRegressor( max_depth=3,random_state=33)")
        addc("DecisionTreeRegressorModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('DecisionTreeRegressor Train Score is : ' , DecisionTreeRegressorModel.score(X_train, y_train))")
            addc("#print('DecisionTreeRegressor Test Score is : ' , DecisionTreeRegressorModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = DecisionTreeRegressorModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for DecisionTreeRegressorModel is : ' , y_pred[:10])")

        End If
    End Sub

    '############################################################################################################
    '#*****************************************  MLPRegressor Regressor ******************************************
    '############################################################################################################

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' hidden_layer_sizes=(100, 3) means two hidden layers, of 100 and 3 units. With solver
        ' lbfgs the learning_rate setting is not used, since only sgd reads it.
        addl("from sklearn.neural_network import MLPRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying MLPRegressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.neural_network.MLPRegressor(hidden_layer_sizes=(100, ), activation='relu’, solver=’adam’,")
            addc("                                    alpha=0.0001,batch_size='auto’, learning_rate=’constant’,")
            addc("                                    learning_rate_init=0.001, power_t=0.5,max_iter=200, shuffle=True,")
            addc("                                    random_state=None,tol=0.0001, verbose=False, warm_start=False,")
            addc("                                    momentum=0.9, nesterovs_momentum=True,early_stopping=False,")
            addc("                                    validation_fraction=0.1,beta_1=0.9, beta_2=0.999, epsilon=1E-08,")
            addc("                                    n_iter_no_change=10)")
            addc("'''")
        End If
        addc("")
        ' These five addc calls build one Python call. The parenthesis opened here closes on the
        ' last line, and each # text is a Python comment inside it, so the lines must stay
        ' together in this order.
        addc("MLPRegressorModel = MLPRegressor(activation='tanh', # can be also identity , logistic , relu")
        addc("                                 solver='lbfgs',  # can be also sgd , adam")
        addc("                                 learning_rate='constant', # can be also invscaling , adaptive")
        addc("                                 early_stopping= False,")
        addc("                                 alpha=0.0001 ,hidden_layer_sizes=(100, 3),random_state=33)")
        addc("MLPRegressorModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('MLPRegressorModel Train Score is : ' , MLPRegressorModel.score(X_train, y_train))")
            addc("#print('MLPRegressorModel Test Score is : ' , MLPRegressorModel.score(X_test, y_test))")
            ' loss_, n_iter_, n_layers_ and out_activation_ exist only after fit. With two hidden
            ' layers, n_layers_ is 4, counting the input and output layers.
            addc("#print('MLPRegressorModel loss is : ' , MLPRegressorModel.loss_)")
            addc("#print('MLPRegressorModel No. of iterations is : ' , MLPRegressorModel.n_iter_)")
            addc("#print('MLPRegressorModel No. of layers is : ' , MLPRegressorModel.n_layers_)")
            addc("#print('MLPRegressorModel last activation is : ' , MLPRegressorModel.out_activation_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = MLPRegressorModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for MLPRegressorModel is : ' , y_pred[:10])")

        End If
    End Sub

    '############################################################################################################
    '#*****************************************  KNeighborsRegressor  ********************************************
    '############################################################################################################

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Predicts each test row as the mean target of its 5 nearest training rows. With uniform
        ' weights, neighbour targets 1, 2, 3, 4, 5 give 3.
        addl("from sklearn.neighbors import KNeighborsRegressor")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying KNeighborsRegressor Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.neighbors.KNeighborsRegressor(n_neighbors=5, weights=, algorithm=’auto’, leaf_size=30,")
            addc("                                      p=2, metric=’minkowski’, metric_params=None,n_jobs=None)")
            addc("'''")
        End If
        addc("")
        ' Two addc lines form one Python call. The # text after the comma on the first is a Python
        ' comment, and the call continues on the next line.
        addc("KNeighborsRegressorModel = KNeighborsRegressor(n_neighbors = 5, weights='uniform', #also can be : distance, or defined function ")
        addc("                                               algorithm = 'auto')    #also can be : ball_tree ,  kd_tree  , brute")
        addc("KNeighborsRegressorModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('KNeighborsRegressorModel Train Score is : ' , KNeighborsRegressorModel.score(X_train, y_train))")
            addc("#print('KNeighborsRegressorModel Test Score is : ' , KNeighborsRegressorModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = KNeighborsRegressorModel.predict(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for KNeighborsRegressorModel is : ' , y_pred[:10])")

        End If
    End Sub

    '############################################################################################################
    '#*****************************************  RANDOM FOREST CLASSIFIER  ********************************************
    '############################################################################################################

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' Unlike the regressors, the classifier snippets also write y_pred_prob, with one column
        ' per class. For iris each row has three probabilities summing to 1.
        addl("from sklearn.ensemble import RandomForestClassifier")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying RandomForestClassifier Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("ensemble.RandomForestClassifier(n_estimators='warn’, criterion=’gini’, max_depth=None,")
            addc("                                min_samples_split=2, min_samples_leaf=1,min_weight_fraction_leaf=0.0,")
            addc("                                max_features='auto’,max_leaf_nodes=None,min_impurity_decrease=0.0,")
            addc("                                min_impurity_split=None, bootstrap=True,oob_score=False, n_jobs=None,")
            addc("                                random_state=None, verbose=0,warm_start=False, class_weight=None)")
            addc("'''")
        End If
        addc("")
        addc("RandomForestClassifierModel = RandomForestClassifier(criterion = 'gini',n_estimators=100,max_depth=2,random_state=33) #criterion can be also : entropy ")
        addc("RandomForestClassifierModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('RandomForestClassifierModel Train Score is : ' , RandomForestClassifierModel.score(X_train, y_train))")
            addc("#print('RandomForestClassifierModel Test Score is : ' , RandomForestClassifierModel.score(X_test, y_test))")
            addc("#print('RandomForestClassifierModel features importances are : ' , RandomForestClassifierModel.feature_importances_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = RandomForestClassifierModel.predict(X_test)")
        addc("y_pred_prob = RandomForestClassifierModel.predict_proba(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for RandomForestClassifierModel is : ' , y_pred[:10])")
            addc("#print('Prediction Probabilities Value for RandomForestClassifierModel is : ' , y_pred_prob[:10])")

        End If
    End Sub

    '############################################################################################################
    '#*****************************************  GRADIENT BOOSTING CLASSIFIER  ********************************************
    '############################################################################################################

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' Uses depth-3 trees at the default learning rate, unlike the depth-2 trees at 1.5 in
        ' Button21's regressor.
        addl("from sklearn.ensemble import GradientBoostingClassifier")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying GradientBoostingClassifier Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("ensemble.GradientBoostingClassifier(loss='deviance’, learning_rate=0.1,n_estimators=100, subsample=1.0,")
            addc("                                    criterion='friedman_mse’,min_samples_split=2,min_samples_leaf=1,")
            addc("                                    min_weight_fraction_leaf=0.0,max_depth=3,min_impurity_decrease=0.0,")
            addc("                                    min_impurity_split=None,init=None, random_state=None,max_features=None,")
            addc("                                    verbose=0, max_leaf_nodes=None,warm_start=False, presort='auto’, ")
            addc("                                    validation_fraction=0.1,n_iter_no_change=None, tol=0.0001)")
            addc("'''")
        End If
        addc("")
        addc("GBCModel = GradientBoostingClassifier(n_estimators=100,max_depth=3,random_state=33) ")
        addc("GBCModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('GBCModel Train Score is : ' , GBCModel.score(X_train, y_train))")
            addc("#print('GBCModel Test Score is : ' , GBCModel.score(X_test, y_test))")
            addc("#print('GBCModel features importances are : ' , GBCModel.feature_importances_)")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = GBCModel.predict(X_test)")
        addc("y_pred_prob = GBCModel.predict_proba(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for GBCModel is : ' , y_pred[:10])")
            addc("#print('Prediction Probabilities Value for GBCModel is : ' , y_pred_prob[:10])")

        End If
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        ' Opens modelsfrm modally, so this handler returns only when that form closes.
        modelsfrm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes inline exactly the lines that classifier would write with the naive_bayes library,
    ''' empty settings and proba True.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        '############################################################################################################
        '#*****************************************  GaussianNB   ********************************************
        '############################################################################################################
        addl("from sklearn.naive_bayes import GaussianNB")
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying GaussianNB Model ")
        If okdetails Then
            addc("")
            addc("'''")
            addc("sklearn.naive_bayes.GaussianNB(priors=None, var_smoothing=1e-09)")
            addc("'''")
        End If
        addc("")
        addc("GaussianNBModel = GaussianNB()")
        addc("GaussianNBModel.fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('GaussianNBModel Train Score is : ' , GaussianNBModel.score(X_train, y_train))")
            addc("#print('GaussianNBModel Test Score is : ' , GaussianNBModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = GaussianNBModel.predict(X_test)")
        addc("y_pred_prob = GaussianNBModel.predict_proba(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for GaussianNBModel is : ' , y_pred[:10])")
            addc("#print('Prediction Probabilities Value for GaussianNBModel is : ' , y_pred_prob[:10])")

        End If
    End Sub

    ''' <summary>
    ''' Writes one classifier as the Class. tab's models are written: the import, the signature
    ''' block, the model fitted on X_train and y_train, the score lines, y_pred and, where the model
    ''' has predict_proba, y_pred_prob.
    ''' </summary>
    Sub classifier(ByVal library As String, ByVal name As String, ByVal settings As String, ByVal signature As String, ByVal proba As Boolean)
        ' The Python variable is the class name plus Model, so BernoulliNB gives BernoulliNBModel.
        ' Each classifier keeps its own variable, while y_pred and y_pred_prob are shared.
        Dim model As String = name & "Model"
        addl("from " & library & " import " & name)
        addc("")
        addc("#----------------------------------------------------")
        addc("#Applying " & name & " Model ")
        If okdetails Then
            addc("")
            addc("'''")
            ' signature is only shown, inside a triple-quoted string, and never run. The settings
            ' argument below is what the model uses.
            addc(library & "." & name & "(" & signature & ")")
            addc("'''")
        End If
        addc("")
        ' With empty settings, as for QuadraticDiscriminantAnalysis, this writes
        ' QuadraticDiscriminantAnalysisModel = QuadraticDiscriminantAnalysis(), using the library
        ' defaults.
        addc(model & " = " & name & "(" & settings & ")")
        addc(model & ".fit(X_train, y_train)")
        If okdetails Then
            addc("")
            addc("#Calculating Details")
            addc("#print('" & model & " Train Score is : ' , " & model & ".score(X_train, y_train))")
            addc("#print('" & model & " Test Score is : ' , " & model & ".score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = " & model & ".predict(X_test)")
        ' When proba is False no y_pred_prob line is written, so a y_pred_prob from an earlier
        ' classifier keeps its old values.
        If proba Then addc("y_pred_prob = " & model & ".predict_proba(X_test)")
        If okdetails Then
            addc("#print('Predicted Value for " & model & " is : ' , y_pred[:10])")
            If proba Then addc("#print('Prediction Probabilities Value for " & model & " is : ' , y_pred_prob[:10])")
        End If
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        ' alpha=0.1 is lighter smoothing than the default 1.0. BernoulliNB binarizes features at
        ' 0.0, so any positive value counts as 1.
        classifier("sklearn.naive_bayes", "BernoulliNB", "alpha = 0.1",
                   "alpha=1.0, binarize=0.0, fit_prior=True, class_prior=None", True)
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' MultinomialNB rejects negative features, so X must be non-negative, as digits data is or
        ' as X is after MinMaxScaler.
        classifier("sklearn.naive_bayes", "MultinomialNB", "alpha = 0.1",
                   "alpha=1.0, fit_prior=True, class_prior=None", True)
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        ' multi_class='multinomial' fits one softmax model over all classes instead of one model
        ' per class.
        classifier("sklearn.linear_model", "LogisticRegression", "solver='lbfgs', multi_class='multinomial',random_state=33",
                   "penalty='l2', dual=False, tol=0.0001, C=1.0, fit_intercept=True, intercept_scaling=1, class_weight=None, random_state=None, solver='lbfgs', max_iter=100, multi_class='auto', verbose=0, warm_start=False, n_jobs=None", True)
    End Sub

    ''' <summary>
    ''' max_iter=10000 and tol=1e-5 let SGD run longer and stop later than the defaults of 1000 and
    ''' 0.001 shown in the signature.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' loss='log' makes it a logistic regression, which has predict_proba.
        classifier("sklearn.linear_model", "SGDClassifier", "loss='log', penalty='l2', max_iter=10000, tol=1e-5, random_state=33",
                   "loss='hinge', penalty='l2', alpha=0.0001, l1_ratio=0.15, fit_intercept=True, max_iter=1000, tol=0.001, shuffle=True, verbose=0, epsilon=0.1, n_jobs=None, random_state=None, learning_rate='optimal', eta0=0.0, power_t=0.5, early_stopping=False, validation_fraction=0.1, n_iter_no_change=5, class_weight=None, warm_start=False, average=False", True)
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' Empty settings, so the model uses library defaults and fits one covariance matrix per
        ' class.
        classifier("sklearn.discriminant_analysis", "QuadraticDiscriminantAnalysis", "",
                   "priors=None, reg_param=0.0, store_covariance=False, tol=0.0001", True)
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ' solver='svd' is the default and does not support shrinkage, which only the lsqr and
        ' eigen solvers use.
        classifier("sklearn.discriminant_analysis", "LinearDiscriminantAnalysis", "solver='svd'",
                   "solver='svd', shrinkage=None, priors=None, n_components=None, store_covariance=False, tol=0.0001", True)
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' Splits are chosen by information gain under entropy, and max_depth=3 allows at most 8
        ' leaves.
        classifier("sklearn.tree", "DecisionTreeClassifier", "criterion = 'entropy',max_depth=3,random_state = 33",
                   "criterion='gini', splitter='best', max_depth=None, min_samples_split=2, min_samples_leaf=1, min_weight_fraction_leaf=0.0, max_features=None, random_state=None, max_leaf_nodes=None, min_impurity_decrease=0.0, class_weight=None", True)
    End Sub

    ''' <summary>
    ''' degree=5 only affects the poly kernel, so with rbf it has no effect.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        ' Without probability=True, SVC has no predict_proba.
        classifier("sklearn.svm", "SVC", "kernel = 'rbf', random_state = 33,C = 0.9,degree = 5",
                   "C=1.0, kernel='rbf', degree=3, gamma='scale', coef0=0.0, shrinking=True, probability=False, tol=0.001, cache_size=200, class_weight=None, verbose=False, max_iter=-1, decision_function_shape='ovr', random_state=None", False)
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' Same layout as MLPRegressor: hidden layers of 100 and 3 units with tanh, fitted by
        ' lbfgs.
        classifier("sklearn.neural_network", "MLPClassifier", "solver='lbfgs',hidden_layer_sizes=(100, 3),learning_rate='constant',activation='tanh',random_state=33",
                   "hidden_layer_sizes=(100,), activation='relu', solver='adam', alpha=0.0001, batch_size='auto', learning_rate='constant', learning_rate_init=0.001, power_t=0.5, max_iter=200, shuffle=True, random_state=None, tol=0.0001, verbose=False, warm_start=False, momentum=0.9, early_stopping=False, validation_fraction=0.1", True)
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ' Each test row takes the most common class among its 4 nearest training rows.
        ' predict_proba gives each class's share of those 4, so its values are 0, 0.25, 0.5, 0.75
        ' or 1.
        classifier("sklearn.neighbors", "KNeighborsClassifier", "n_neighbors= 4 , weights ='uniform', algorithm='auto'",
                   "n_neighbors=5, weights='uniform', algorithm='auto', leaf_size=30, p=2, metric='minkowski', metric_params=None, n_jobs=None", True)
    End Sub


End Class
