''' <summary>
''' The Keras tab: a Sequential model built layer by layer, then compiled and trained.
''' </summary>
Public Class KerasTests

    <Fact>
    Sub Sequential_layers_then_Apply_and_back_to_the_start_state()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.KRstartcmd)
                ' A neuron count of 0 and a ratio of 1.5 are refused, each with its own message in
                ' that order, and neither writes a layer; the valid values that follow do.
                m.KRneuronstxt.Text = "0"
                Click(m.KRdensecmd)
                m.KRneuronstxt.Text = "128"
                ' OPTrelu is written as tf.nn.relu, while OPTlinear is written as
                ' keras.activations.linear, so activations come from different modules.
                m.OPTrelu.Checked = True
                Click(m.KRdensecmd)
                Click(m.KRflattencmd)
                m.KRratiotxt.Text = "1.5"
                Click(m.KRdropcmd)
                m.KRratiotxt.Text = "0.2"
                Click(m.KRdropcmd)
                m.KRneuronstxt.Text = "10"
                m.OPTlinear.Checked = True
                Click(m.KRdensecmd)
                ' KRendcmd closes the list with "])"; every layer line is indented eight spaces
                ' and ends with a comma, including the last one.
                Click(m.KRendcmd)
                m.KRepochstxt.Text = "5"
                ' The epochs field 5 becomes epochs=5 in fit, while compile always uses adam,
                ' sparse_categorical_crossentropy and accuracy here.
                Click(m.KRapplycmd)
            End Sub)
        Assert.Equal({"Please enter a valid number for Neurons . . ", "Please enter a number between 0 & 1 in the Ratio . . "}, Messages)
        Assert.Contains("import keras", Libs)
        Assert.Contains("KerasModel = keras.models.Sequential([" & vbCrLf &
                        "        keras.layers.Dense(128, activation = tf.nn.relu)," & vbCrLf &
                        "        keras.layers.Flatten()," & vbCrLf &
                        "        keras.layers.Dropout(0.2)," & vbCrLf &
                        "        keras.layers.Dense(10, activation = keras.activations.linear)," & vbCrLf &
                        "        ])", Code)
        Assert.Contains("KerasModel.compile(optimizer ='adam',loss='sparse_categorical_crossentropy',metrics=['accuracy'])", Code)
        Assert.Contains("KerasModel.fit(X_train, y_train, epochs=5)", Code)
        Assert.Contains("ModelLoss, ModelAccuracy = KerasModel.evaluate(X_test, y_test)", Code)
        ' After Apply the tab goes back to its start state: Start is enabled, Apply and Dense are
        ' disabled, and relu is checked again even though linear was chosen last.
        Assert.True(m.KRstartcmd.Enabled)
        Assert.False(m.KRapplycmd.Enabled)
        Assert.False(m.KRdensecmd.Enabled)
        Assert.True(m.OPTrelu.Checked)
    End Sub

    <Fact>
    Sub CNN_gives_the_input_shape_to_the_first_layer_only()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.KRstartcmd)
                ' The first Conv2D takes the 28,28,1 input shape and padding 'SAME'; the second,
                ' with padding unchecked and tanh chosen, gets 'VALID' and no input_shape.
                m.ConvInput1.Text = "28" : m.ConvInput2.Text = "28" : m.ConvInput3.Text = "1"
                m.ConvPaddingCheck.Checked = True
                Click(m.ConvCmd)
                m.ConvTanhOP.Checked = True
                m.ConvPaddingCheck.Checked = False
                Click(m.ConvCmd)
                Click(m.MaxPoolCmd)
                Click(m.ConvBatchCmd)
                Click(m.KRflattencmd)
                Click(m.KRendcmd)
                Click(m.KRapplycmd)
            End Sub)
        Assert.Contains("        keras.layers.Conv2D(filters = 32, kernel_size = (4,4)," & vbCrLf &
                        "                            strides = (1,1), padding = 'SAME' ," & vbCrLf &
                        "                            input_shape = (28,28,1), activation = 'relu' ),", Code)
        Assert.Contains("                            strides = (1,1), padding = 'VALID' ," & vbCrLf &
                        "                            activation = 'tanh' ),", Code)
        Assert.Contains("        keras.layers.MaxPooling2D(pool_size = (2,", Code)
        Assert.Contains("        keras.layers.BatchNormalization(),", Code)
        ' Split returns one more piece than there are matches, so subtracting one counts
        ' input_shape exactly once across the whole script.
        Assert.Equal(1, Split(Code, "input_shape").Length - 1)
    End Sub

    <Fact>
    Sub RNN_layers_use_the_embedding_length_and_the_chosen_activation()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.KRstartcmd)
                ' The embedding length of 50 becomes input_length, while input_dim 16 and
                ' output_dim 32 are fixed.
                m.EmbeddingLengthTXT.Text = "50"
                Click(m.EmbeddingCmd)
                ' A single choice of sigmoid is applied to SimpleRNN, LSTM and GRU, each with 16
                ' units, and RNNDropOutCmd writes SpatialDropout1D(0.3).
                m.EmbeddingList.SelectedItem = "sigmoid"
                Click(m.SimpleRNNCmd)
                Click(m.LSTMCmd)
                Click(m.GRUCmd)
                Click(m.RNNDropOutCmd)
                Click(m.KRendcmd)
                Click(m.KRapplycmd)
            End Sub)
        Assert.Contains("        keras.layers.Embedding(input_dim = 16, output_dim = 32,", Code)
        Assert.Contains("mask_zero = False,input_length = 50),", Code)
        Assert.Contains("        keras.layers.SimpleRNN(units = 16, activation = 'sigmoid',", Code)
        Assert.Contains("        keras.layers.LSTM(units = 16, activation = 'sigmoid',", Code)
        Assert.Contains("        keras.layers.GRU(units = 16, activation = 'sigmoid',", Code)
        Assert.Contains("        keras.layers.SpatialDropout1D(0.3),", Code)
    End Sub
End Class
