''' <summary>
''' The code box: Delete and Include Details.
''' </summary>
Public Class CodeBoxTests

    <Fact>
    Sub Delete_empties_the_script_and_the_chosen_libraries()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.iriscmd)
                Click(m.deletecmd)
            End Sub)
        ' After Delete, the libraries keep only their header line and the code keeps only its
        ' separator line.
        Assert.Equal("# Import Libraries", Libs)
        Assert.Equal("#----------------------------------------------------", Code)
        ' The clipboard holds exactly those two remaining lines, joined by vbCrLf.
        Assert.Equal("# Import Libraries" & vbCrLf & "#----------------------------------------------------", Run(Function() Clipboard.GetText))

        ' The same library is written again after Delete.
        Run(Sub() Click(m.iriscmd))
        Assert.Contains("from sklearn.datasets import load_iris", Libs)
    End Sub

    <Fact>
    Sub Include_Details_turns_the_detail_lines_on_and_off()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                Click(m.detchk)
                Click(m.Button13)
            End Sub)
        Assert.True(m.detchk.Checked)
        Assert.Contains("#print('Linear Regression Train Score is : '", Code)

        Run(Sub()
                Click(m.deletecmd)
                ' This second click on detchk turns details off again, so the same Button13 must
                ' write the fit line with no commented print lines.
                Click(m.detchk)
                Click(m.Button13)
            End Sub)
        Assert.False(m.detchk.Checked)
        Assert.Contains("LinearRegressionModel.fit(X_train, y_train)", Code)
        Assert.DoesNotContain("#print(", Code)
    End Sub
End Class
