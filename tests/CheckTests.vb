''' <summary>
''' The Check tab: metrics, cross validation and grids.
''' </summary>
Public Class CheckTests

    ''' <summary>
    ''' Button43 and Button53 are clicked in one fresh script, so the mean absolute error line and
    ''' the classification report must both be written, and each adds its own sklearn.metrics import
    ''' to the library list.
    ''' </summary>
    <Fact>
    Sub Regression_and_classification_metrics_write_their_values()
        Run(Sub()
                NewScript()
                Click(UI.Main.Button43)
                Click(UI.Main.Button53)
            End Sub)
        Assert.Contains("from sklearn.metrics import mean_absolute_error", Libs)
        Assert.Contains("MAEValue = mean_absolute_error(y_test, y_pred, multioutput='uniform_average')", Code)
        Assert.Contains("from sklearn.metrics import classification_report", Libs)
        Assert.Contains("ClassificationReport = classification_report(y_test,y_pred)", Code)
    End Sub

    <Fact>
    Sub Confusion_matrix_draws_its_heatmap_only_with_details()
        ' With details off, the three buttons write the confusion matrix, the accuracy score with
        ' normalize=False and the micro-averaged F1 score, but seaborn must not reach the library
        ' list.
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.Button48)
                Click(m.Button47)
                Click(m.Button46)
            End Sub)
        Assert.Contains("CM = confusion_matrix(y_test, y_pred)", Code)
        Assert.Contains("AccScore = accuracy_score(y_test, y_pred, normalize=False)", Code)
        Assert.Contains("F1Score = f1_score(y_test, y_pred, average='micro')", Code)
        Assert.DoesNotContain("seaborn", Libs)

        Run(Sub()
                ' A second script is started with details:=True and only Button48 clicked, so the
                ' seaborn import and the heatmap line can be traced to that one button.
                NewScript(details:=True)
                Click(m.Button48)
            End Sub)
        Assert.Contains("import seaborn as sns", Libs)
        Assert.Contains("sns.heatmap(CM, center = True,cmap='Blues_r')", Code)
    End Sub

    <Fact>
    Sub Cross_validation_and_grids_write_their_searches()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' The six buttons are clicked in this order in one script, but the asserts below
                ' check only that each search line is present, not where it sits.
                For Each b In {m.Button58, m.Button59, m.Button60, m.Button63, m.Button62, m.Button61}
                    Click(b)
                Next
            End Sub)
        Assert.Contains("CrossValidateScoreTrain = cross_val_score(SelectedModel, X_train, y_train, cv=3)", Code)
        Assert.Contains("CrossValidatePredictionTrain = cross_val_predict(SelectedModel, X_train, y_train, cv=3)", Code)
        Assert.Contains("CrossValidateValues1 = cross_validate(SelectedModel,X,y,cv=3,return_train_score = True)", Code)
        Assert.Contains("GridSearchModel = GridSearchCV(SelectedModel,SelectedParameters, cv = 2,return_train_score=True)", Code)
        Assert.Contains("RandomizedSearchModel = RandomizedSearchCV(SelectedModel,SelectedParameters, cv = 2,return_train_score=True)", Code)
        Assert.Contains("PipelineModel = Pipeline(steps)", Code)
        ' The example pipeline ends in a regressor, so probabilities are only offered as a comment.
        Assert.Contains("#y_pred_proba = PipelineModel.predict_proba(X_test)", Code)
        ' The vbCrLf prefix rejects any line that starts with y_pred_proba, so the uncommented
        ' call must be absent while the commented one asserted above is still allowed.
        Assert.DoesNotContain(vbCrLf & "y_pred_proba", Code)
        Assert.Contains("from sklearn.pipeline import Pipeline", Libs)
    End Sub
End Class
