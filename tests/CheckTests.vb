''' <summary>
''' The Check tab: metrics, cross validation and grids.
''' </summary>
Public Class CheckTests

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
End Class
