' Event handlers that each write a small Python TensorFlow script: import lines go through addl
' and every other line goes through addc, in the order the calls appear. Some handlers load a
' sample dataset and print its shapes and one sample. Others build a graph-mode constant,
' variable, placeholder or arithmetic example, and most of these run it in a tf.Session. Write_Var
' turns a name, a kind label and a value into a single float32 declaration line. No handler reads
' or changes any state of its own, so clicking twice simply emits the same text again.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click

        addl("import tensorflow as tf")
        ' The tutorials input_data reader is the data source here, unlike the other dataset
        ' handlers, which use tf.keras.datasets.
        addl("from tensorflow.examples.tutorials.mnist import input_data")

        addc("")
        addc("# Adding TF mnist batch Data ..")

        ' With one_hot = True, each label is printed as a 10-element indicator vector rather than
        ' a class index.
        addc("mnist = input_data.read_data_sets('MNIST-data', one_hot = True)")

        addc("")
        addc("print('X Train Shape is : ' , mnist.train.images.shape)")
        ' Index 5 is the sixth sample. The same index is used for every split in all the dataset
        ' handlers.
        addc("print('X Train  is : ' , mnist.train.images[5])")
        addc("print('---------------------------------------- ')")
        addc("print('X Test Shape is : ' , mnist.test.images.shape)")
        addc("print('X Test  is : ' , mnist.test.images[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Train Shape is : ' , mnist.train.labels.shape)")
        addc("print('y Train is : ' , mnist.train.labels[5])")
        addc("print('---------------------------------------- ')")
        addc("print('y Test Shape is : ' , mnist.test.labels.shape)")
        addc("print('y Test  is : ' , mnist.test.labels[5])")
        addc("print('---------------------------------------- ')")

        addc("")
        addc("# Using the Data . . ")

        ' The loop body's four-space indent is part of each string. Python accepts the loop only
        ' because these addc calls stay consecutive and indented.
        addc("for i in range(10) :")
        ' Ten iterations of next_batch(5) print ten batches: batch[0] holds 5 flattened images and
        ' batch[1] holds the matching 5 labels.
        addc("    batch = mnist.train.next_batch(5)")
        addc("    print(batch[0])")
        addc("    print(batch[1])")
        addc("    print('----------------------')")


    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click


        addl("import tensorflow as tf")
        addl("import matplotlib.pyplot as plt")
        addl("import numpy as np")
        ' This is an IPython magic, not Python syntax. The generated text only runs in a notebook
        ' kernel, where it lets plt.imshow below render inline.
        addl("%matplotlib inline")


        addc("")
        addc("# Adding TF fashion mnist Data ..")

        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.fashion_mnist.load_data()")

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
        ' np.unique lists each distinct class label in the training set once.
        addc("print('All y is : ' , np.unique(y_train))")
        addc("print('---------------------------------------- ')")

        addc("")
        addc("# Drawing sample . ")
        addc("plt.imshow(X_train[5])")

    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click


        addl("import tensorflow as tf")
        addl("import numpy as np")


        addc("")
        addc("# Adding TF IMDB Data ..")

        ' IMDB samples are sequences of word indices with varying lengths. X_train.shape therefore
        ' shows only the sample count, and X_train[5] prints a list of integers.
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.imdb.load_data()")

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
        ' IMDB labels are binary sentiment classes, so this prints the two class values.
        addc("print('All y is : ' , np.unique(y_train))")

    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click

        addl("import tensorflow as tf")
        addl("import numpy as np")


        addc("")
        addc("# Adding TF Rueters Data ..")

        ' Reuters samples are also index sequences. The np.unique line below shows every topic
        ' class present in the training labels.
        addc("(X_train, y_train), (X_test, y_test) = tf.keras.datasets.reuters.load_data()")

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

    End Sub


    Private Sub Button92_Click(sender As Object, e As EventArgs) Handles Button92.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        ' The session lines are emitted as comments, so running this script only defines the
        ' constant 3.0 as float32 and prints nothing.
        addc("a = tf.constant(3,tf.float32)")
        addc("#with tf.Session() as sess : ")
        addc("#       print(sess.run(a))")

    End Sub

    Private Sub Button93_Click(sender As Object, e As EventArgs) Handles Button93.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        ' The commented session block is in the right order. A variable must be initialised with
        ' global_variables_initializer before sess.run can read it.
        addc("a = tf.Variable(3, dtype=tf.float32)")
        addc("")
        addc("#====================================")
        addc("#   To change it , use the formula . .  ")
        addc("#   a = tf.assign(a,7)")
        addc("#====================================")
        addc("")
        addc("#with tf.Session() as sess : ")
        addc("#       sess.run(tf.global_variables_initializer())")
        addc("#       print(sess.run(a))")

    End Sub


    Private Sub Button95_Click(sender As Object, e As EventArgs) Handles Button95.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")
        ' A placeholder has no value of its own. It must be supplied through feed_dict on every
        ' run, as the commented block shows with a:3.
        addc("a = tf.placeholder(tf.float32)")

        addc("")
        addc("#with tf.Session() as sess : ")
        addc("#       result = sess.run(a, feed_dict = {a:3})")
        addc("#       print(result)")
        addc("")
        addc("#====================================")
        addc("#   Complicated Example . .")
        addc("#")
        ' With the feeds x=3, y=4, z=8 and w=6, the expression gives 6 + 768 - 0.5 + 6 - 9 =
        ' 770.5.
        addc("#a = x * 2 + 3 * y ** 4 - 4 / z + w - 9")
        addc("#with tf.Session() as sess : ")
        addc("#       result = sess.run(a, feed_dict = {x: 3,y:4,z:8,w:6})")
        addc("#       print(result)")
        addc("#====================================")
        addc("")

    End Sub

    Private Sub Button94_Click(sender As Object, e As EventArgs) Handles Button94.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        ' Every line after the import is commented out, so the emitted script executes nothing
        ' beyond the import.
        addc("#a = tf.constant(5,tf.float32)")

        addc("")
        addc("#with tf.Session() as sess : ")
        addc("#       print(sess.run(a))")
        addc("")

    End Sub

    Private Sub Button99_Click(sender As Object, e As EventArgs) Handles Button99.Click


        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("a = tf.constant(20)")
        addc("b = tf.constant(30)")
        addc("")
        ' With the sample values 20 and 30 the session prints 50. The next four handlers keep
        ' these constants and change only the operation.
        addc("result = tf.add(a, b)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")

    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("a = tf.constant(20)")
        addc("b = tf.constant(30)")
        addc("")
        ' 20 - 30 prints -10.
        addc("result = tf.subtract(a, b)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")

    End Sub

    Private Sub Button97_Click(sender As Object, e As EventArgs) Handles Button97.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("a = tf.constant(20)")
        addc("b = tf.constant(30)")
        addc("")
        ' 20 * 30 prints 600.
        addc("result = tf.multiply(a, b)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")
    End Sub
    Private Sub Button96_Click(sender As Object, e As EventArgs) Handles Button96.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("a = tf.constant(20)")
        addc("b = tf.constant(30)")
        addc("")
        ' tf.divide performs true division, so the int32 inputs give a floating result of about
        ' 0.6667 rather than 0.
        addc("result = tf.divide(a, b)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")

    End Sub

    Private Sub Button101_Click(sender As Object, e As EventArgs) Handles Button101.Click

        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("a = tf.constant(20)")
        addc("b = tf.constant(3)")
        addc("")
        ' The exponent here is 3, not 30, so the session prints 20 cubed = 8000.
        addc("result = tf.pow(a, b)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")


    End Sub

    Private Sub Button100_Click(sender As Object, e As EventArgs) Handles Button100.Click


        addl("import tensorflow as tf")

        addc("")
        addc("#----------------------------------------------------")

        addc("# Specify your values here . . ")
        addc("matrix1 = tf.constant([[5., 3.]])")
        ' The 2x1 literal is split across two addc calls. Its second line sits inside the open
        ' bracket, so its indent does not matter to Python.
        addc("matrix2 = tf.constant([[2.],")
        addc("                       [2.]])")

        addc("")
        ' A 1x2 times 2x1 product is a 1x1 matrix: 5*2 + 3*2 = [[16.]].
        addc("result = tf.matmul(matrix1, matrix2)")
        addc("")
        addc("with tf.Session() as sess : ")
        addc("       print(sess.run(result))")
        addc("")

    End Sub


    ''' <summary>
    ''' Emits one declaration line for a TensorFlow node whose kind is chosen by the Type label. The
    ''' parameters are untyped, so callers can pass any value that Trim and Val accept.
    ''' </summary>
    Public Sub Write_Var(Name, Type, Value)

        ' The three labels are compared exactly after Trim removes outer spaces. Any other label,
        ' including a different letter case, emits nothing at all.
        If Trim(Type) = "Constant" Then

            ' Val reads only the leading numeric part of Value, and text with no number becomes 0.
            ' For example, Write_Var(" w ", "Constant", "2.5kg") emits "w = tf.constant(2.5 ,
            ' tf.float32)".
            addc(Trim(Name) & " = tf.constant(" & Val(Value) & " , tf.float32)")

        ElseIf Trim(Type) = "Variable" Then


            ' Declares the variable with Value as its initial value. The generated script still
            ' has to run the variable initialiser before it can read the variable.
            addc(Trim(Name) & " = tf.Variable(" & Val(Value) & " , dtype=tf.float32)")

        ElseIf Trim(Type) = "Place Holder" Then


            ' Value is ignored for a placeholder, because its data comes from feed_dict at run
            ' time.
            addc(Trim(Name) & " = tf.placeholder(tf.float32)")

        End If

    End Sub

End Class
