''' <summary>
''' The NLP tab (Read, Search, Token), the Tools and the topic models.
''' </summary>
Public Class NLPTests

    <Fact>
    Sub Read_writes_reads_and_reads_a_pdf()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' An empty file name stops the write with a message, and that is the only message
                ' expected afterwards.
                m.nlpr_filetxt.Text = ""
                Click(m.nlpr_writecmd)
                m.nlpr_filetxt.Text = "notes"
                ' Two lines separated by a line feed, the second padded with spaces. Each line is
                ' written on its own with a leading '\n' and its padding trimmed, so ' second line
                ' ' becomes 'second line'.
                m.nlpr_texttxt.Text = "first line" & vbLf & " second line "
                ' With the write option ticked, the file is opened in 'w+' mode, and '.txt' is
                ' added to the name for both writing and reading.
                m.nlpr_write.Checked = True
                Click(m.nlpr_writecmd)
                Click(m.nlp_readcmd)
                m.nlpr_pdftexttxt.Text = "book.pdf"
                Click(m.nlpr_readpdfcmd)
            End Sub)
        Assert.Equal({"Please write the file Name . . "}, Messages)
        Assert.Contains("this_file = open('notes.txt','w+')" & vbCrLf & "this_file.write('\nfirst line')" & vbCrLf & "this_file.write('\nsecond line')", Code)
        Assert.Contains("with open('notes.txt','r') as txt :", Code)
        Assert.Contains("import PyPDF2", Libs)
        Assert.Contains("pdf_file = open('book.pdf','rb')", Code)

        ' Backslashes and apostrophes in a path or a text are escaped in the Python strings.
        Run(Sub()
                m.nlpr_filetxt.Text = "C:\docs\notes"
                m.nlpr_texttxt.Text = "it's C:\temp"
                Click(m.nlpr_writecmd)
                Click(m.nlp_readcmd)
                m.nlpr_pdftexttxt.Text = "C:\books\book.pdf"
                Click(m.nlpr_readpdfcmd)
            End Sub)
        ' This run has no NewScript, so these lines sit in the script after the earlier ones.
        Assert.Contains("this_file = open('C:\\docs\\notes.txt','w+')" & vbCrLf & "this_file.write('\nit\'s C:\\temp')", Code)
        Assert.Contains("with open('C:\\docs\\notes.txt','r') as txt :", Code)
        Assert.Contains("pdf_file = open('C:\\books\\book.pdf','rb')", Code)
    End Sub

    <Fact>
    Sub Search_finds_a_word_and_a_built_pattern()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.nlps_word.Text = "data"
                Click(m.Button108)
                ' Button115 empties the pattern being built, as the last check confirms, so the
                ' building starts from nothing.
                Click(m.Button115)
                m.nlps_digit.Text = "3"
                ' A digit count of 3 adds \d{3}.
                Click(m.Button107)
                m.nlps_alpha.Text = "1"
                ' An alpha count of 1 adds \w with no braces.
                Click(m.Button109)
                m.nlps_alpha.Text = "0"
                ' A count of 0 is refused with a message and adds nothing, so the pattern stays
                ' \d{3}\w.
                Click(m.Button109)
                m.nlps_inv.Checked = False
                ' With nlps_inv unchecked, Button106 passes the built pattern to re.findall as a
                ' raw string.
                Click(m.Button106)
            End Sub)
        Assert.Contains("matches = re.findall('data',my_text)", Code)
        Assert.Equal({"Please Specify a valid Number . . "}, Messages)
        Assert.Contains("matches = re.findall(r'\d{3}\w',my_text)", Code)
        Run(Sub() Click(m.Button115))
        Assert.Equal("", m.nlps_pattern.Text)
    End Sub

    <Fact>
    Sub Token_step_writes_the_ticked_details_and_needs_one()
        Dim m = UI.Main
        Dim boxes = {m.CheckBox1, m.CheckBox2, m.CheckBox3, m.CheckBox4, m.CheckBox5, m.CheckBox6, m.CheckBox7, m.CheckBox8}
        Run(Sub()
                NewScript()
                For Each b In boxes
                    b.Checked = False
                Next
                ' With none of the eight boxes ticked, the click shows a message and writes no
                ' my_doc loop.
                Click(m.Button116)
                Assert.Equal({"Please Select at least one item . . "}, Messages)
                Assert.DoesNotContain("my_doc", Code)
                m.CheckBox2.Checked = True
                ' CheckBox2 alone writes only the POS line; the lines for unticked boxes, such as
                ' the word line, are left out.
                Click(m.Button116)
            End Sub)
        Assert.Contains("nlp = spacy.load('en_core_web_sm')", Libs)
        Assert.Contains("for token in my_doc : " & vbCrLf & "    print(f'The POS  is       :   {token.pos_}", Code)
        Assert.DoesNotContain("The word is", Code)
    End Sub

    <Fact>
    Sub Count_vectorizer_reads_the_data_it_loaded()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button124)
            End Sub)
        Assert.Contains("from sklearn.feature_extraction.text import TfidfVectorizer", Libs)
        ' The column names are written as '***' placeholders, and the frame is named data, not df.
        Assert.Contains("X = data['***']" & vbCrLf & "y = data['***']", Code)
        Assert.DoesNotContain("df[", Code)
    End Sub

    <Fact>
    Sub NMF_and_LDA_pick_random_words_inside_the_vocabulary()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.TextBox10.Text = "reviews.csv"
                m.TextBox9.Text = "text"
                m.TextBox6.Text = "5"
                ' TextBox6 at 5 becomes n_components=5 in the NMF model.
                Click(m.Button128)
                m.TextBox2.Text = "C:\data\news.csv"
                m.TextBox3.Text = "body"
                m.TextBox5.Text = "1"
                ' A component count of 1 is refused with a message and 4 is then accepted; the
                ' backslashes in the path are doubled inside read_csv.
                Click(m.Button129)
                Assert.Equal({"Please enter a valid number for Components. . "}, Messages)
                m.TextBox5.Text = "4"
                Click(m.Button129)
            End Sub)
        Assert.Contains("NMFModel = NMF(n_components=5,random_state=42)", Code)
        ' random.randint includes both ends, so the upper bound is the vocabulary size minus one.
        ' With 100 feature names, for example, the id falls between 0 and 99.
        Assert.Contains("random_word_id = random.randint(0,len(TFModel.get_feature_names()) - 1)", Code)
        Assert.Contains("data = pd.read_csv('C:\\data\\news.csv')", Code)
        Assert.Contains("LDAModel = LatentDirichletAllocation(n_components=4,random_state=42)", Code)
        Assert.Contains("random_word_id = random.randint(0,len(CVModel.get_feature_names()) - 1)", Code)
    End Sub
End Class
