' Generates Python machine-learning and text-processing scripts from form input. Each button
' handler checks its fields, shows a message box and moves focus to the first bad field, then
' passes import lines to addl and all other lines to addc. The estimator handlers write a
' five-step build, train, predict and evaluate script in one click, and Make_RHU fills in the DNN
' regressor's hidden-unit list. The Keras handlers spread one script over several clicks, enabling
' and disabling controls so that the Sequential list is opened, filled with layers, closed, and
' then compiled and trained in that order; Reset_Keras then restores the start state. The
' remaining handlers emit code to write, read and PDF-read files and to run regex searches, and
' build a regex pattern in nlps_pattern piece by piece.
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Checks the four numeric fields in order and stops at the first whose Val is zero or
    ''' negative, so non-numeric text such as "abc" (Val gives 0) is rejected too. Only then is the
    ''' DNNClassifier script emitted. The feature count and steps are rounded with CInt, so "4.6"
    ''' becomes 5.
    ''' </summary>
    Private Sub Button103_Click(sender As Object, e As EventArgs) Handles Button103.Click
        If Val(DNNFtxt.Text) <= 0 Then
            MsgBox("Please specify a valid number for No. of Features . . ")
            DNNFtxt.Focus() : Exit Sub

        ElseIf Val(DNNLRtxt.Text) <= 0 Then
            MsgBox("Please specify a valid number for Learning Rate . . ")
            DNNLRtxt.Focus() : Exit Sub

        ElseIf Val(DNNStepstxt.Text) <= 0 Then
            MsgBox("Please specify a valid number for Steps . . ")
            DNNStepstxt.Focus() : Exit Sub

        ElseIf Val(DNNH1txt.Text) <= 0 Then
            MsgBox("Please specify a valid number for First Hidden Unit. . ")
            DNNH1txt.Focus() : Exit Sub
        End If

        addl("import tensorflow as tf")
        addl("import numpy as np")

        addc("")
        addc("#----------------------------------------------------")
        addc("# APPLYING DNN CLASSIFIER MODEL . . ")
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 1 : Features List . .   ")
        addc("")

        ' Creates a single unnamed real-valued column whose dimension is the feature count; with 4
        ' features the line ends in dimension=4)].
        addc("feature_columns = [tf.contrib.layers.real_valued_column('', dimension=" & CInt(Val(DNNFtxt.Text)) & ")]")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 2 : Build The Model . .   ")
        addc("")

        addc("classifier = tf.contrib.learn.DNNClassifier(feature_columns = feature_columns,")
        ' Make_HU writes the hidden-units part of the constructor call at this point, between the
        ' feature_columns argument above and the n_classes argument below, so the call order here
        ' matters.
        Make_HU()
        ' The class count is not entered on the form; the generated script computes it at run time
        ' from the distinct labels in y_train.
        addc("                                            n_classes = len(np.unique(y_train)),")
        addc("                                            optimizer = tf.train.ProximalAdagradOptimizer(")
        ' The learning rate is written from Val without rounding, so "0.05" stays 0.05, and the L1
        ' strength is fixed at 0.001.
        addc("                                            learning_rate = " & Val(DNNLRtxt.Text) & ",l1_regularization_strength = 0.001))")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 3  : Training. .   ")
        addc("")

        ' Each input function wraps the whole train or test array as constants, so every call
        ' feeds the full arrays rather than batches.
        addc("def get_train_inputs() : ")
        addc("     x = tf.constant(X_train)")
        addc("     y = tf.constant(y_train)")
        addc("     return x, y")
        addc("")
        addc("def get_test_inputs() : ")
        addc("     x = tf.constant(X_test)")
        addc("     y = tf.constant(y_test)")
        addc("     return x, y")
        addc("")

        addc("classifier.fit(input_fn = get_train_inputs, steps = " & CInt(Val(DNNStepstxt.Text)) & ")")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4  : Predicting . .   ")
        addc("")

        addc("PredictedValues =  classifier.predict(input_fn = get_test_inputs)")
        addc("")
        addc("print('Predicted Values are :')")
        addc("print(list(PredictedValues))")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 5  : Evaluating. .   ")
        addc("")

        ' Evaluation runs twice: once to print the full metrics dictionary and once to pick out
        ' its 'accuracy' entry.
        addc("print(classifier.evaluate(input_fn = get_test_inputs, steps = 1))")
        addc("accuracy_score = classifier.evaluate(input_fn = get_test_inputs, steps = 1)['accuracy']")
        addc("print('Test Accuracy:  {0:f}'.format(accuracy_score))")

    End Sub
    ''' <summary>
    ''' Only the steps field is checked here. The batch size and epoch count come from LRBatchFN and
    ''' LREpochFN, and the same batch size is reused for the train, test and evaluation input
    ''' functions.
    ''' </summary>
    Private Sub Button104_Click(sender As Object, e As EventArgs) Handles Button104.Click
        If Val(LRStepstxt.Text) <= 0 Then
            MsgBox("Please specify a valid number for Steps . . ")
            LRStepstxt.Focus() : Exit Sub
        End If

        addl("import tensorflow as tf")
        addl("import numpy as np")
        addl("import itertools")

        addc("")
        addc("#----------------------------------------------------")
        addc("# APPLYING LINEAR REGRESSOR MODEL . . ")
        addc("")

        addc("")
        addc("#########################")
        addc("# STEP 1 : Features Columns. .   ")
        addc("")
        ' The column is keyed 'x' to match the {'x': ...} dictionaries passed to numpy_input_fn
        ' below, and its shape is every dimension of X_train after the row count.
        addc("feature_columns = [tf.feature_column.numeric_column('x',shape=X_train.shape[1:])]")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 2 : Building Model. .   ")
        addc("")
        addc("LRModel= tf.estimator.LinearRegressor(feature_columns=feature_columns)")


        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 3 : Training . .   ")
        addc("")

        ' shuffle=False keeps the rows in order. Training stops at whichever limit is reached
        ' first, the step count or the end of the given epochs.
        addc("train_input = tf.estimator.inputs.numpy_input_fn(x = {'x': X_train}, y = y_train, batch_size = " & LRBatchFN() & ", " &
                                                                     "shuffle = False, num_epochs = " & LREpochFN() & ")")
        addc("LRModel.train(input_fn = train_input, steps = " & CInt(Val(LRStepstxt.Text)) & ")")


        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4 : Predicting . .   ")
        addc("")

        addc("test_input = tf.estimator.inputs.numpy_input_fn(x = {'x': X_test}, batch_size = " & LRBatchFN() & ", num_epochs = 1, shuffle = False)")
        addc("")
        addc("y = LRModel.predict(test_input)")
        ' islice takes only the first five predictions from the generator, so only those are
        ' printed.
        addc("predictions = list(p['predictions'] for p in itertools.islice(y, 5))")
        addc("print('Predictions: {}'.format(str(predictions)))")


        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 5 : Evaluating     . .   ")
        addc("")

        addc("eval_input = tf.estimator.inputs.numpy_input_fn(x={'x': X_test},y=y_test,shuffle=False,batch_size=" & LRBatchFN() & " ,num_epochs=1)")
        ' steps=None makes evaluation run until the one-epoch input is exhausted.
        addc("LRModel.evaluate(eval_input,steps=None)")

    End Sub

    ''' <summary>
    ''' Builds the hidden_units list for the DNN regressor from up to six fields and stops at the
    ''' first field that is not positive, so a gap hides every later layer: with 10, 20, 0, 5 the
    ''' list is [10 , 20]. Each value is rounded with CInt before joining.
    ''' </summary>
    Sub Make_RHU()
        Dim xtxt As String

        ' The first field is taken without a check here because Button105 has already rejected a
        ' non-positive value before calling this.
        xtxt = CInt(Val(DNNRH1txt.Text))

        If Val(DNNRH2txt.Text) > 0 Then
            xtxt = xtxt & " , " & CInt(Val(DNNRH2txt.Text))

            If Val(DNNRH3txt.Text) > 0 Then
                xtxt = xtxt & " , " & CInt(Val(DNNRH3txt.Text))

                If Val(DNNRH4txt.Text) > 0 Then
                    xtxt = xtxt & " , " & CInt(Val(DNNRH4txt.Text))

                    If Val(DNNRH5txt.Text) > 0 Then
                        xtxt = xtxt & " , " & CInt(Val(DNNRH5txt.Text))

                        If Val(DNNRH6txt.Text) > 0 Then
                            xtxt = xtxt & " , " & CInt(Val(DNNRH6txt.Text))

                        End If
                    End If
                End If
            End If
        End If
        ' The leading comma continues the DNNRegressor call that Button105 opens without a
        ' trailing comma, and the closing parenthesis ends that call, so this line must follow
        ' that one directly.
        addc("                                     ,hidden_units =[" & xtxt & "])")

    End Sub
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click

        ' Steps and the first hidden unit are required; the other hidden-unit fields are optional
        ' and are read by Make_RHU.
        If Val(DNNRStepstxt.Text) <= 0 Then
            MsgBox("Please specify a valid number for Steps . . ")
            DNNRStepstxt.Focus() : Exit Sub

        ElseIf Val(DNNRH1txt.Text) <= 0 Then
            MsgBox("Please specify at least one Hidden Unit. . ")
            DNNRH1txt.Focus() : Exit Sub
        End If

        addl("import tensorflow as tf")
        addl("import numpy as np")
        addl("import itertools")

        addc("")
        addc("#----------------------------------------------------")
        addc("# APPLYING DNN REGRESSOR MODEL . . ")
        addc("")

        addc("")
        addc("#########################")
        addc("# STEP 1 : Features Columns. .   ")
        addc("")
        addc("feature_columns = [tf.feature_column.numeric_column('x',shape=X_train.shape[1:])]")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 2 : Building Model. .   ")
        addc("")
        ' This line is left without a comma or closing parenthesis; Make_RHU supplies both.
        addc("DNNRModel= tf.estimator.DNNRegressor(feature_columns=feature_columns")
        Make_RHU()
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 3 : Training . .   ")
        addc("")
        ' The batch size and epochs come from DNNRBatchFN and DNNREpochFN, and the same batch size
        ' is repeated for the test and evaluation input functions, as in the linear regressor
        ' script.
        addc("train_input = tf.estimator.inputs.numpy_input_fn(x = {'x': X_train}, y = y_train, batch_size = " & DNNRBatchFN() & ", shuffle = False, num_epochs = " & DNNREpochFN() & ")")
        addc("DNNRModel.train(input_fn = train_input, steps = " & CInt(Val(DNNRStepstxt.Text)) & ")")


        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4 : Predicting . .   ")
        addc("")
        addc("test_input = tf.estimator.inputs.numpy_input_fn(x = {'x': X_test}, batch_size = " & DNNRBatchFN() & ", num_epochs = 1, shuffle = False)")
        addc("")
        addc("y = DNNRModel.predict(test_input)")
        addc("predictions = list(p['predictions'] for p in itertools.islice(y, 5))")
        addc("print('Predictions: {}'.format(str(predictions)))")


        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 5 : Evaluating     . .   ")
        addc("")
        addc("eval_input = tf.estimator.inputs.numpy_input_fn(x={'x': X_test},y=y_test,shuffle=False,batch_size=" & DNNRBatchFN() & " ,num_epochs=1)")
        addc("EvaluationValue = DNNRModel.evaluate(eval_input,steps=None)")
        ' Only the 'loss' entry of the evaluation dictionary is printed.
        addc("print('Loss: {0:f}'.format(EvaluationValue['loss']))")

    End Sub

    ''' <summary>
    ''' Returns the Keras panel to its starting state. Only the start button is usable, relu is
    ''' preselected, and the optimizer and loss boxes show adam and sparse_categorical_crossentropy
    ''' as defaults for the next model.
    ''' </summary>
    Sub Reset_Keras()
        KRstartcmd.Enabled = True
        KRflattencmd.Enabled = False
        KRdensecmd.Enabled = False
        GroupBox57.Enabled = False
        GroupBox58.Enabled = False
        KRdropcmd.Enabled = False
        KRendcmd.Enabled = False
        KRneuronstxt.Enabled = False
        KRratiotxt.Enabled = False
        OPTlinear.Enabled = False
        OPTrelu.Enabled = False
        OPTsigmoid.Enabled = False
        OPTsoft.Enabled = False
        OPTtanh.Enabled = False
        OPTrelu.Checked = True
        KRoptimizerlst.Enabled = False
        KRlosslst.Enabled = False
        KRsavechk.Enabled = False
        KRepochstxt.Enabled = False
        KRapplycmd.Enabled = False
        KRoptimizerlst.Text = "adam"
        KRlosslst.Text = "sparse_categorical_crossentropy"
    End Sub

    ''' <summary>
    ''' Opens the Sequential layer list in the generated script and enables the layer controls. The
    ''' list stays open until KRendcmd writes the closing bracket, so layers can only be added after
    ''' this click.
    ''' </summary>
    Private Sub KRstartcmd_Click(sender As Object, e As EventArgs) Handles KRstartcmd.Click

        ' Resets the embedding choice to its first entry and clears ConvInputBool before a new
        ' model is started.
        EmbeddingList.SelectedIndex = 0
        ConvInputBool = False

        addl("import tensorflow as tf")
        addl("import keras")

        addc("")
        addc("#----------------------------------------------------")
        addc("# APPLYING SEQUENTIAL KERAS NN . . ")
        addc("")

        addc("")
        addc("#########################")
        addc("# STEP 1 : Building the Model . .   ")
        addc("")
        addc("KerasModel = keras.models.Sequential([")

        ' Disabling the start button keeps a second list from being opened inside the first.
        KRstartcmd.Enabled = False
        KRflattencmd.Enabled = True
        KRdensecmd.Enabled = True

        KRdropcmd.Enabled = True
        KRneuronstxt.Enabled = True
        KRratiotxt.Enabled = True

        ConvInput1.Enabled = True
        ConvInput2.Enabled = True
        ConvInput3.Enabled = True

        OPTlinear.Enabled = True
        OPTrelu.Enabled = True
        OPTsigmoid.Enabled = True
        OPTsoft.Enabled = True
        OPTtanh.Enabled = True
        OPTrelu.Checked = True
        GroupBox57.Enabled = True
        GroupBox58.Enabled = True

    End Sub

    Private Sub KRflattencmd_Click(sender As Object, e As EventArgs) Handles KRflattencmd.Click

        ' The end button is enabled only after a layer is added, so the closing bracket cannot be
        ' written around an empty list.
        KRendcmd.Enabled = True

        ' Each layer line ends in a comma; Python accepts a trailing comma before the closing
        ' bracket, so any number of layers can be added.
        addc("        keras.layers.Flatten(),")

    End Sub

    ''' <summary>
    ''' Writes one Dense layer with the neuron count and the first checked activation, tested in the
    ''' order linear, relu, softmax, tanh, sigmoid.
    ''' </summary>
    Private Sub KRdensecmd_Click(sender As Object, e As EventArgs) Handles KRdensecmd.Click

        If Val(KRneuronstxt.Text) <= 0 Then
            MsgBox("Please enter a valid number for Neurons . . ")
            KRneuronstxt.Focus() : Exit Sub

        End If

        KRendcmd.Enabled = True

        Dim x As Integer
        ' Assigning Val's Double to an Integer rounds it to the nearest even value on a tie, so
        ' "12.7" gives 13 and "12.5" gives 12.
        x = Val(KRneuronstxt.Text)
        If OPTlinear.Checked = True Then
            addc("        keras.layers.Dense(" & x & ", activation = keras.activations.linear),")

        ElseIf OPTrelu.Checked = True Then
            addc("        keras.layers.Dense(" & x & ", activation = tf.nn.relu),")


        ElseIf OPTsoft.Checked = True Then
            addc("        keras.layers.Dense(" & x & ", activation = tf.nn.softmax),")

        ElseIf OPTtanh.Checked = True Then
            addc("        keras.layers.Dense(" & x & ", activation = tf.nn.tanh),")

        ElseIf OPTsigmoid.Checked = True Then
            addc("        keras.layers.Dense(" & x & ", activation = tf.nn.sigmoid),")

        End If

    End Sub

    ''' <summary>
    ''' Closes the layer list and moves the panel to its second stage: the layer controls are locked
    ''' and the optimizer, loss, epochs, save and apply controls are enabled.
    ''' </summary>
    Private Sub KRendcmd_Click(sender As Object, e As EventArgs) Handles KRendcmd.Click

        addc("        ])")

        KRendcmd.Enabled = False
        KRflattencmd.Enabled = False
        KRdensecmd.Enabled = False
        GroupBox57.Enabled = False
        GroupBox58.Enabled = False
        KRdropcmd.Enabled = False

        KRneuronstxt.Enabled = False
        KRratiotxt.Enabled = False
        OPTlinear.Enabled = False
        OPTrelu.Enabled = False
        OPTsigmoid.Enabled = False
        OPTsoft.Enabled = False
        OPTtanh.Enabled = False
        ' relu is unchecked here; KRstartcmd and Reset_Keras check it again.
        OPTrelu.Checked = False

        KRoptimizerlst.Enabled = True
        KRlosslst.Enabled = True
        KRepochstxt.Enabled = True
        KRsavechk.Enabled = True
        KRapplycmd.Enabled = True

    End Sub

    ''' <summary>
    ''' Emits the compile, train, predict, evaluate and optional save steps for the model closed by
    ''' KRendcmd, then calls Reset_Keras so the panel is ready for a new model.
    ''' </summary>
    Private Sub KRapplycmd_Click(sender As Object, e As EventArgs) Handles KRapplycmd.Click


        If KRoptimizerlst.Text = "" Then
            MsgBox("Please select an optimizer . . ")
            KRoptimizerlst.Focus() : Exit Sub

        ElseIf KRlosslst.Text = "" Then
            MsgBox("Please select a loss function. . ")
            KRlosslst.Focus() : Exit Sub

        ElseIf Val(KRepochstxt.Text) < 1 Then
            MsgBox("Please enter a valid value for Epochs . . ")
            KRepochstxt.Focus() : Exit Sub
        End If

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 2 : Compiling the Model. .   ")
        addc("")
        ' The optimizer and loss names are trimmed and placed in single quotes, so Keras receives
        ' them as string identifiers; accuracy is the only metric.
        addc("KerasModel.compile(optimizer ='" & Trim(KRoptimizerlst.Text) & "',loss='" & Trim(KRlosslst.Text) & "',metrics=['accuracy'])")


        addc("")
        addc("")
        addc("#########################")
        addc("# Step 3 : Training . .   ")
        addc("")
        addc("KerasModel.fit(X_train, y_train, epochs=" & CInt(Val(KRepochstxt.Text)) & ")")
        addc("")
        addc("print('Model Details are : ')")
        addc("print(KerasModel.summary())")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4 : Predicting . .   ")
        addc("")
        addc("y_pred = KerasModel.predict(X_test)")
        addc("")

        addc("print('Prediction Shape is {}'.format(y_pred.shape))")
        addc("print('Prediction items are {}'.format(y_pred[:5]))")

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 5 : Evaluating . .   ")
        addc("")
        ' evaluate returns the loss followed by the one compiled metric, which is why two names
        ' are unpacked.
        addc("ModelLoss, ModelAccuracy = KerasModel.evaluate(X_test, y_test)")
        addc("")
        addc("print('Model Loss is {}'.format(ModelLoss))")
        addc("print('Model Accuracy is {}'.format(ModelAccuracy ))")

        ' The save step is emitted only when the checkbox is ticked, and the file name is fixed as
        ' KerasModel.model.
        If KRsavechk.Checked = True Then

            addc("")
            addc("")
            addc("#########################")
            addc("# STEP 6 : Saving the Model. .   ")
            addc("")

            addc("KerasModel.save('KerasModel.model')")

        End If

        ' Reset_Keras disables this button too and re-enables the start button for the next model.
        KRapplycmd.Enabled = False
        Reset_Keras()

    End Sub

    ''' <summary>
    ''' Requires both a file name and text, then writes Python that opens the file and writes each
    ''' typed line. In Python, 'w+' empties an existing file and 'a+' adds to its end.
    ''' </summary>
    Private Sub nlpr_writecmd_Click(sender As Object, e As EventArgs) Handles nlpr_writecmd.Click
        If Trim(nlpr_filetxt.Text) = "" Then
            MsgBox("Please write the file Name . . ")
            nlpr_filetxt.Focus() : Exit Sub

        ElseIf Trim(nlpr_texttxt.Text) = "" Then
            MsgBox("Please write the Text . . ")
            nlpr_texttxt.Focus() : Exit Sub
        End If

        addc("#-----------------------------")
        addc("# Writing File")
        addc("")

        If nlpr_write.Checked = True Then
            addc("this_file = open('" & addtxt() & "','w+')")
        Else
            addc("this_file = open('" & addtxt() & "','a+')")
        End If

        ' Lines gives one entry per typed line, whichever line break the box uses.
        Dim TextLines As String() = nlpr_texttxt.Lines

        For xl = 0 To UBound(TextLines)
            ' Each trimmed line goes through pytext and is prefixed with \n inside the Python
            ' literal. Typing "Hi" and "there" writes "\nHi\nthere", so the written part starts
            ' with a line break and ends without one.
            addc("this_file.write('\n" & pytext(Trim(TextLines(xl))) & "')")

        Next

        addc("")
        addc("this_file.close()")

    End Sub
    ''' <summary>
    ''' Builds the file name for the text read and write scripts, escaped for a Python string. ".txt"
    ''' is added unless the fourth character from the end is a dot, so only three-letter extensions
    ''' are kept: "notes.csv" stays as it is, "data" becomes "data.txt", and "report.docx" becomes
    ''' "report.docx.txt".
    ''' </summary>
    Function addtxt() As String
        Dim t As String
        t = Trim(nlpr_filetxt.Text)

        ' Names shorter than five characters always get .txt, even one such as "a.py". For names
        ' of three characters or fewer, the Mid start position below would be 0 or less.
        If Len(t) < 5 Then
            t = t & ".txt"
        Else
            ' Mid is 1-based: for "notes.csv" (length 9) it reads position 6, which is the dot.
            If Mid(t, Len(t) - 3, 1) <> "." Then
                t = t & ".txt"
            End If
        End If

        Return pytext(t)
    End Function

    ''' <summary>
    ''' Uses the same addtxt naming rule as the writer, so a file saved as "notes" is read back from
    ''' notes.txt.
    ''' </summary>
    Private Sub nlp_readcmd_Click(sender As Object, e As EventArgs) Handles nlp_readcmd.Click
        If Trim(nlpr_filetxt.Text) = "" Then
            MsgBox("Please write the file Name . . ")
            nlpr_filetxt.Focus() : Exit Sub
        End If
        addc("#-----------------------------")
        addc("# Reading File")
        addc("")
        addc("with open('" & addtxt() & "','r') as txt :")
        addc("    for line in txt : ")
        ' end='' stops print from adding a second newline, since each line read from the file
        ' keeps its own.
        addc("        print(line, end='')")

    End Sub

    ''' <summary>
    ''' Opens the PDF in binary mode and prints the extracted text of each page under a header.
    ''' </summary>
    Private Sub nlpr_readpdfcmd_Click(sender As Object, e As EventArgs) Handles nlpr_readpdfcmd.Click

        If Trim(nlpr_pdftexttxt.Text) = "" Then
            MsgBox("Please write the PDF file Name . . ")
            nlpr_pdftexttxt.Focus() : Exit Sub
        End If

        addl("import PyPDF2")
        addc("#-----------------------------")
        addc("# Reading PDF File")
        addc("")
        addc("pdf_file = open('" & pytext(Trim(nlpr_pdftexttxt.Text)) & "','rb')")
        addc("")
        addc("pdf_text = [0]")
        addc("pdf_reader = PyPDF2.PdfFileReader(pdf_file)")
        addc("")
        addc("for p in range(pdf_reader.numPages):")
        addc("")
        addc("    page = pdf_reader.getPage(p)")
        addc("    print('')")
        addc("    print('---------------------------------')")
        ' Page numbers are shown starting from 1, while range counts from 0.
        addc("    print('Page No. ' +  str(p+1))")
        addc("    print('---------------------------------')")
        addc("    print(page.extractText())")
        addc("")
        addc("pdf_file.close()")
        addc("")

    End Sub

    ''' <summary>
    ''' The word is placed into the findall and finditer patterns exactly as typed, so it is read as
    ''' a regular expression. The script expects the user to define a my_text variable, as the
    ''' emitted comment says.
    ''' </summary>
    Private Sub Button108_Click(sender As Object, e As EventArgs) Handles Button108.Click

        If Trim(nlps_word.Text) = "" Then
            MsgBox("Please specify a word . . ")
            nlps_word.Focus() : Exit Sub

        End If
        addl("import re")

        addc("#-----------------------------")
        addc("# Word Search . ")
        addc("")
        addc("# Please Define your text first . . ")
        addc("#my_text = 'Hi , how are you ? '  ")
        addc("")
        addc("matches = re.findall('" & Trim(nlps_word.Text) & "',my_text)")
        addc("")
        addc("print('the word appeaed {} times'.format(len(matches)))")
        addc("")
        addc("print('')")
        addc("")
        addc("print('The Words are : ')")
        ' finditer walks the same matches that findall counted and prints each match's start and
        ' end offsets, such as (4, 7).
        addc("for match in re.finditer('" & Trim(nlps_word.Text) & "',my_text) : ")
        addc("    print(match.span())")

    End Sub

    ''' <summary>
    ''' Clears the pattern built up by the digit, word-character, whitespace and non-digit buttons.
    ''' </summary>
    Private Sub Button115_Click(sender As Object, e As EventArgs) Handles Button115.Click
        nlps_pattern.Text = ""
    End Sub

    ''' <summary>
    ''' Appends a digit class to the pattern: a count of 1 adds \d, and a larger count adds a
    ''' quantifier, so "3" turns "\w" into "\w\d{3}". The existing pattern is trimmed first, the
    ''' count is rounded with CInt so "2.6" gives \d{3}, and Trim removes the leading space Str puts
    ''' before positive numbers.
    ''' </summary>
    Private Sub Button107_Click(sender As Object, e As EventArgs) Handles Button107.Click

        If Val(nlps_digit.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_digit.Focus() : Exit Sub

        ElseIf Val(nlps_digit.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\d"

        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\d{" & Trim(Str(CInt(Val(nlps_digit.Text)))) & "}"
        End If

    End Sub
    ''' <summary>
    ''' Follows the same rule as the digit button but with \w, so "4" appends \w{4}.
    ''' </summary>
    Private Sub Button109_Click(sender As Object, e As EventArgs) Handles Button109.Click
        If Val(nlps_alpha.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_alpha.Focus() : Exit Sub

        ElseIf Val(nlps_alpha.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\w"

        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\w{" & Trim(Str(CInt(Val(nlps_alpha.Text)))) & "}"
        End If

    End Sub

    ''' <summary>
    ''' Follows the same rule with \s for whitespace, so "2" appends \s{2}.
    ''' </summary>
    Private Sub Button110_Click(sender As Object, e As EventArgs) Handles Button110.Click

        If Val(nlps_space.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_space.Focus() : Exit Sub

        ElseIf Val(nlps_space.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\s"

        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\s{" & Trim(Str(CInt(Val(nlps_space.Text)))) & "}"
        End If

    End Sub

    ''' <summary>
    ''' Follows the same rule with \D, which matches any character that is not a digit.
    ''' </summary>
    Private Sub Button111_Click(sender As Object, e As EventArgs) Handles Button111.Click
        If Val(nlps_notdigit.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_notdigit.Focus() : Exit Sub

        ElseIf Val(nlps_notdigit.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\D"

        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) & "\D{" & Trim(Str(CInt(Val(nlps_notdigit.Text)))) & "}"
        End If

    End Sub

End Class
