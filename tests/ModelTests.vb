''' <summary>
''' The Reg., Class. and Unsup. tabs: each button writes its import and its model.
''' </summary>
Public Class ModelTests

    <Fact>
    Sub Regression_model_with_details_writes_its_detail_lines()
        Run(Sub()
                NewScript(details:=True)
                Click(UI.Main.Button13)
            End Sub)
        Assert.Contains("from sklearn.linear_model import LinearRegression", Libs)
        Assert.Contains("LinearRegressionModel.fit(X_train, y_train)", Code)
        Assert.Contains("#print('Linear Regression Train Score is : ' , LinearRegressionModel.score(X_train, y_train))", Code)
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
        Assert.DoesNotContain("#print(", Code)
    End Sub

    Private Sub Vote(ParamArray models As String())
        OnDialog = Sub(f)
                       Dim d = CType(f, ML_2.modelsfrm)
                       For i = 0 To d.modelschk.Items.Count - 1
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
        Assert.Contains("VotingClassifierModel = VotingClassifier(estimators=[('LRModel',LRModel_),('SVCModel',SVCModel_)], voting='hard')", Code)

        Vote("Decision Tree")
        Assert.Contains("from sklearn.tree import DecisionTreeClassifier", Libs)
        Assert.Contains("VotingClassifierModel = VotingClassifier(estimators=[('DTModel',DTModel_)], voting='hard')", Code)
        Assert.DoesNotContain("SVC", Code)
        Assert.True(UI.Main.Enabled)
    End Sub

    <Fact>
    Sub DBSCAN_writes_its_clusters()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button41)
            End Sub)
        Assert.Contains("from sklearn.cluster import DBSCAN", Libs)
        Assert.Contains("y_pred_train = DBSCANModel.fit_predict(X_train)", Code)
    End Sub
End Class
