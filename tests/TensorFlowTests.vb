''' <summary>
''' The TensorFlow tab: data, tools, operations, GDO and the estimator models.
''' </summary>
Public Class TensorFlowTests

    <Fact>
    Sub Data_tools_and_operations_write_their_snippets()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' Button94 runs alone, so its commented Session example can be checked before any
                ' other snippet adds a live one.
                Click(m.Button94)
            End Sub)
        ' The Session example is all commented out, so the script stays valid Python.
        Assert.Contains("#with tf.Session() as sess : " & vbCrLf & "#       print(sess.run(a))", Code)
        ' This is checked before the next run, whose add snippet does write an uncommented Session
        ' block.
        Assert.DoesNotContain(vbCrLf & "with tf.Session()", Code)

        Run(Sub()
                ' Five more snippet buttons run on the same script, and their lines are checked
                ' below as a group.
                For Each b In {m.Button87, m.Button92, m.Button93, m.Button95, m.Button99}
                    Click(b)
                Next
            End Sub)
        Assert.Contains("import tensorflow as tf", Libs)
        Assert.Contains("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.fashion_mnist.load_data()", Code)
        Assert.Contains("a = tf.constant(3,tf.float32)", Code)
        Assert.Contains("a = tf.Variable(3, dtype=tf.float32)", Code)
        Assert.Contains("a = tf.placeholder(tf.float32)", Code)
        Assert.Contains("result = tf.add(a, b)" & vbCrLf & vbCrLf & "with tf.Session() as sess : " & vbCrLf & "       print(sess.run(result))", Code)
    End Sub

    <Fact>
    Sub GDO_writes_all_eight_variables_after_its_checks()
        Dim m = UI.Main
        ' The eight value boxes get 1 to 8, so each number in the written lines shows which box it
        ' came from.
        Dim values = {m.gdov1, m.gdov2, m.gdov3, m.gdov4, m.gdov5, m.gdov6, m.gdov7, m.gdov8}
        Run(Sub()
                NewScript()
                For i = 0 To 7
                    values(i).Text = CStr(i + 1)
                Next
                ' Setting gdol8 to Variable makes the eighth value a tf.Variable instead of a
                ' tf.constant.
                m.gdol8.Text = "Variable"
                ' A blank unknown name and then a zero step are each refused with a message, in
                ' that order, and no TensorFlow line is written.
                m.unknowntxt.Text = " "
                Click(m.GDOcmd)
                m.unknowntxt.Text = "x"
                m.steptxt.Text = "0"
                Click(m.GDOcmd)
            End Sub)
        Assert.Equal({"Please Specify a valid name for Unknown Value", "Step Value cannot be Zero . . "}, Messages)
        Assert.DoesNotContain("tf.", Code)

        Run(Sub()
                ' A step of 0.05 passes and goes into the GradientDescentOptimizer call.
                m.steptxt.Text = "0.05"
                Click(m.GDOcmd)
            End Sub)
        ' The unknown name x becomes a variable that starts at 0.0.
        Assert.Contains("x = tf.Variable(0.0)", Code)
        ' The constant names are read from the gdon labels, so the check follows whatever names
        ' the form shows.
        Assert.Contains(m.gdon1.Text & " = tf.constant(1 , tf.float32)", Code)
        Assert.Contains(m.gdon7.Text & " = tf.constant(7 , tf.float32)", Code)
        ' The eighth value ends its block and is followed by a blank line and the STEP 3 header.
        Assert.Contains(m.gdon8.Text & " = tf.Variable(8 , dtype=tf.float32)" & vbCrLf & vbCrLf & "#########################" & vbCrLf & "# STEP 3", Code)
        Assert.Contains("GDOObject= tf.train.GradientDescentOptimizer(0.05).minimize(diff)", Code)
    End Sub

    <Fact>
    Sub Estimator_models_check_their_fields_and_write_the_model()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' Each of the four estimators is first tried with a bad field: zero batch, empty
                ' features, negative steps or zero hidden units. It is then tried with a valid
                ' one. The four messages come out in that order, and only the valid tries write
                ' models.
                m.LCBatchtxt.Text = "0"
                Click(m.Button102)
                m.LCBatchtxt.Text = "50"
                Click(m.Button102)
                m.DNNFtxt.Text = ""
                Click(m.Button103)
                m.DNNFtxt.Text = "4"
                Click(m.Button103)
                m.LRStepstxt.Text = "-1"
                Click(m.Button104)
                m.LRStepstxt.Text = "1000"
                Click(m.Button104)
                m.DNNRH1txt.Text = "0"
                Click(m.Button105)
                m.DNNRH1txt.Text = "64"
                Click(m.Button105)
            End Sub)
        Assert.Equal({"Number of Batch Size Cannot be Zero . . ", "Please specify a valid number for No. of Features . . ",
                      "Please specify a valid number for Steps . . ", "Please specify at least one Hidden Unit. . "}, Messages)
        ' The script is read once and reused for every check that follows.
        Dim c = Code()
        Assert.Contains("model = tf.estimator.LinearClassifier(feature_columns=feat_cols)", c)
        Assert.Contains("pred_fn = tf.estimator.inputs.pandas_input_fn(x = X_test, batch_size = len(X_test), shuffle = False)" & vbCrLf & "predictions = list(model.predict(input_fn = pred_fn))", c)
        ' The feature count of 4 becomes the column dimension.
        Assert.Contains("feature_columns = [tf.contrib.layers.real_valued_column('', dimension=4)]", c)
        Assert.Contains("classifier = tf.contrib.learn.DNNClassifier(feature_columns = feature_columns,", c)
        Assert.Contains("LRModel= tf.estimator.LinearRegressor(feature_columns=feature_columns)", c)
        ' The hidden unit count of 64 opens the hidden_units list.
        Assert.Contains("DNNRModel= tf.estimator.DNNRegressor(feature_columns=feature_columns" & vbCrLf & "                                     ,hidden_units =[64", c)
    End Sub
End Class
