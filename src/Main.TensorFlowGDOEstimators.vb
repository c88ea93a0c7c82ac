' Turns form inputs into TensorFlow Python scripts. One handler checks up to eight variable slots
' plus a step size and iteration count, then writes a gradient-descent script that drives an
' equation the user writes toward zero. Another checks batch size and steps, then writes a
' linear-classifier script with placeholder feature columns. Both click handlers run all their
' checks before writing any line, and stop at the first failure with a message. Output goes
' through addl for import lines and addc for everything else, in the order the script should read.
' Make_HU and the four batch and epoch functions turn textbox numbers into text fragments for
' generated code.
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Checks run in this order: the unknown name, eight optional variable slots, the step, then
    ''' the iteration count. After that the script is written as seven numbered steps. Step 3
    ''' supplies only commented example text, so the user must add a line assigning equation before
    ''' steps 4 to 7 can run.
    ''' </summary>
    Private Sub GDOcmd_Click(sender As Object, e As EventArgs) Handles GDOcmd.Click

        ' The unknown's name becomes a Python identifier in step 1 and in the final print, so a
        ' blank name is refused.
        If Trim(unknowntxt.Text) = "" Then
            MsgBox("Please Specify a valid name for Unknown Value")
            unknowntxt.Focus()
            Exit Sub
        End If


        ' A value of "--" marks the slot as unused. The same test guards this slot's Write_Var
        ' call below, so an unused slot is neither checked nor written.
        If Trim(gdov1.Text) <> "--" Then

            If Trim(gdon1.Text) = "" Then
                MsgBox("Please Specify a valid name for First Variable Name ")
                gdon1.Focus()
                Exit Sub
            End If
            ' Only these three exact type strings pass; the empty Then branch means a match just
            ' falls through to the next check.
            If gdol1.Text = "Constant" Or gdol1.Text = "Variable" Or gdol1.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for First Variable ")
                Exit Sub
            End If
            ' Val returns 0 for blank or non-numeric text as well as for "0", so all of these are
            ' refused for Constant and Variable; a Place Holder needs no value and skips this
            ' test.
            If gdol1.Text <> "Place Holder" And Val(gdov1.Text) = 0 Then
                MsgBox("First Variable Value cannot be Zero")
                gdov1.Focus()
                Exit Sub
            End If
        End If

        ' The second to eighth slots repeat the same three checks as the first, each with its own
        ' controls and message.
        If Trim(gdov2.Text) <> "--" Then

            If Trim(gdon2.Text) = "" Then
                MsgBox("Please Specify a valid name for Second Variable Name ")
                gdon2.Focus()
                Exit Sub
            End If
            If gdol2.Text = "Constant" Or gdol2.Text = "Variable" Or gdol2.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Second Variable ")
                Exit Sub
            End If
            If gdol2.Text <> "Place Holder" And Val(gdov2.Text) = 0 Then
                MsgBox("Second Variable Value cannot be Zero")
                gdov2.Focus()
                Exit Sub
            End If
        End If

        ' ======================================

        If Trim(gdov3.Text) <> "--" Then

            If Trim(gdon3.Text) = "" Then
                MsgBox("Please Specify a valid name for Third Variable Name ")
                gdon3.Focus()
                Exit Sub
            End If
            If gdol3.Text = "Constant" Or gdol3.Text = "Variable" Or gdol3.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Third Variable ")
                Exit Sub
            End If
            If gdol3.Text <> "Place Holder" And Val(gdov3.Text) = 0 Then
                MsgBox("Third Variable Value cannot be Zero")
                gdov3.Focus()
                Exit Sub
            End If
        End If

        If Trim(gdov4.Text) <> "--" Then

            If Trim(gdon4.Text) = "" Then
                MsgBox("Please Specify a valid name for Fourth Variable Name ")
                gdon4.Focus()
                Exit Sub
            End If
            If gdol4.Text = "Constant" Or gdol4.Text = "Variable" Or gdol4.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Fourth Variable ")
                Exit Sub
            End If
            If gdol4.Text <> "Place Holder" And Val(gdov4.Text) = 0 Then
                MsgBox("Fourth Variable Value cannot be Zero")
                gdov4.Focus()
                Exit Sub
            End If
        End If

        ' ============================================

        If Trim(gdov5.Text) <> "--" Then

            If Trim(gdon5.Text) = "" Then
                MsgBox("Please Specify a valid name for Fifth Variable Name ")
                gdon5.Focus()
                Exit Sub
            End If
            If gdol5.Text = "Constant" Or gdol5.Text = "Variable" Or gdol5.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Fifth Variable ")
                Exit Sub
            End If
            If gdol5.Text <> "Place Holder" And Val(gdov5.Text) = 0 Then
                MsgBox("Fifth Variable Value cannot be Zero")
                gdov5.Focus()
                Exit Sub
            End If
        End If


        ' ============================================

        If Trim(gdov6.Text) <> "--" Then

            If Trim(gdon6.Text) = "" Then
                MsgBox("Please Specify a valid name for Sixth Variable Name ")
                gdon6.Focus()
                Exit Sub
            End If
            If gdol6.Text = "Constant" Or gdol6.Text = "Variable" Or gdol6.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Sixth Variable ")
                Exit Sub
            End If
            If gdol6.Text <> "Place Holder" And Val(gdov6.Text) = 0 Then
                MsgBox("Sixth Variable Value cannot be Zero")
                gdov6.Focus()
                Exit Sub
            End If
        End If


        ' =============================================


        If Trim(gdov7.Text) <> "--" Then

            If Trim(gdon7.Text) = "" Then
                MsgBox("Please Specify a valid name for Seventh Variable Name ")
                gdon7.Focus()
                Exit Sub
            End If
            If gdol7.Text = "Constant" Or gdol7.Text = "Variable" Or gdol7.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Seventh Variable ")
                Exit Sub
            End If
            If gdol7.Text <> "Place Holder" And Val(gdov7.Text) = 0 Then
                MsgBox("Seventh Variable Value cannot be Zero")
                gdov7.Focus()
                Exit Sub
            End If
        End If

        ' ===========================================

        If Trim(gdov8.Text) <> "--" Then

            If Trim(gdon8.Text) = "" Then
                MsgBox("Please Specify a valid name for Eighth Variable Name ")
                gdon8.Focus()
                Exit Sub
            End If
            If gdol8.Text = "Constant" Or gdol8.Text = "Variable" Or gdol8.Text = "Place Holder" Then

            Else
                MsgBox("Please Select a valid Type for Eighth Variable ")
                Exit Sub
            End If
            If gdol8.Text <> "Place Holder" And Val(gdov8.Text) = 0 Then
                MsgBox("Eighth Variable Value cannot be Zero")
                gdov8.Focus()
                Exit Sub
            End If
        End If


        ' The step is tested for zero and then for a negative value, each with its own message;
        ' text such as "abc" reads as 0 and falls into the first test.
        If Val(steptxt.Text) = 0 Then
            MsgBox("Step Value cannot be Zero . . ")
            steptxt.Focus()
            Exit Sub
        End If

        If Val(steptxt.Text) < 0 Then
            MsgBox("Step Value cannot be Minus . . ")
            steptxt.Focus()
            Exit Sub
        End If

        ' Iterations follow the same two tests; a fractional count passes them and is rounded by
        ' CInt when it is written below.
        If Val(iterationstxt.Text) = 0 Then
            MsgBox("Iteration Value cannot be Zero. . ")
            iterationstxt.Focus()
            Exit Sub
        End If

        If Val(iterationstxt.Text) < 0 Then
            MsgBox("Iteration Value cannot be Minus. . ")
            iterationstxt.Focus()
            Exit Sub
        End If

        ' Output starts only here, after every check has passed.
        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")
        addc("# Applying Gradient Descent Optimizer. . ")
        addc("")

        addc("#########################")
        addc("# STEP 1 : Unknown Value : ")
        ' The unknown starts at 0.0 as a trainable variable, the point gradient descent moves
        ' from.
        addc(Trim(unknowntxt.Text) + " = tf.Variable(0.0)")
        addc("")

        addc("#########################")
        addc("# STEP 2 : Variables : ")

        ' Slots are written in fixed order 1 to 8, each only when its value is not "--", matching
        ' the checks above; Write_Var receives the name, type and value text as typed.
        If Trim(gdov1.Text) <> "--" Then
            Write_Var(gdon1.Text, gdol1.Text, gdov1.Text)
        End If

        If Trim(gdov2.Text) <> "--" Then
            Write_Var(gdon2.Text, gdol2.Text, gdov2.Text)
        End If

        If Trim(gdov3.Text) <> "--" Then
            Write_Var(gdon3.Text, gdol3.Text, gdov3.Text)
        End If

        If Trim(gdov4.Text) <> "--" Then
            Write_Var(gdon4.Text, gdol4.Text, gdov4.Text)
        End If

        If Trim(gdov5.Text) <> "--" Then
            Write_Var(gdon5.Text, gdol5.Text, gdov5.Text)
        End If

        If Trim(gdov6.Text) <> "--" Then
            Write_Var(gdon6.Text, gdol6.Text, gdov6.Text)
        End If

        If Trim(gdov7.Text) <> "--" Then
            Write_Var(gdon7.Text, gdol7.Text, gdov7.Text)
        End If

        If Trim(gdov8.Text) <> "--" Then
            Write_Var(gdon8.Text, gdol8.Text, gdov8.Text)
        End If

        addc("")

        addc("#########################")
        addc("# STEP 3 : Forming the Equation : ")
        addc("")
        ' Step 3 writes only comments, so the generated script defines equation only once the user
        ' writes it, and steps 4 and 5 refer to that name.
        addc("# You can now write the Equation you need to minimize using all variables & uknown value, & call it : equation")
        addc("")
        addc("# Example for equation 4x+2: ")
        addc("#a = tf.constant(4 , tf.float32)")
        addc("#b = tf.constant(2 , tf.float32)")
        addc("#c = tf.multiply(" + Trim(unknowntxt.Text) + ", a)")
        addc("#equation = tf.add(c, b)")


        addc("")
        addc("")


        addc("")
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4 : Writing Cost Function: ")
        addc("")
        ' The cost is the square of the equation's value, so its minimum of 0 lies where the
        ' equation is zero; for the 4x+2 example that is x = -0.5.
        addc("zero_value = tf.constant(0.0)")
        addc("diff = tf.square(equation - zero_value)")
        addc("")
        addc("")


        addc("#########################")
        addc("# STEP 5 : Writing The GDO Object : ")
        addc("")
        ' Val rewrites the typed step in normalised form, for example "0.50" becomes "0.5".
        ' Trailing non-numeric text is dropped.
        addc("GDOObject= tf.train.GradientDescentOptimizer(" & Val(steptxt.Text) & ").minimize(diff)")
        addc("")
        addc("")

        addc("#########################")
        addc("# STEP 6 : Training : ")
        addc("")
        ' The session initializes all variables before the loop, then runs one optimizer step per
        ' iteration; CInt rounds the count, so "10.6" gives range(11).
        addc("sess = tf.Session()")
        addc("sess.run(tf.global_variables_initializer())")
        addc("for n in range(" & CInt(Val(iterationstxt.Text)) & ") : ")
        addc("       sess.run(GDOObject)")
        addc("")
        addc("")

        addc("#########################")
        addc("# STEP 7 : The Result: ")
        addc("")
        ' Printing the evaluated unknown reports its value after the last iteration.
        addc("print(sess.run(" & Trim(unknowntxt.Text) & "))")


    End Sub


    ''' <summary>
    ''' Builds the hidden_units list for generated code from up to six layer boxes. The first box is
    ''' always included, even when it reads as 0. Each later box is added only while every box from
    ''' the second up to it is positive, so a gap ends the list: boxes 10, 20, 0, 5 give "10 , 20".
    ''' </summary>
    Sub Make_HU()
        Dim h As String
        h = CStr(CInt(Val(DNNH1txt.Text)))
        If Val(DNNH2txt.Text) > 0 Then
            h = h + " , " + CStr(CInt(Val(DNNH2txt.Text)))
            If Val(DNNH3txt.Text) > 0 Then
                h = h + " , " + CStr(CInt(Val(DNNH3txt.Text)))
                If Val(DNNH4txt.Text) > 0 Then
                    h = h + " , " + CStr(CInt(Val(DNNH4txt.Text)))
                    If Val(DNNH5txt.Text) > 0 Then
                        h = h + " , " + CStr(CInt(Val(DNNH5txt.Text)))
                        If Val(DNNH6txt.Text) > 0 Then
                            h = h + " , " + CStr(CInt(Val(DNNH6txt.Text)))
                        End If
                    End If
                End If
            End If
        End If
        ' The line ends with a comma after a deep indent, so it only fits inside a multi-line
        ' argument list in the generated script.
        addc("                                            hidden_units =[" + h + "],")
    End Sub

    ''' <summary>
    ''' Writes a linear-classifier script whose feature columns and feature list are placeholders
    ''' for the user to fill in. Batch size and steps must be positive before anything is written;
    ''' the epochs box is optional and decides num_epochs below.
    ''' </summary>
    Private Sub Button102_Click(sender As Object, e As EventArgs) Handles Button102.Click
        Dim i As Object
        ' The <= test also rejects negative and non-numeric entries, not just zero.
        If Val(LCBatchtxt.Text) <= 0 Then
            MsgBox("Number of Batch Size Cannot be Zero . . ")
            LCBatchtxt.Focus()
            Exit Sub
        End If

        If Val(LCStepstxt.Text) <= 0 Then
            MsgBox("Number of Steps Cannot be Zero . . ")
            LCStepstxt.Focus()
            Exit Sub
        End If

        addl("import tensorflow as tf")
        addl("import pandas as pd")
        addc("")

        addc("#----------------------------------------------------")
        addc("# APPLYING LINEAR CLASSIFIER MODEL . . ")
        addc("")
        addc("")

        addc("#########################")
        addc("# STEP 1 : Features Categorizing . .   ")
        addc("")

        ' One placeholder line is written per requested feature, so 3 in this box gives three
        ' numeric_column lines; a count of 0 or less skips the whole section, header included.
        If Val(LCNumerictxt.Text) > 0 Then
            addc("# For NUMERIC features . . ")
            addc("# Please replace *** with feature names . ")
            addc("")
            For i = 1 To CInt(Val(LCNumerictxt.Text))
                addc("*** = tf.feature_column.numeric_column('***')")
            Next
            addc("")
        End If

        addc("")

        If Val(LCVocabtxt.Text) > 0 Then
            addc("# For CATEGORICAL VOCABULARY features . . ")
            addc("# Please replace *** with feature names & === with values . ")
            addc("")
            For i = 1 To CInt(Val(LCVocabtxt.Text))
                addc("*** = tf.feature_column.categorical_column_with_vocabulary_list('***', ['====', '===='])")
            Next
            addc("")
        End If

        addc("")

        If Val(LCHashtxt.Text) > 0 Then
            addc("# For CATEGORICAL HASH features . . ")
            addc("# Please replace *** with feature names . ")
            addc("")
            For i = 1 To CInt(Val(LCHashtxt.Text))
                addc("*** = tf.feature_column.categorical_column_with_hash_bucket('***', hash_bucket_size = 1000)")
            Next
            addc("")
        End If

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 2 : Feature List. .   ")
        addc("")
        addc("# Please write all selected features in a list called (feat_cols) without quotation , like here : ")
        addc("")
        addc("# feat_cols = [gender,occupation,marital_status]")
        addc("")
        ' The ** entries are left for the user, who must list the columns created in step 1.
        addc("feat_cols = [ ** , ** , ** ]")
        addc("")

        addc("")
        addc("#########################")
        addc("# STEP 3 : Input Function . .   ")
        addc("")
        addc("# Please Edit the function for any Change . .   ")
        addc("")
        ' An empty, zero or negative epoch box becomes num_epochs = None, which in pandas_input_fn
        ' repeats the data without limit so training stops at the step count; otherwise the
        ' rounded count is used.
        If Val(LCEpochstxt.Text) <= 0 Then
            ' No written line defines X_train, y_train, X_test or y_test, so the user's script
            ' must provide them.
            addc("input_func = tf.estimator.inputs.pandas_input_fn(x = X_train, y = y_train, batch_size = " & CInt(Val(LCBatchtxt.Text)) & ", num_epochs = None , shuffle = True)")
        Else
            addc("input_func = tf.estimator.inputs.pandas_input_fn(x = X_train, y = y_train, batch_size = " & CInt(Val(LCBatchtxt.Text)) & ", num_epochs = " & CInt(Val(LCEpochstxt.Text)) & " , shuffle = True)")
        End If

        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 4 : The Model . .   ")
        addc("")
        addc("model = tf.estimator.LinearClassifier(feature_columns=feat_cols)")
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 6 : Training . .   ")
        addc("")
        addc("model.train(input_fn = input_func, steps = " & CInt(Val(LCStepstxt.Text)) & ")")
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 7 : Predicting . .   ")
        addc("")
        ' Prediction takes the whole test set as one batch with shuffling off, so predictions stay
        ' in the same row order as y_test for the report.
        addc("pred_fn = tf.estimator.inputs.pandas_input_fn(x = X_test, batch_size = len(X_test), shuffle = False)")
        addc("predictions = list(model.predict(input_fn = pred_fn))")
        addc("")
        addc("final_preds = []")
        addc("for pred in predictions : ")
        ' Each prediction's first class id is taken as its predicted label.
        addc("      final_preds.append(pred['class_ids'][0])")
        addc("")
        addc("")
        addc("#########################")
        addc("# STEP 8 : Classification Report . .   ")
        ' This import goes through addl like the other imports, while the report call goes through
        ' addc.
        addl("from sklearn.metrics import classification_report")
        addc("")
        addc("print(classification_report(y_test, final_preds))")


    End Sub

    ''' <summary>
    ''' Returns the LRBatchtxt count as text for generated code: "0" when the box reads as zero,
    ''' negative or non-numeric, otherwise the rounded count, so "32.7" returns "33"; the Integer
    ''' converts to String on return.
    ''' </summary>
    Public Function LRBatchFN() As String
        If Val(LRBatchtxt.Text) <= 0 Then
            Return "0"
        Else
            Return CInt(Val(LRBatchtxt.Text))
        End If
    End Function
    ''' <summary>
    ''' Applies the same rule as LRBatchFN to DNNRBatchtxt.
    ''' </summary>
    Public Function DNNRBatchFN() As String
        If Val(DNNRBatchtxt.Text) <= 0 Then
            Return "0"
        Else
            Return CInt(Val(DNNRBatchtxt.Text))
        End If
    End Function

    ''' <summary>
    ''' Returns "None" for a zero, negative or non-numeric LREpochtxt value so it can be pasted as a
    ''' Python num_epochs argument; otherwise returns the rounded count as text.
    ''' </summary>
    Public Function LREpochFN() As String
        If Val(LREpochtxt.Text) <= 0 Then
            Return "None"
        Else
            Return CInt(Val(LREpochtxt.Text))
        End If
    End Function

    ''' <summary>
    ''' Applies the same rule as LREpochFN to DNNREpochtxt.
    ''' </summary>
    Public Function DNNREpochFN() As String
        If Val(DNNREpochtxt.Text) <= 0 Then
            Return "None"
        Else
            Return CInt(Val(DNNREpochtxt.Text))
        End If
    End Function
End Class
