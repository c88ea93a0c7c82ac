''' <summary>
''' The Reg., Class. and Unsup. tabs: each button writes its import and its model.
''' </summary>
Public Class ModelTests

    ''' <summary>
    ''' Button13 writes the LinearRegression import, a fit on the training split and a prediction on
    ''' the test split.
    ''' </summary>
    <Fact>
    Sub Regression_model_is_fitted_and_predicts()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button13)
            End Sub)
        Assert.Contains("from sklearn.linear_model import LinearRegression", Libs)
        Assert.Contains("LinearRegressionModel.fit(X_train, y_train)", Code)
        Assert.Contains("y_pred = LinearRegressionModel.predict(X_test)", Code)
    End Sub

    <Fact>
    Sub Classifier_writes_its_model_and_predictions()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button28)
            End Sub)
        Assert.Contains("from sklearn.naive_bayes import GaussianNB", Libs)
        Assert.Contains("GaussianNBModel = GaussianNB()", Code)
        Assert.Contains("y_pred_prob = GaussianNBModel.predict_proba(X_test)", Code)
        ' NewScript was called without details, so no commented score lines may appear.
        Assert.DoesNotContain("#print(", Code)
    End Sub

    ''' <summary>
    ''' Ticks exactly the named models in the models dialog and then runs the Voting button on a
    ''' fresh script. Every item is set to true or false, so ticks left by an earlier call are
    ''' cleared. The handler has to be in place before Button25 is clicked, because that click
    ''' brings up the dialog.
    ''' </summary>
    Private Sub Vote(ParamArray models As String())
        OnDialog = Sub(f)
                       Dim d = CType(f, ML_2.modelsfrm)
                       For i = 0 To d.modelschk.Items.Count - 1
                           ' A name that matches no item simply ticks nothing.
                           d.modelschk.SetItemChecked(i, models.Contains(d.modelschk.Items(i)))
                       Next
                       d.Button1.PerformClick()
                   End Sub
        Run(Sub()
                NewScript()
                Click(UI.Main.Button25)
            End Sub)
    End Sub

    <Fact>
    Sub Voting_classifier_used_twice_holds_only_the_second_ticks()
        Vote("Logistic Regression", "SVC")
        ' Each ticked model becomes a pair of a short name and its model; for example, Logistic
        ' Regression becomes ('LRModel',LRModel_). Voting is hard.
        Assert.Contains("VotingClassifierModel = VotingClassifier(estimators=[('LRModel',LRModel_),('SVCModel',SVCModel_)], voting='hard')", Code)

        Vote("Decision Tree")
        Assert.Contains("from sklearn.tree import DecisionTreeClassifier", Libs)
        Assert.Contains("VotingClassifierModel = VotingClassifier(estimators=[('DTModel',DTModel_)], voting='hard')", Code)
        ' SVC was ticked only in the first vote, so none of it may remain after the second.
        Assert.DoesNotContain("SVC", Code)
        ' The main form is usable again after the models dialog closes.
        Assert.True(UI.Main.Enabled)

        ' LDA keeps its default number of components, which fits data with few classes.
        Vote("LDA")
        Assert.Contains("LDAModel_ = LinearDiscriminantAnalysis(solver='svd')", Code)
    End Sub

    <Fact>
    Sub DBSCAN_writes_its_clusters()
        Run(Sub()
                NewScript()
                ' Button41 takes cluster labels with fit_predict on the training split.
                Click(UI.Main.Button41)
            End Sub)
        Assert.Contains("from sklearn.cluster import DBSCAN", Libs)
        Assert.Contains("y_pred_train = DBSCANModel.fit_predict(X_train)", Code)
    End Sub

    <Fact>
    Sub Classifiers_write_their_models_and_details()
        Dim m = UI.Main
        Run(Sub()
                ' details:=True is what adds the triple-quoted constructor signatures and the
                ' commented '#print(' score lines checked at the end.
                NewScript(details:=True)
                ' Ten classifier buttons are matched by the ten imports below; Button28,
                ' GaussianNB, is left to its own test.
                For Each b In {m.Button26, m.Button27, m.Button29, m.Button30, m.Button31, m.Button32, m.Button33, m.Button34, m.Button35, m.Button36}
                    Click(b)
                Next
            End Sub)
        For Each line In {"from sklearn.naive_bayes import BernoulliNB", "from sklearn.naive_bayes import MultinomialNB",
                          "from sklearn.linear_model import LogisticRegression", "from sklearn.linear_model import SGDClassifier",
                          "from sklearn.discriminant_analysis import QuadraticDiscriminantAnalysis",
                          "from sklearn.discriminant_analysis import LinearDiscriminantAnalysis", "from sklearn.tree import DecisionTreeClassifier",
                          "from sklearn.svm import SVC", "from sklearn.neural_network import MLPClassifier", "from sklearn.neighbors import KNeighborsClassifier"}
            Assert.Contains(line, Libs)
        Next
        ' BernoulliNB is written with alpha = 0.1 and is fitted on the training split on the very
        ' next line.
        Assert.Contains("BernoulliNBModel = BernoulliNB(alpha = 0.1)" & vbCrLf & "BernoulliNBModel.fit(X_train, y_train)", Code)
        Assert.Contains("LogisticRegressionModel = LogisticRegression(solver='lbfgs', multi_class='multinomial',random_state=33)", Code)
        Assert.Contains("SGDClassifierModel = SGDClassifier(loss='log', penalty='l2', max_iter=10000, tol=1e-5, random_state=33)", Code)
        Assert.Contains("QuadraticDiscriminantAnalysisModel = QuadraticDiscriminantAnalysis()", Code)
        Assert.Contains("LinearDiscriminantAnalysisModel = LinearDiscriminantAnalysis(solver='svd')", Code)
        Assert.Contains("DecisionTreeClassifierModel = DecisionTreeClassifier(criterion = 'entropy',max_depth=3,random_state = 33)", Code)
        Assert.Contains("MLPClassifierModel = MLPClassifier(solver='lbfgs',hidden_layer_sizes=(100, 3),learning_rate='constant',activation='tanh',random_state=33)", Code)
        Assert.Contains("y_pred_prob = KNeighborsClassifierModel.predict_proba(X_test)", Code)
        ' SVC gets plain predictions only, while KNeighbors also writes predict_proba.
        Assert.Contains("y_pred = SVCModel.predict(X_test)", Code)
        Assert.DoesNotContain("SVCModel.predict_proba", Code)
        ' With details on, a model's full constructor signature is written inside a triple-quoted
        ' string; here it is MultinomialNB's.
        Assert.Contains("'''" & vbCrLf & "sklearn.naive_bayes.MultinomialNB(alpha=1.0, fit_prior=True, class_prior=None)" & vbCrLf & "'''", Code)
        Assert.Contains("#print('LinearDiscriminantAnalysisModel Test Score is : ' , LinearDiscriminantAnalysisModel.score(X_test, y_test))", Code)
    End Sub

    <Fact>
    Sub Unsupervised_models_write_their_models()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' Five unsupervised buttons; DBSCAN, Button41, has its own test.
                For Each b In {m.Button37, m.Button38, m.Button39, m.Button40, m.Button42}
                    Click(b)
                Next
            End Sub)
        Assert.Contains("from sklearn.cluster import KMeans", Libs)
        Assert.Contains("KMeansModel.fit(X_train)", Code)
        Assert.Contains("y_pred = KMeansModel.predict(X_test)", Code)
        Assert.Contains("from sklearn.decomposition import PCA", Libs)
        ' PCA transforms rather than predicts, writing a reduced copy of the training data.
        Assert.Contains("X_train_PCA = PCAModel.transform(X_train)", Code)
        Assert.Contains("from sklearn.cluster import AgglomerativeClustering", Libs)
        Assert.Contains("y_pred_train = AggClusteringModel.fit_predict(X_train)", Code)
        Assert.Contains("from sklearn.neighbors import NearestNeighbors", Libs)
        ' NearestNeighbors writes a kneighbors query that returns distances and indices for the
        ' test rows.
        Assert.Contains("distances, indices = NearestNeighborsModel.kneighbors(X_test)", Code)
        Assert.Contains("from sklearn.cluster import MiniBatchKMeans", Libs)
        Assert.Contains("y_pred = MiniBatchKMeansModel.predict(X_test)", Code)
        ' No details were requested here either, so again no commented score lines are written.
        Assert.DoesNotContain("#print(", Code)
    End Sub
End Class
