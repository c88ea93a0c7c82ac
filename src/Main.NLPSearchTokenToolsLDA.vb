' Generates ready-to-edit Python scripts for text processing: each Click handler checks its own
' form inputs, shows a MsgBox and stops when a required one is missing, and otherwise emits a
' fixed block of Python lines. Setup lines such as imports, model loading and matcher creation are
' passed to addl, and body lines are passed to addc, in the order they are emitted. The regex tool
' works in two stages: three handlers append pieces to the nlps_pattern box, and a fourth wraps
' that text into re.findall and re.finditer calls. The spaCy handlers use checkboxes to pick which
' print lines go into each loop body. The LDA handler substitutes the file, column, topic count
' and document-frequency limits typed into its text boxes.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' nlps_pattern holds the regex being assembled: Button112, Button113 and Button114 each trim
    ''' it and append one piece, and Button106 reads it to emit the search script.
    ''' </summary>
    Friend WithEvents nlps_pattern As TextBox
    Friend WithEvents nlps_symbol As TextBox
    Friend WithEvents nlps_notspace As TextBox
    Friend WithEvents nlps_notalpha As TextBox
    ''' <summary>
    ''' When checked, Button106 places the pattern text inside a negated character class instead of
    ''' using it as is.
    ''' </summary>
    Friend WithEvents nlps_inv As CheckBox
    ''' <summary>
    ''' CheckBox1 to CheckBox8 choose the per-token fields for Button116, CheckBox9 and CheckBox10
    ''' the sentence fields for Button117, CheckBox11 to CheckBox13 the entity fields, CheckBox14 to
    ''' CheckBox16 the chunk fields, and CheckBox17 and CheckBox18 the displacy views.
    ''' </summary>
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents CheckBox7 As CheckBox
    Friend WithEvents CheckBox8 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox9 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents CheckBox13 As CheckBox
    Friend WithEvents CheckBox11 As CheckBox
    Friend WithEvents CheckBox12 As CheckBox
    Friend WithEvents CheckBox14 As CheckBox
    Friend WithEvents CheckBox15 As CheckBox
    Friend WithEvents CheckBox16 As CheckBox
    Friend WithEvents CheckBox17 As CheckBox
    Friend WithEvents CheckBox18 As CheckBox
    ''' <summary>
    ''' These text boxes feed Button129: TextBox2 is the CSV file name, TextBox3 the text column,
    ''' TextBox5 the topic count, TextBox1 max_df and TextBox4 min_df.
    ''' </summary>
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox1 As TextBox

    ''' <summary>
    ''' Appends a run of non-word characters to the pattern, with nlps_notalpha giving the run
    ''' length.
    ''' </summary>
    Private Sub Button114_Click(sender As Object, e As EventArgs) Handles Button114.Click
        ' Val reads the leading number and yields 0 for empty or non-numeric text, so those inputs
        ' are rejected here along with negatives.
        If Val(nlps_notalpha.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_notalpha.Focus()
            Exit Sub
        End If

        ' A count of exactly 1 needs no quantifier. Any other count is rounded by CInt, and Str's
        ' leading space is trimmed, so "3" appends \W{3} and "2.6" also appends \W{3}.
        If Val(nlps_notalpha.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) + "\W"
        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) + "\W{" + Trim(Str(CInt(Val(nlps_notalpha.Text)))) + "}"
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Button114 but for non-whitespace characters: "1" appends \S and "4" appends
    ''' \S{4}.
    ''' </summary>
    Private Sub Button113_Click(sender As Object, e As EventArgs) Handles Button113.Click
        If Val(nlps_notspace.Text) <= 0 Then
            MsgBox("Please Specify a valid Number . . ")
            nlps_notspace.Focus()
            Exit Sub
        End If

        If Val(nlps_notspace.Text) = 1 Then
            nlps_pattern.Text = Trim(nlps_pattern.Text) + "\S"
        Else
            nlps_pattern.Text = Trim(nlps_pattern.Text) + "\S{" + Trim(Str(CInt(Val(nlps_notspace.Text)))) + "}"
        End If
    End Sub

    Private Sub Button112_Click(sender As Object, e As EventArgs) Handles Button112.Click
        ' Trim catches empty or blank input, but Len is taken on the untrimmed text, so a symbol
        ' typed with a surrounding space, such as " a", is also rejected.
        If Trim(nlps_symbol.Text) = "" Or Len(nlps_symbol.Text) > 1 Then
            MsgBox("Please Specify one symbol . . ")
            nlps_symbol.Focus()
            Exit Sub
        End If

        ' The symbol is appended unescaped, so a regex metacharacter such as . or + keeps its
        ' special meaning in the pattern.
        nlps_pattern.Text = Trim(nlps_pattern.Text) + Trim(nlps_symbol.Text)
    End Sub

    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click
        If Trim(nlps_pattern.Text) = "" Then
            MsgBox("Please Specify the Patter. . ")
            Exit Sub
        End If

        ' The same pattern literal is used twice below: once to count matches with findall and
        ' once to list each match's span with finditer.
        Dim pattern
        If nlps_inv.Checked = True Then
            ' With the invert box checked, the whole pattern text becomes the members of a negated
            ' character class: a pattern of ab yields r'[^ab]', which matches any single character
            ' other than a or b.
            pattern = "r'[^" + Trim(nlps_pattern.Text) + "]'"
        Else
            pattern = "r'" + Trim(nlps_pattern.Text) + "'"
        End If

        ' Only the import goes to addl; the search code and the placeholder text variable go to
        ' addc.
        addl("import re")
        addc("#-----------------------------")
        addc("# Pattern Search . ")
        addc("")
        addc("# Please Define your text first . . ")
        addc("my_text = 'HERE YOU CAN WRITE YOUR TEXT . . . '")
        addc("")
        addc("matches = re.findall(" & pattern & ",my_text)")
        addc("")
        addc("print('the word appeaed {} times'.format(len(matches)))")
        addc("")
        addc("print('')")
        addc("")
        addc("print('The Words are : ')")
        addc("for match in re.finditer(" & pattern & ",my_text) : ")
        addc("    print(match.span())")
    End Sub

    Private Sub Button116_Click(sender As Object, e As EventArgs) Handles Button116.Click
        ' At least one of the eight token fields must be chosen, otherwise the loop would print
        ' nothing but separators.
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False And CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then
            MsgBox("Please Select at least one item . . ")
        Else
            addl("import spacy")
            addl("nlp = spacy.load('en_core_web_sm')")
            addc("#-----------------------------")
            addc("# Showing Tokenization . . ")
            addc("")
            addc("# Please Define your text first . . ")
            addc("my_doc = nlp(u'HERE YOU CAN WRITE YOUR TEXT . . . ')")
            addc("")
            ' Each selected field becomes one indented line in the loop body, and they are emitted
            ' in the order 1, 2, 3, 7, 8, 6, 4, 5 rather than by box number.
            addc("for token in my_doc : ")
            If CheckBox1.Checked = True Then addc("    print(f'The word is       :   {token.text}')")
            If CheckBox2.Checked = True Then addc("    print(f'The POS  is       :   {token.pos_}         , and it means  : {spacy.explain(token.pos_)}')")
            If CheckBox3.Checked = True Then addc("    print(f'The dep  is       :   {token.dep_}         , and it means  : {spacy.explain(token.dep_)}')")
            If CheckBox7.Checked = True Then addc("    print(f'The Tag  is       :   {token.tag_}         , and it means  : {spacy.explain(token.tag_)}')")
            If CheckBox8.Checked = True Then addc("    print(f'The root  is      :   {token.lemma_}')")
            If CheckBox6.Checked = True Then addc("    print(f'The Shape is      :   {token.shape_}')")
            If CheckBox4.Checked = True Then addc("    print(f'The Alpha Case is :   {token.is_alpha}')")
            If CheckBox5.Checked = True Then addc("    print(f'The Stop Case is  :   {token.is_stop}')")
            ' The separator is emitted unconditionally, so every token's block ends with a dashed
            ' line.
            addc("    print('----------------------------------------')")
        End If
    End Sub

    Private Sub Button117_Click(sender As Object, e As EventArgs) Handles Button117.Click
        ' With both sentence fields unchecked there is nothing to print, so the handler stops
        ' before emitting any line.
        If CheckBox10.Checked = False And CheckBox9.Checked = False Then
            MsgBox("Please Select at least one item . . ")
            Exit Sub
        Else
            addl("import spacy")
            addl("nlp = spacy.load('en_core_web_sm')")
            addc("#-----------------------------")
            addc("# Showing Sentences . . ")
            addc("")
            addc("# Please Define your text first . . ")
            addc("my_doc = nlp(u'HERE YOU CAN WRITE YOUR TEXT . . . ')")
            addc("")
            ' CheckBox10 prints the sentence text, and CheckBox9 prints its start and end token
            ' offsets within the doc.
            addc("for sent in my_doc.sents : ")
            If CheckBox10.Checked = True Then addc("    print(f'The Sentence is       :   {sent}')")
            If CheckBox9.Checked = True Then addc("    print(f'It starts at          :   {sent.start}    and ends at   : {sent.end}')")
            addc("    print('----------------------------------------')")

        End If
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs) Handles Button118.Click
        If CheckBox11.Checked = False And CheckBox12.Checked = False And CheckBox13.Checked = False Then
            MsgBox("Please Select at least one item . . ")
            Exit Sub
        Else
            addl("import spacy")
            addl("nlp = spacy.load('en_core_web_sm')")
            addc("#-----------------------------")
            addc("# Showing Entities . . ")
            addc("")
            addc("# Please Define your text first . . ")
            addc("my_doc = nlp(u'HERE YOU CAN WRITE YOUR TEXT . . . ')")
            addc("")
            ' The entity count is printed once before the loop, whichever fields are checked.
            addc("print(f'we have {len(my_doc.ents)} entities')")
            addc("")
            addc("print('')")
            addc("")
            ' CheckBox12 gives the entity text, CheckBox11 its label with spacy.explain's
            ' description, and CheckBox13 its token span.
            addc("for ent in my_doc.ents : ")
            If CheckBox12.Checked = True Then addc("    print(f'The Entity is         :   {ent.text}')")
            If CheckBox11.Checked = True Then addc("    print(f'The Label is          :   {ent.label_}     , and it means  : {spacy.explain(ent.label_)}')")
            If CheckBox13.Checked = True Then addc("    print(f'It starts at          :   {ent.start}    and ends at   : {ent.end}')")
            addc("    print('----------------------------------------')")
        End If
    End Sub

    Private Sub Button119_Click(sender As Object, e As EventArgs) Handles Button119.Click
        If CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False Then
            MsgBox("Please Select at least one item . . ")
            Exit Sub
        Else
            addl("import spacy")
            addl("nlp = spacy.load('en_core_web_sm')")
            addc("#-----------------------------")
            addc("# Showing Chunks . . ")
            addc("")
            addc("# Please Define your text first . . ")
            addc("my_doc = nlp(u'HERE YOU CAN WRITE YOUR TEXT . . . ')")
            addc("")
            ' noun_chunks yields chunks lazily, so they are collected into a list for len, and the
            ' property is accessed again for the loop.
            addc("print(f'we have {len(list(my_doc.noun_chunks))} Chunks')")
            addc("")
            addc("print('')")
            addc("")
            ' CheckBox16 prints the chunk text, CheckBox15 its label, and CheckBox14 its token
            ' span.
            addc("for chunk in my_doc.noun_chunks : ")
            If CheckBox16.Checked = True Then addc("    print(f'The Chunk is         :   {chunk.text}')")
            If CheckBox15.Checked = True Then addc("    print(f'The Label is          :   {chunk.label_}     , and it means  : {spacy.explain(chunk.label_)}')")
            If CheckBox14.Checked = True Then addc("    print(f'It starts at          :   {chunk.start}    and ends at   : {chunk.end}')")
            addc("    print('----------------------------------------')")

        End If
    End Sub

    Private Sub Button120_Click(sender As Object, e As EventArgs) Handles Button120.Click
        If CheckBox17.Checked = False And CheckBox18.Checked = False Then
            MsgBox("Please Select at least one item . . ")
            Exit Sub
        Else
            addl("import spacy")
            addl("from spacy import displacy")
            addl("nlp = spacy.load('en_core_web_sm')")
            addc("#-----------------------------")
            addc("# Showing Displacies . . ")
            addc("")
            addc("# Please Define your text first . . ")
            addc("my_doc = nlp(u'HERE YOU CAN WRITE YOUR TEXT . . . ')")
            addc("")
            addc("print('')")
            addc("")
            ' CheckBox18 adds the entity view and CheckBox17 the dependency view, and jupyter=True
            ' renders them inline in a notebook. The dashed separator is printed even when only
            ' one view is selected.
            If CheckBox18.Checked = True Then addc("displacy.render(my_doc, style ='ent', jupyter=True)")
            addc("print('---------------------------------------------')")
            ' The distance option sets the spacing between words in the dependency arc drawing.
            If CheckBox17.Checked = True Then addc("displacy.render(my_doc, style ='dep', jupyter=True, options={'distance':80})")


        End If
    End Sub

    Private Sub Button121_Click(sender As Object, e As EventArgs) Handles Button121.Click
        ' Needs no inputs; emits a token Matcher template with three patterns: one lowercase word,
        ' two consecutive words, and two words around a punctuation token.
        addl("import spacy")
        addl("from spacy.matcher import Matcher")
        addl("nlp = spacy.load('en_core_web_sm')")
        addl("matcher = Matcher(nlp.vocab)")
        addc("#-----------------------------")
        addc("# Applying Matches. . ")
        addc("")
        addc("# Please Define your text first . . ")
        ' The asterisks, and the equals signs below, are placeholders for the user to replace with
        ' words and a match label in the generated script.
        addc("pattern1 = [{'LOWER': '******'}]")
        addc("pattern2 = [{'LOWER': '******'}, {'LOWER': '******'}]")
        addc("pattern3 = [{'LOWER': '******'}, {'IS_PUNCT': True}, {'LOWER': '******'}]")
        addc("")
        ' All three patterns are registered under one label with None as the callback, so a hit on
        ' any of them carries the same match_id.
        addc("matcher.add('==========', None, pattern1, pattern2, pattern3)")
        addc("")
        addc("# Write the Phrase ")
        addc("")
        addc("my_doc = nlp(u'HERE YOU CAN WRITE THE MAIN PHRASE . . ')")
        addc("")
        addc("found_matches = matcher(my_doc )")
        addc("")
        ' Each match is a tuple of the label's hash and the start and end token indices, and
        ' string_id maps the hash back to the label text.
        addc("for match_id, start, end in found_matches:")
        addc("    string_id = nlp.vocab.strings[match_id]")
        addc("    span = my_doc[start:end]")
        addc("    print(f'The word is       :   {span.text}')")
        addc("    print(f'It starts at      :   {start}    and ends at   : {end}')")
        addc("    print('----------------------------------------')")
    End Sub

    Private Sub Button122_Click(sender As Object, e As EventArgs) Handles Button122.Click
        addl("import spacy")
        addl("from spacy.matcher import PhraseMatcher")
        addl("nlp = spacy.load('en_core_web_sm')")
        addl("matcher = PhraseMatcher(nlp.vocab)")
        addc("#-----------------------------")
        addc("# Applying Phrase Matches. . ")
        addc("")
        addc("# Open your file from here . . ")
        addc("")
        ' my_doc is assigned only inside this commented block, so it has to be uncommented, or
        ' my_doc defined some other way, before matcher(my_doc) can run.
        addc("#with open('*****.txt') as my_file:")
        addc("#    my_doc = nlp(my_file.read())")
        addc("")
        addc("")
        addc("# Please Define your text first . . ")
        addc("phrase_list = ['*****','*****','*****','*****','*****']")
        ' Each phrase is run through the same pipeline, so the PhraseMatcher compares token
        ' sequences built by the same tokenizer as the searched text.
        addc("phrase_patterns = [nlp(text) for text in phrase_list]")
        ' The star unpacks the Doc list into separate pattern arguments under a single label.
        addc("matcher.add('======', None, *phrase_patterns)")
        addc("")
        addc("")
        addc("found_matches = matcher(my_doc)")
        addc("")
        addc("print(f'we found {len(found_matches)} match. ')")
        addc("")
        addc("print('')")
        addc("")
        addc("for match_id, start, end in found_matches:")
        addc("    string_id = nlp.vocab.strings[match_id]")
        ' Up to three extra tokens on each side show the phrase with some context.
        addc("    span = my_doc[max(start-3,0):end+3]")
        ' For a match at tokens 1 to 2, the context span is my_doc[0:5], because max keeps the
        ' start from going below 0.
        addc("    print(f'The phrase is       :   {span.text}')")
        addc("    print(f'It starts at        :   {start}    and ends at   : {end}')")
        addc("    print('----------------------------------------')    ")
    End Sub

    Private Sub Button123_Click(sender As Object, e As EventArgs) Handles Button123.Click
        addl("import spacy")
        addl("nlp = spacy.load('en_core_web_sm')")
        addc("#-----------------------------")
        ' nlp.Defaults.stop_words is the language's default stop word set; its size and full
        ' contents are printed before one word is checked.
        addc("print(f'you have {len(nlp.Defaults.stop_words)} stop words')")
        addc("print('')")
        addc("print('The stop words are : ')")
        addc("print('=======================')")
        addc("print(nlp.Defaults.stop_words)")
        addc("")
        addc("")
        addc("print('')")
        addc("print('')")
        addc("")
        addc("this_word = '******' ")
        addc("")
        ' nlp.vocab[this_word] looks up the word's lexeme, whose is_stop flag reflects the stop
        ' word set.
        addc("print(f'Stop word case is {nlp.vocab[this_word].is_stop}')")
    End Sub

    Private Sub Button124_Click(sender As Object, e As EventArgs) Handles Button124.Click
        addl("import pandas as pd")
        addl("from sklearn.model_selection import train_test_split")
        addl("from sklearn.feature_extraction.text import TfidfVectorizer")
        addc("#-----------------------------")
        addc("# Applying TFIDF Count Vectorizer . . ")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 1 : Data Reading. .   ")
        addc("")
        ' The three asterisks mark the CSV path here and, below, the text and label column names
        ' the user fills in.
        addc("data = pd.read_csv('***', sep=',')")
        addc("data.head()")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 2 : Applying TFIDF Object. .   ")
        addc("")
        addc("X = data['***']")
        addc("y = data['***']")
        addc("")
        addc("VecModel = TfidfVectorizer()")
        ' fit_transform learns the vocabulary and returns a sparse document-term matrix of TF-IDF
        ' weights, with one row per text and one column per term.
        addc("X_Vec = VecModel.fit_transform(X)")
        ' from_spmatrix wraps the sparse matrix in a DataFrame without densifying it, so head()
        ' can display it.
        addc("X_Vec = pd.DataFrame.sparse.from_spmatrix(X_Vec)")
        addc("")
        addc("print(f'The new shape for X is {X_Vec.shape}')")
        addc("X_Vec.head()")
        addc("")
        addc("###############################")
        addc("# STEP 3 : Data Splitting . .   ")
        addc("")
        ' A quarter of the rows go to the test set, and random_state 42 makes the split
        ' repeatable.
        addc("X_train, X_test, y_train, y_test = train_test_split(X_Vec, y, test_size=0.25, random_state=42)")
        addc("")
        addc("# NOW YOU CAN APPLY YOUR CLASSIFIER . . ")
    End Sub

    Private Sub Button125_Click(sender As Object, e As EventArgs) Handles Button125.Click
        addl("import spacy")
        ' The medium model is loaded because it ships word vectors, which this template and the
        ' similarity template rely on.
        addl("nlp = spacy.load('en_core_web_md')")
        addc("#-----------------------------")
        addc("# Applying Vector Value for words . . ")
        addc("")
        addc("")
        addc("this_word = u'*****'")
        addc("")
        ' For a single word, the Doc vector is that token's vector; for the phrase below, each
        ' token's vector is printed separately.
        addc("print(f'The word Vectors are {nlp(this_word).vector}')")
        addc("")
        addc("")
        addc("#-----------------------------")
        addc("# Applying Vector Value for Phrase . . ")
        addc("")
        addc("")
        addc("this_phrase = u'*****'")
        addc("")
        addc("for token in nlp(this_phrase) : ")
        addc("    print(f'The word is  :  {token.text}')")
        addc("    print(f'The word Vectors are {token.vector}')")
        addc("    print('-----------------------------------')")
    End Sub

    Private Sub Button126_Click(sender As Object, e As EventArgs) Handles Button126.Click
        addl("import spacy")
        addl("nlp = spacy.load('en_core_web_md')")
        addc("#-----------------------------")
        addc("# Applying Similarity for two words . . ")
        addc("")
        addc("")
        addc("first_word = u'*****'")
        addc("second_word = u'*****'")
        addc("")
        ' Doc.similarity compares the two words' vectors by cosine similarity.
        addc("print(f'The Similarity is   {nlp(first_word).similarity(nlp(second_word))}')")
        addc("")
        addc("")
        addc("#-----------------------------")
        addc("# Applying Similarity for Phrase . . ")
        addc("")
        addc("")
        addc("this_phrase = u'*****'    ")
        addc("")
        ' The nested loops compare every token with every token of the same phrase, and the == 1
        ' test skips pairs whose similarity is exactly 1, such as a token with itself. The
        ' separator prints after each outer token's row.
        addc("for first_word in nlp(this_phrase) : ")
        addc("    for second_word in nlp(this_phrase) : ")
        addc("        if not first_word.similarity(second_word) == 1 :")
        addc("            print(f'The Similarity between ({first_word}) and ({second_word}) is   {first_word.similarity(second_word)}')")
        addc("    print('-------------------------------------------')")
    End Sub

    Private Sub Button127_Click(sender As Object, e As EventArgs) Handles Button127.Click
        addl("from nltk.sentiment.vader import SentimentIntensityAnalyzer")
        addl("SIA = SentimentIntensityAnalyzer()")
        addc("#-----------------------------")
        addc("# Applying Sentimental Intensity Analysis SIA . . ")
        addc("")
        addc("")
        addc("this_phrase = '********'")
        ' polarity_scores returns a dict with keys neg, neu, pos and compound in that order, and
        ' list(values()) relies on that insertion order for the indexes 0 to 3 printed below.
        addc("Values = list(SIA.polarity_scores(this_phrase).values())")
        addc("")
        addc("")
        addc("print(f'Value for Negative is    :  {Values[0]}')")
        addc("print(f'Value for Neutral  is    :  {Values[1]}')")
        addc("print(f'Value for Positive is    :  {Values[2]}')")
        addc("print(f'Value for Compound is    :  {Values[3]}')")
    End Sub

    Private Sub Button129_Click(sender As Object, e As EventArgs) Handles Button129.Click
        If Trim(TextBox2.Text) = "" Then
            MsgBox("Please enter the Data file name . . ")
            TextBox2.Focus()
            Exit Sub
        End If

        If Trim(TextBox3.Text) = "" Then
            MsgBox("Please enter the Column name . . ")
            TextBox3.Focus()
            Exit Sub
        End If

        ' The topic count must exceed 1, so 2 is the smallest accepted value; empty or non-numeric
        ' text reads as 0 and is rejected.
        If Val(Trim(TextBox5.Text)) <= 1 Then
            MsgBox("Please enter a valid number for Components. . ")
            TextBox5.Focus()
            Exit Sub
        End If

        Dim file
        file = pytext(Trim(TextBox2.Text))

        Dim text
        text = Trim(TextBox3.Text)

        Dim comp
        ' CInt rounds the count, so "3.6" becomes 4, and CStr gives the digits without Str's
        ' leading space.
        comp = CStr(CInt(Val(Trim(TextBox5.Text))))

        Dim max_df
        ' Empty, zero or negative input falls back to 0.9. Scikit-learn reads a float as a
        ' proportion of documents, so 0.9 drops words appearing in more than 90% of them.
        If Val(TextBox1.Text) <= 0 Then
            max_df = "0.9"
        Else
            max_df = CStr(Val(TextBox1.Text))
        End If

        Dim min_df
        ' Falls back to 0.1, which drops words found in under 10% of documents. A whole number
        ' such as 5 passes through as "5", and scikit-learn then treats it as a minimum document
        ' count rather than a proportion.
        If Val(TextBox4.Text) <= 0 Then
            min_df = "0.1"
        Else
            min_df = CStr(Val(TextBox4.Text))
        End If

        addl("import pandas as pd")
        addl("from sklearn.feature_extraction.text import CountVectorizer")
        addl("from sklearn.decomposition import LatentDirichletAllocation")
        addl("import random")
        addc("#-----------------------------")
        addc("# Applying Latent Dirichlet Allocation . . ")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 1 : Data Reading. .   ")
        addc("")
        ' The file name is escaped for its single-quoted Python literal, and the column name must
        ' not contain a single quote; a bare file name is read relative to where the script runs.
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
        addc("# STEP 2 : Applying Vectorizer Object. .   ")
        addc("")
        addc("CVModel = CountVectorizer(max_df=" & max_df & ", min_df= " & min_df & ", stop_words='english')")
        addc("")
        ' DTM has one row per row of data and one column per word kept after the stop word and
        ' frequency limits.
        addc("DTM = CVModel.fit_transform(data['" & text & "'])")
        addc("")
        addc("print(f'The DTM shape is {DTM.shape}')")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("print('Some random words : ')")
        addc("")
        ' Ten word ids are drawn independently, so a word can repeat. randint includes both ends,
        ' hence the minus 1 on the upper bound.
        addc("for i in range(10):")
        addc("    random_word_id = random.randint(0,len(CVModel.get_feature_names()) - 1)")
        addc("    print(CVModel.get_feature_names()[random_word_id])")
        addc("")
        addc("")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 3 : Applying LDA Object. .   ")
        addc("")
        ' random_state 42 makes the topic fit repeatable across runs.
        addc("LDAModel = LatentDirichletAllocation(n_components=" & comp & ",random_state=42)")
        addc("LDAModel.fit(DTM)")
        addc("")
        addc("")
        addc("print('')")
        addc("print('-----------------------------')")
        addc("print('')")
        addc("print('Showing most repeated words in each sector . . ')")
        addc("print('------------------------------------------------')")
        addc("print('')")
        ' components_ has one row of word weights per topic. argsort sorts ascending, so the last
        ' ten indices are the ten heaviest words, printed from lightest to heaviest.
        addc("for index,topic in enumerate(LDAModel.components_):")
        addc("    print(f'Top 10 Words for Topic #{index}')")
        addc("    print([CVModel.get_feature_names()[i] for i in topic.argsort()[-10:]])")
        addc("    print('-----------------------------')")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 4 : The Result. .   ")
        addc("")
        ' transform gives each document a row of comp topic proportions, such as [0.05, 0.9, 0.05]
        ' for three topics, and the loop below assumes at least ten rows.
        addc("Results = LDAModel.transform(DTM)")
        addc("")
        addc("print('Showing Results for first 10 Articles . . ')")
        addc("print('------------------------------------------------')")
        addc("for i in range(10) : ")
        addc("    print(f'for Article Number {i+1} the result is {Results[i].round(2)}')")
        addc("")
        addc("")
        addc("###############################")
        addc("# STEP 5 : Making Result Column . .   ")
        addc("")
        ' argmax picks each document's dominant topic, so 'sector' holds an index from 0 to comp -
        ' 1; the example row above would get 1.
        addc("data['sector'] = Results.argmax(axis=1)")
        addc("")
        addc("data.head()")
        addc("")

    End Sub

End Class
