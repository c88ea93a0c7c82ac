' Generates Python script text from what is typed into the form and shows a preview window for a
' Tkinter layout. Each button handler checks its inputs in a fixed order, and on the first bad one
' it shows a message, focuses that box and exits without writing anything. Otherwise it passes
' import lines to addl and body lines to addc. The NMF handler writes a whole topic-modelling
' script in one click, while the Keras handlers each append one layer line, so the click order
' becomes the layer order. ConvInputBool is kept across clicks so that only the first Conv2D line
' gets input_shape.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False, and is set True by the first Conv2D line written, which also disables the
    ''' three input-shape boxes; deletecmd_Click does not reset it.
    ''' </summary>
    Private ConvInputBool As Boolean

    ''' <summary>
    ''' Receives the script body; every change to it rebuilds the clipboard from libtxt and this
    ''' box.
    ''' </summary>
    Friend WithEvents codetxt As TextBox
    ''' <summary>
    ''' Receives the import lines; deletecmd_Click resets it to a single header comment.
    ''' </summary>
    Friend WithEvents libtxt As TextBox
    ''' <summary>
    ''' Enabled by the Dropout, Embedding, SimpleRNN, LSTM and GRU handlers after they write their
    ''' line.
    ''' </summary>
    Friend WithEvents KRendcmd As Button
    ''' <summary>
    ''' TextBox10 holds the CSV file name, TextBox9 the text column, TextBox6 the NMF component
    ''' count, TextBox8 max_df and TextBox7 min_df.
    ''' </summary>
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox

    ''' <summary>
    ''' Writes a five-step NMF topic script: read the CSV, build a TF-IDF document-term matrix, fit
    ''' NMF, print topic weights, then add a sector column. Validation stops at the first failing
    ''' field: file, then column, then components.
    ''' </summary>
    Private Sub Button128_Click(sender As Object, e As EventArgs) Handles Button128.Click

        If Trim(TextBox10.Text) = "" Then
            MsgBox("Please enter the Data file name . . ")
            TextBox10.Focus()
            Exit Sub
        End If

        If Trim(TextBox9.Text) = "" Then
            MsgBox("Please enter the Column name . . ")
            TextBox9.Focus()
            Exit Sub
        End If

        ' Val reads only a leading number, so "abc" gives 0 and is rejected; any value above 1
        ' passes, including fractions such as 3.7.
        If Val(Trim(TextBox6.Text)) <= 1 Then
            MsgBox("Please enter a valid number for Components. . ")
            TextBox6.Focus()
            Exit Sub
        End If

        ' The file name goes through pytext before it is placed inside quotes; the column name is
        ' used exactly as trimmed.
        Dim file = pytext(Trim(TextBox10.Text))
        Dim col = Trim(TextBox9.Text)
        ' CInt rounds to the nearest whole number with ties to even, so "3.7" becomes "4" and
        ' "2.5" becomes "2".
        Dim Comp = CStr(CInt(Val(Trim(TextBox6.Text))))
        Dim max_df
        ' An empty, zero, negative or non-numeric entry falls back to 0.9; otherwise the parsed
        ' number is written, e.g. "0.85 " becomes 0.85.
        If Val(TextBox8.Text) <= 0 Then
            max_df = "0.9"
        Else
            max_df = CStr(Val(TextBox8.Text))
        End If

        Dim min_df
        ' Uses the same fallback rule as max_df, with 0.1 as the default.
        If Val(TextBox7.Text) <= 0 Then
            min_df = "0.1"
        Else
            min_df = CStr(Val(TextBox7.Text))
        End If

        ' Imports go through addl rather than addc, so they end up in libtxt ahead of the body
        ' when the clipboard is built.
        addl("import pandas as pd")
        addl("from sklearn.feature_extraction.text import TfidfVectorizer")
        addl("from sklearn.decomposition import NMF")
        addl("import random")


        addc("#-----------------------------")
        addc("# Applying Non-Negative Matrix Factorization . . ")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 1 : Data Reading. .   ")
        addc("")

        addc("data = pd.read_csv('" & file & "')")
        addc("")
        addc("print(f'Data Shape is {data.shape}')")
        addc("")
        addc("print('-----------------------------')")
        addc("data.head()")
        addc("print('')")
        addc("print('')")
        addc("")
        addc("")

        addc("###############################")
        addc("# STEP 2 : Applying TFID Vectorizer Object. .   ")
        addc("")


        ' max_df drops words found in more than that share of documents and min_df drops rarer
        ' ones; English stop words are always removed.
        addc("TFModel = TfidfVectorizer(max_df=" & max_df & ", min_df=" & min_df & ", stop_words='english')")
        addc("")
        addc("DTM = TFModel.fit_transform(data['" & col & "'])")
        addc("")
        addc("print(f'The DTM shape is {DTM.shape}')")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("print('Some random words : ')")
        addc("")
        ' Prints ten words picked at random from the fitted vocabulary, with repeats possible, as
        ' a quick look at what the vectorizer kept.
        addc("for i in range(10):")
        addc("    random_word_id = random.randint(0,len(TFModel.get_feature_names()) - 1)")
        addc("    print(TFModel.get_feature_names()[random_word_id])")
        addc("")
        addc("")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("")
        addc("")

        addc("###############################")
        addc("# STEP 3 : Applying NMF Object. .   ")
        addc("")
        ' The fixed random_state makes the NMF start the same way each time, so reruns give the
        ' same topics.
        addc("NMFModel = NMF(n_components=" & Comp & ",random_state=42)")
        addc("NMFModel.fit(DTM)")
        addc("")
        addc("")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("print('')")
        addc("print('Showing most repeated words in each sector . . ')")
        addc("print('------------------------------------------------')")
        addc("print('')")
        addc("for index,topic in enumerate(NMFModel.components_):")
        addc("    print(f'Top 10 Words for Topic #{index}')")
        ' argsort()[-10:] takes the indices of the ten largest weights in ascending order, so each
        ' topic's strongest word is printed last.
        addc("    print([TFModel.get_feature_names()[i] for i in topic.argsort()[-10:]])")
        addc("    print('-----------------------------')")
        addc("")
        addc("")

        addc("###############################")
        addc("# STEP 4 : The Result. .   ")
        addc("")

        addc("Results = NMFModel.transform(DTM)")
        addc("")
        addc("print('Showing Results for first 10 Articles . . ')")
        addc("print('------------------------------------------------')")
        ' The generated loop needs at least ten rows in the data, or Results[i] raises an
        ' IndexError.
        addc("for i in range(10) : ")
        addc("    print(f'for Article Number {i+1} the result is {Results[i].round(2)}')")
        addc("")
        addc("")

        addc("###############################")
        addc("# STEP 5 : Making Result Column . .   ")
        addc("")
        ' Each row gets the topic with the largest weight, e.g. a row of [0.1, 0.7, 0.0] gets
        ' sector 1.
        addc("data['sector'] = Results.argmax(axis=1)")
        addc("")

        addc("data.head()")
        addc("")

    End Sub

    ''' <summary>
    ''' Rebuilds the clipboard on every edit of the code box: imports first, then the body, so a
    ''' paste gives a script in runnable order. The vbCrLf between them keeps the text non-empty
    ''' even when both boxes are empty, which Clipboard.SetText requires.
    ''' </summary>
    Private Sub codetxt_TextChanged(sender As Object, e As EventArgs) Handles codetxt.TextChanged
        Clipboard.Clear()
        Clipboard.SetText(libtxt.Text & vbCrLf & codetxt.Text)
    End Sub

    Private Sub deletecmd_Click(sender As Object, e As EventArgs) Handles deletecmd.Click
        ' The chosen libraries are emptied too, so addl writes the imports again.
        libtxt.Text = "# Import Libraries"
        codetxt.Text = "#----------------------------------------------------"
        Array.Clear(selectedlibraries, 0, selectedlibraries.Length)
    End Sub

    Private Sub detchk_CheckedChanged(sender As Object, e As EventArgs) Handles detchk.CheckedChanged
        okdetails = detchk.Checked
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing handlers and Dispose calls do not run.
    ''' </summary>
    Private Sub endcmd_Click(sender As Object, e As EventArgs) Handles endcmd.Click
        'close the program
        End
    End Sub

    Private Sub KRdropcmd_Click(sender As Object, e As EventArgs) Handles KRdropcmd.Click
        ' The ratio must lie in the range (0, 1]: 0, negatives and non-numeric text are rejected,
        ' and 1 is accepted.
        If Val(KRratiotxt.Text) <= 0 Or Val(KRratiotxt.Text) > 1 Then
            MsgBox("Please enter a number between 0 & 1 in the Ratio . . ")
            KRratiotxt.Focus()
            Exit Sub
        End If

        KRendcmd.Enabled = True
        addc("        keras.layers.Dropout(" & Val(KRratiotxt.Text) & "),")

    End Sub

    Private Sub ConvCmd_Click(sender As Object, e As EventArgs) Handles ConvCmd.Click
        Dim cpadding As String
        Dim cAct As String

        ' Only an exact zero is rejected here, and Val("abc") gives 0, so negative numbers still
        ' pass. The checks run in this order: filters, both kernel sizes, the input shape (first
        ' layer only), then both strides.
        If Val(ConvFiltersTxt.Text) = 0 Then
            MsgBox("Please Set Filters Number ")
            ConvFiltersTxt.Focus()
            Exit Sub
        End If

        If Val(ConvKernelTxt1.Text) = 0 Then
            MsgBox("Please Set Kernel Size ")
            ConvKernelTxt1.Focus()
            Exit Sub
        End If

        If Val(ConvKernelTxt2.Text) = 0 Then
            MsgBox("Please Set Kernel Size ")
            ConvKernelTxt2.Focus()
            Exit Sub
        End If

        If ConvInputBool = False Then

            If Val(ConvInput1.Text) = 0 Then
                MsgBox("Please Set Input Number ")
                ConvInput1.Focus()
                Exit Sub
            End If
            If Val(ConvInput2.Text) = 0 Then
                MsgBox("Please Set Input Number ")
                ConvInput2.Focus()
                Exit Sub
            End If
            If Val(ConvInput3.Text) = 0 Then
                MsgBox("Please Set Input Number ")
                ConvInput3.Focus()
                Exit Sub
            End If

        End If

        If Val(ConvStride1.Text) = 0 Then
            MsgBox("Please Set Input Number ")
            ConvStride1.Focus()
            Exit Sub
        End If

        If Val(ConvStride2.Text) = 0 Then
            MsgBox("Please Set Input Number ")
            ConvStride2.Focus()
            Exit Sub
        End If


        ' The padding is written in upper case as 'SAME' or 'VALID'.
        If ConvPaddingCheck.Checked Then
            cpadding = "SAME"
        Else
            cpadding = "VALID"
        End If

        ' If several options are checked, the later test wins; if none is, cAct stays Nothing and
        ' is written as an empty string.
        If ConvReluOP.Checked Then cAct = "relu"
        If ConvLinearOP.Checked Then cAct = "linear"
        If ConvSigmoidOP.Checked Then cAct = "sigmoid"
        If ConvTanhOP.Checked Then cAct = "tanh"

        ' Val drops any trailing text, so a kernel entry of "3x" is written as 3.
        addc("        keras.layers.Conv2D(filters = " & Val(ConvFiltersTxt.Text) & ", kernel_size = (" & Val(ConvKernelTxt1.Text) & "," & Val(ConvKernelTxt2.Text) & "),")
        addc("                            strides = (" & Val(ConvStride1.Text) & "," & Val(ConvStride2.Text) & "), padding = '" & cpadding & "' ,")

        ' Only the first Conv2D line declares input_shape, since it opens the model; later Conv2D
        ' lines write only the activation.
        If ConvInputBool = False Then
            addc("                            input_shape = (" & Val(ConvInput1.Text) & "," & Val(ConvInput2.Text) & "," & Val(ConvInput3.Text) & "), activation = '" & cAct & "' ),")
            ConvInputBool = True

            ConvInput1.Enabled = False
            ConvInput2.Enabled = False
            ConvInput3.Enabled = False
        Else
            addc("                            activation = '" & cAct & "' ),")
        End If


    End Sub

    ''' <summary>
    ''' Takes no input, so it appends its line on every click.
    ''' </summary>
    Private Sub ConvBatchCmd_Click(sender As Object, e As EventArgs) Handles ConvBatchCmd.Click
        addc("        keras.layers.BatchNormalization(),")
    End Sub

    ''' <summary>
    ''' Checks both pool sizes and then both strides, rejecting zero or non-numeric entries.
    ''' </summary>
    Private Sub MaxPoolCmd_Click(sender As Object, e As EventArgs) Handles MaxPoolCmd.Click

        If Val(MaxPoolSize1.Text) = 0 Then
            MsgBox("Please Set MaxPool Size ")
            MaxPoolSize1.Focus()
            Exit Sub
        End If

        If Val(MaxPoolSize2.Text) = 0 Then
            MsgBox("Please Set MaxPool Size ")
            MaxPoolSize2.Focus()
            Exit Sub
        End If

        If Val(MaxPoolStride1.Text) = 0 Then
            MsgBox("Please Set MaxPool Stride ")
            MaxPoolStride1.Focus()
            Exit Sub
        End If

        If Val(MaxPoolStride2.Text) = 0 Then
            MsgBox("Please Set MaxPool Stride ")
            MaxPoolStride2.Focus()
            Exit Sub
        End If

        addc("        keras.layers.MaxPooling2D(pool_size = (" & Val(MaxPoolSize1.Text) & "," & Val(MaxPoolSize2.Text) & "), strides = (" & Val(MaxPoolStride1.Text) & "," & Val(MaxPoolStride2.Text) & ")),")


    End Sub

    Private Sub EmbeddingCmd_Click(sender As Object, e As EventArgs) Handles EmbeddingCmd.Click

        If Val(EmbeddingInputTXT.Text) = 0 Then
            MsgBox("Please Set Embedding Input ")
            EmbeddingInputTXT.Focus()
            Exit Sub
        End If

        If Val(EmbeddingOutputTXT.Text) = 0 Then
            MsgBox("Please Set Embedding Output ")
            EmbeddingOutputTXT.Focus()
            Exit Sub
        End If

        ' Both dimensions go through Val, but input_length on the last line is copied as trimmed
        ' text.
        addc("        keras.layers.Embedding(input_dim = " & Val(EmbeddingInputTXT.Text) & ", output_dim = " & Val(EmbeddingOutputTXT.Text) & ",")
        addc("                               embeddings_initializer = 'uniform',embeddings_regularizer = None,")
        addc("                               activity_regularizer = None,embeddings_constraint = None,")
        addc("                               mask_zero = False,input_length = " & Trim(EmbeddingLengthTXT.Text) & "),")

        KRendcmd.Enabled = True

    End Sub

    Private Sub SimpleRNNCmd_Click(sender As Object, e As EventArgs) Handles SimpleRNNCmd.Click
        If Val(RNNUnitsTxt.Text) = 0 Then
            MsgBox("Please Set Units Number ")
            RNNUnitsTxt.Focus()
            Exit Sub
        End If

        ' The activation comes from EmbeddingList's text. The units box, and this activation
        ' source, are shared by the SimpleRNN, LSTM and GRU handlers.
        addc("        keras.layers.SimpleRNN(units = " & Val(RNNUnitsTxt.Text) & ", activation = '" & EmbeddingList.Text & "',kernel_initializer = 'glorot_uniform',use_bias = True,recurrent_initializer = 'orthogonal'),")


        KRendcmd.Enabled = True

    End Sub

    Private Sub LSTMCmd_Click(sender As Object, e As EventArgs) Handles LSTMCmd.Click
        If Val(RNNUnitsTxt.Text) = 0 Then
            MsgBox("Please Set Units Number ")
            RNNUnitsTxt.Focus()
            Exit Sub
        End If

        addc("        keras.layers.LSTM(units = " & Val(RNNUnitsTxt.Text) & ", activation = '" & EmbeddingList.Text & "',kernel_initializer = 'glorot_uniform',use_bias = True,recurrent_initializer = 'orthogonal'),")


        KRendcmd.Enabled = True
    End Sub

    Private Sub GRUCmd_Click(sender As Object, e As EventArgs) Handles GRUCmd.Click
        If Val(RNNUnitsTxt.Text) = 0 Then
            MsgBox("Please Set Units Number ")
            RNNUnitsTxt.Focus()
            Exit Sub
        End If

        addc("        keras.layers.GRU(units = " & Val(RNNUnitsTxt.Text) & ", activation = '" & EmbeddingList.Text & "',kernel_initializer = 'glorot_uniform',use_bias = True,recurrent_initializer = 'orthogonal'),")


        KRendcmd.Enabled = True
    End Sub


    ''' <summary>
    ''' Unlike the Dropout handler, this only rejects zero, so values above 1 or below 0 are written
    ''' unchanged.
    ''' </summary>
    Private Sub RNNDropOutCmd_Click(sender As Object, e As EventArgs) Handles RNNDropOutCmd.Click

        If Val(RNNDropOutTxt.Text) = 0 Then
            MsgBox("Please Set DropOut Ratio ")
            RNNDropOutTxt.Focus()
            Exit Sub
        End If

        addc("        keras.layers.SpatialDropout1D(" & Val(RNNDropOutTxt.Text) & "),")
    End Sub

    ''' <summary>
    ''' Previews the window as the WinForms form TForm, using the full width and height, without
    ''' writing any Python.
    ''' </summary>
    Private Sub TKFormCmd_Click(sender As Object, e As EventArgs) Handles TKFormCmd.Click

        If Val(TKFormWTXT.Text) = 0 Then
            MsgBox("Please enter Width . .")
            TKFormWTXT.Focus()
            Exit Sub
        End If

        If Val(TKFormHTXT.Text) = 0 Then
            MsgBox("Please enter Height . .")
            TKFormHTXT.Focus()
            Exit Sub
        End If

        If Trim(TKFormTitleTxt.Text) = "" Then
            MsgBox("Please enter Title . .")
            TKFormTitleTxt.Focus()
            Exit Sub
        End If

        TForm.Width = Val(TKFormWTXT.Text)
        TForm.Height = Val(TKFormHTXT.Text)

        ' Unchecking the box later leaves TForm's start position as it was last set.
        If TKFormCHK.Checked Then
            TForm.StartPosition = FormStartPosition.CenterScreen
        End If
        TForm.Text = TKFormTitleTxt.Text

        TForm.Show()

    End Sub

    ''' <summary>
    ''' Starts a new Tkinter window: it resets the widget list to the single parent "master", writes
    ''' the import and the window setup, then locks the form settings and opens the widget groups.
    ''' </summary>
    Private Sub TKFormAdd_Click(sender As Object, e As EventArgs) Handles TKFormAdd.Click

        If Val(TKFormWTXT.Text) = 0 Then
            MsgBox("Please enter Width . .")
            TKFormWTXT.Focus()
            Exit Sub
        End If

        If Val(TKFormHTXT.Text) = 0 Then
            MsgBox("Please enter Height . .")
            TKFormHTXT.Focus()
            Exit Sub
        End If

        If Trim(TKFormTitleTxt.Text) = "" Then
            MsgBox("Please enter Title . .")
            TKFormTitleTxt.Focus()
            Exit Sub
        End If

        TKItemsLst.Items.Clear()
        TKItemsLst.Items.Add("master")
        TKItemsLst.SelectedIndex = 0

        addl("import tkinter as t")
        addc("")

        addc("ThisWidth = " & Val(TKFormWTXT.Text))
        ' The written height is 95% of the typed value, rounded down to a whole number, so 600
        ' becomes 570. The preview form uses the full value.
        addc("ThisHeight = " & Int(Val(TKFormHTXT.Text) * 0.95))
        addc("")

        addc("master = t.Tk()")
        addc("")
        ' Centering measures the real frame: the side border (rootx - x) is added twice to the
        ' width, and the title bar plus one border to the height. For example, an 800-pixel width
        ' with 8-pixel borders gives win_width 816, so on a 1920-pixel screen x = 960 - 408 = 552.
        If TKFormCHK.Checked Then
            addc("master.geometry(f'{ThisWidth}x{ThisHeight}')")
            addc("master.update_idletasks()")
            addc("win_width = master.winfo_width() + 2 * (master.winfo_rootx() - master.winfo_x())")
            addc("win_height = master.winfo_height() + (master.winfo_rooty() - master.winfo_y()) + (master.winfo_rootx() - master.winfo_x())")
            addc("master.geometry(f'{master.winfo_width()}x{master.winfo_height()}+{master.winfo_screenwidth()//2-win_width//2}+{master.winfo_screenheight()//2-win_height//2}')")

        Else
            ' Without centering, the window is placed at a fixed offset of 100, 100 from the
            ' screen's top-left corner.
            addc("master.geometry(f'{ThisWidth}x{ThisHeight}+{100}+{100}')")

        End If

        ' Disabling the form settings keeps the sizes already written from changing while widgets
        ' are added to master.
        GroupBox61.Enabled = False
        ShowTKItems()

    End Sub

    ''' <summary>
    ''' Makes the widget-building groups usable; it is called once the master window code has been
    ''' written.
    ''' </summary>
    Sub ShowTKItems()
        GroupBox60.Enabled = True
        GroupBox66.Enabled = True
    End Sub

    ''' <summary>
    ''' Selecting everything on focus lets a new value replace the old one instead of being inserted
    ''' into it. The same holds for the other GotFocus handlers below.
    ''' </summary>
    Private Sub TKFormWTXT_GotFocus(sender As Object, e As EventArgs) Handles TKFormWTXT.GotFocus
        TKFormWTXT.SelectAll()
    End Sub

    Private Sub TKFormHTXT_GotFocus(sender As Object, e As EventArgs) Handles TKFormHTXT.GotFocus
        TKFormHTXT.SelectAll()
    End Sub

    Private Sub TKFormTitleTxt_GotFocus(sender As Object, e As EventArgs) Handles TKFormTitleTxt.GotFocus
        TKFormTitleTxt.SelectAll()
    End Sub

    Private Sub TKWTXT_GotFocus(sender As Object, e As EventArgs) Handles TKWTXT.GotFocus
        TKWTXT.SelectAll()
    End Sub

    Private Sub TKHTXT_GotFocus(sender As Object, e As EventArgs) Handles TKHTXT.GotFocus
        TKHTXT.SelectAll()
    End Sub

    Private Sub TKXTXT_GotFocus(sender As Object, e As EventArgs) Handles TKXTXT.GotFocus
        TKXTXT.SelectAll()
    End Sub

    Private Sub TKYTXT_GotFocus(sender As Object, e As EventArgs) Handles TKYTXT.GotFocus
        TKYTXT.SelectAll()
    End Sub

    Private Sub TKNameTXT_GotFocus(sender As Object, e As EventArgs) Handles TKNameTXT.GotFocus
        TKNameTXT.SelectAll()
    End Sub

    ''' <summary>
    ''' The generated lines refer to master, so they only make sense after TKFormAdd_Click. The
    ''' title is read from the box at this point, not when the window was added.
    ''' </summary>
    Private Sub TKFinishCmd_Click(sender As Object, e As EventArgs) Handles TKFinishCmd.Click
        addc("")
        addc("master.title('" & pytext(Trim(TKFormTitleTxt.Text)) & "')")
        addc("master.deiconify()")
        addc("master.focus()")
        addc("master.mainloop()")
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when the option is set and when it is cleared. The numbers are
    ''' converted to text on assignment, and this is the only preset that also sets the height.
    ''' </summary>
    Private Sub TKImageO_CheckedChanged(sender As Object, e As EventArgs) Handles TKImageO.CheckedChanged
        TKNameTXT.Text = "Image"
        TKWTXT.Text = 300
        TKHTXT.Text = 300
    End Sub

    ''' <summary>
    ''' The Option, Check and ComboBox presets change the width only (100, 100 and 250); the other
    ''' presets change just the name.
    ''' </summary>
    Private Sub TKOptionO_CheckedChanged(sender As Object, e As EventArgs) Handles TKOptionO.CheckedChanged
        TKNameTXT.Text = "Option"
        TKWTXT.Text = 100

    End Sub

    Private Sub TKCheckO_CheckedChanged(sender As Object, e As EventArgs) Handles TKCheckO.CheckedChanged
        TKNameTXT.Text = "Check"
        TKWTXT.Text = 100

    End Sub

    Private Sub TKFrameO_CheckedChanged(sender As Object, e As EventArgs) Handles TKFrameO.CheckedChanged
        TKNameTXT.Text = "Frame"

    End Sub

    Private Sub TKButO_CheckedChanged(sender As Object, e As EventArgs) Handles TKButO.CheckedChanged
        TKNameTXT.Text = "Button"

    End Sub

    Private Sub TKLabO_CheckedChanged(sender As Object, e As EventArgs) Handles TKLabO.CheckedChanged
        TKNameTXT.Text = "Label"

    End Sub

    Private Sub TKScrollO_CheckedChanged(sender As Object, e As EventArgs) Handles TKScrollO.CheckedChanged
        TKNameTXT.Text = "Scroll"


    End Sub

    Private Sub TKTexO_CheckedChanged(sender As Object, e As EventArgs) Handles TKTexO.CheckedChanged
        TKNameTXT.Text = "TextBox"

    End Sub

    Private Sub TKListO_CheckedChanged(sender As Object, e As EventArgs) Handles TKListO.CheckedChanged
        TKNameTXT.Text = "ListBox"

    End Sub

    Private Sub TKComboO_CheckedChanged(sender As Object, e As EventArgs) Handles TKComboO.CheckedChanged
        TKNameTXT.Text = "ComboBox"
        TKWTXT.Text = 250

    End Sub


End Class
