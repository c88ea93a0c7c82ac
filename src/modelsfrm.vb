''' <summary>
''' Turns the classifier names ticked in the checklist into lines of Python that build, fit and
''' apply a scikit-learn VotingClassifier. Button1_Click first calls clean, then copies the ticked
''' names into models starting at slot 1. For each recognised name it emits an import line and a
''' construction line, and it records the estimator as a (name, object) tuple in the same index of
''' selectedclassifiers. Those tuples are joined into votingstring, which is pasted into the
''' VotingClassifier call. Import lines go through addl and all other lines through addc, while
''' Main.okdetails decides whether commented-out extras are added.
''' </summary>
Public Class modelsfrm
    ''' <summary>
    ''' Slots 1 to 20 hold the ticked names in checklist order, and slot 0 is only ever cleared.
    ''' </summary>
    Public models(20) As String
    ''' <summary>
    ''' Index i here matches models(i), so an entry stays empty when that name fits none of the
    ''' branches in the loop.
    ''' </summary>
    Public selectedclassifiers(20) As String
    ''' <summary>
    ''' Python list literal of estimator tuples, rebuilt from empty on each click.
    ''' </summary>
    Public votingstring As String

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim c = 0
        ' Entries left from an earlier run are cleared first.
        clean()

        ' c is raised before each store, so the first ticked item lands in slot 1 and at most 20
        ' items fit; a 21st would index past the array bound.
        For Each item_ In Me.modelschk.CheckedItems
            c = c + 1
            models(c) = item_.ToString
        Next

        ' With nothing ticked, the dialog closes without emitting any lines. Setting DialogResult
        ' hides it and gives the main window back (Hide leaves it disabled under Mono).
        If c = 0 Then
            Me.DialogResult = DialogResult.OK
            Exit Sub
        End If

        votingstring = ""


        addl("from sklearn.ensemble import VotingClassifier")
        addc("")


        addc("#----------------------------------------------------")
        addc("#Applying VotingClassifier Model ")
        ' With details on, the VotingClassifier signature is emitted inside a triple-quoted block,
        ' so the generated script does not run it.
        If Main.okdetails Then
            addc("")
            addc("'''")
            addc("#ensemble.VotingClassifier(estimators, voting=’hard’, weights=None,n_jobs=None, flatten_transform=None)")
            addc("'''")
        End If


        '----------------------------------------------------------------

        addc("")
        addc("#loading models for Voting Classifier")
        ' This loop stops at the first empty slot.
        For i = 1 To 20
            If models(i) = "" Then Exit For

            ' Trim lets names with surrounding spaces still match, and a name matching none of
            ' these branches emits nothing.
            If Trim(models(i)) = "Logistic Regression" Then
                addl("from sklearn.linear_model import LogisticRegression")
                addc("LRModel_ = LogisticRegression(solver='lbfgs', multi_class='multinomial',random_state=33)")
                selectedclassifiers(i) = "('LRModel',LRModel_)"
            End If

            If Trim(models(i)) = "Gradient Boosting" Then
                addl("from sklearn.ensemble import GradientBoostingClassifier")
                addc("GBCModel_ = GradientBoostingClassifier(n_estimators=1000, learning_rate=1.0,max_depth=1, random_state=0)")
                selectedclassifiers(i) = "('GBCModel',GBCModel_)"
            End If


            If Trim(models(i)) = "Decision Tree" Then
                addl("from sklearn.tree import DecisionTreeClassifier")
                addc("DTModel_ = DecisionTreeClassifier(criterion = 'entropy',max_depth=3,random_state = 33)")
                selectedclassifiers(i) = "('DTModel',DTModel_)"
            End If

            If Trim(models(i)) = "Random Forest" Then
                addl("from sklearn.ensemble import RandomForestClassifier")
                addc("RFModel_ = RandomForestClassifier(n_estimators=100, criterion='gini',max_depth=1, random_state=33)")
                selectedclassifiers(i) = "('RFModel',RFModel_)"
            End If

            If Trim(models(i)) = "SVC" Then
                addl("from sklearn.svm import SVC")
                addc("SVCModel_ = SVC(kernel = 'rbf', random_state = 33,C = 0.9,degree = 5)")
                selectedclassifiers(i) = "('SVCModel',SVCModel_)"
            End If

            If Trim(models(i)) = "GaussianNB" Then
                addl("from sklearn.naive_bayes import GaussianNB")
                addc("GaussianNBModel_ = GaussianNB()")
                selectedclassifiers(i) = "('GaussianNBModel',GaussianNBModel_)"
            End If

            If Trim(models(i)) = "BernoulliNB" Then
                addl("from sklearn.naive_bayes import BernoulliNB")
                addc("BernoulliNBModel_ = BernoulliNB(alpha = 0.1)")
                selectedclassifiers(i) = "('BernoulliNBModel',BernoulliNBModel_)"
            End If

            If Trim(models(i)) = "MultinomialNB" Then
                addl("from sklearn.naive_bayes import MultinomialNB")
                addc("MultinomialNBModel_= MultinomialNB(alpha = 0.1)")
                selectedclassifiers(i) = "('MultinomialNBModel',MultinomialNBModel_)"
            End If

            If Trim(models(i)) = "LDA" Then
                addl("from sklearn.discriminant_analysis import LinearDiscriminantAnalysis")
                addc("LDAModel_ = LinearDiscriminantAnalysis(solver='svd')")
                selectedclassifiers(i) = "('LDAModel',LDAModel_)"
            End If

            If Trim(models(i)) = "QDA" Then
                addl("from sklearn.discriminant_analysis import QuadraticDiscriminantAnalysis")
                addc("QDAModel_ = QuadraticDiscriminantAnalysis()")
                selectedclassifiers(i) = "('QDAModel',QDAModel_)"
            End If

            If Trim(models(i)) = "KNN" Then
                addl("from sklearn.neighbors import KNeighborsClassifier")
                addc("KNNModel_ = KNeighborsClassifier(n_neighbors= 4 , weights ='uniform', algorithm='auto')")
                selectedclassifiers(i) = "('KNNModel',KNNModel_)"
            End If

            If Trim(models(i)) = "Neural Network Classifier" Then
                addl("from sklearn.neural_network import MLPClassifier")
                addc("NNModel_ = MLPClassifier(solver='lbfgs',hidden_layer_sizes=(100, 3),learning_rate='constant',activation='tanh')")
                selectedclassifiers(i) = "('NNModel',NNModel_)"
            End If

            If Trim(models(i)) = "SGD Classifier" Then
                addl("from sklearn.linear_model import SGDClassifier ")
                addc("SGDModel_ = SGDClassifier(loss='log', penalty='l2', max_iter=10000, tol=1e-5)")
                selectedclassifiers(i) = "('SGDModel',SGDModel_)"
            End If

        Next

        '----------------------------------------------------------------
        votingstring = "[" + selectedclassifiers(1)
        ' Slot 1 opens the list and later slots are appended with commas until the first empty
        ' one. For example, ticking Decision Tree then KNN gives
        ' [('DTModel',DTModel_),('KNNModel',KNNModel_)].
        For k = 2 To 20
            If selectedclassifiers(k) = "" Then Exit For
            votingstring = votingstring + "," + selectedclassifiers(k)
        Next
        votingstring = votingstring + "]"

        '----------------------------------------------------------------

        addc("")
        addc("#loading Voting Classifier")
        ' Hard voting takes the majority of the predicted labels, so the estimators need no
        ' predict_proba, which lets an SVC built without probability=True take part.
        addc("VotingClassifierModel = VotingClassifier(estimators=" + Me.votingstring + ", voting='hard')")
        ' The emitted fit and predict lines assume X_train, y_train and X_test are already defined
        ' earlier in the generated script.
        addc("VotingClassifierModel.fit(X_train, y_train)")

        '----------------------------------------------------------------

        If Main.okdetails Then
            ' These score and print lines are emitted commented out, so they appear only as hints
            ' that the user can enable.
            addc("")
            addc("#Calculating Details")
            addc("#print('VotingClassifierModel Train Score is : ' , VotingClassifierModel.score(X_train, y_train))")
            addc("#print('VotingClassifierModel Test Score is : ' , VotingClassifierModel.score(X_test, y_test))")
            addc("#print('----------------------------------------------------')")
        End If


        '----------------------------------------------------------------

        addc("")
        addc("#Calculating Prediction")
        addc("y_pred = VotingClassifierModel.predict(X_test)")
        If Main.okdetails Then
            addc("#print('Predicted Value for VotingClassifierModel is : ' , y_pred[:10])")
        End If

        ' Setting DialogResult on the modal form closes it and returns OK to the caller once all
        ' lines are emitted.
        Me.DialogResult = DialogResult.OK
    End Sub
    ''' <summary>
    ''' Resets every slot, including 0, and the joined string, so names and tuples from a previous
    ''' click cannot leak into the new list.
    ''' </summary>
    Sub clean()
        For j = 0 To 20
            models(j) = ""
            selectedclassifiers(j) = ""
        Next

        votingstring = ""
    End Sub
End Class
