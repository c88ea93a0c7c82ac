''' <summary>
''' The Graph tab.
''' </summary>
Public Class GraphTests

    <Fact>
    Sub Plot_draws_each_series_in_its_colour_then_legend_and_limits()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.itemstxt.Text = "2"
                ' With itemstxt set to 2, Button73 draws two series in 'b' and then 'g', and
                ' X_train[:,2] must not appear, so no column past 1 is used.
                Click(m.Button73)
                ' These four fields end up as plt.xlim(1, 9) and plt.ylim(0, 5) once Button76 is
                ' clicked.
                m.xfromtxt.Text = "1" : m.xtotxt.Text = "9" : m.yfromtxt.Text = "0" : m.ytotxt.Text = "5"
                Click(m.Button76)
                Click(m.Button64)
            End Sub)
        Assert.Contains("import matplotlib.pyplot as plt", Libs)
        Dim c = Code()
        Assert.Contains("XGraph = X_train[:,1]", c)
        Assert.Contains("plt.plot(XGraph,yGraph,linewidth=1,color= 'b',", c)
        Assert.Contains("plt.plot(XGraph,yGraph,linewidth=1,color= 'g',", c)
        Assert.DoesNotContain("X_train[:,2]", c)
        ' IndexOf fixes the order: the legend comes after the last series, the limits come after
        ' the legend, and show ends the script; a missing line gives -1 and fails the comparison
        ' as well.
        Assert.True(c.IndexOf("plt.legend(labels=SelectedLabels,loc ='upper left',frameon=True)") > c.IndexOf("color= 'g'"))
        Assert.True(c.IndexOf("plt.xlim(1, 9)" & vbCrLf & "plt.ylim(0, 5)") > c.IndexOf("plt.legend("))
        Assert.EndsWith("plt.show()", c)
    End Sub

    <Fact>
    Sub Scatter_needs_a_number_of_items()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' An items count of 0 is refused with exactly one message and no plt line at all,
                ' while the count of 3 below is accepted and writes the scatter call.
                m.itemstxt.Text = "0"
                Click(m.Button70)
            End Sub)
        Assert.Equal({"Enter a right value for items number . . "}, Messages)
        Assert.DoesNotContain("plt.", Code)

        Run(Sub()
                m.itemstxt.Text = "3"
                Click(m.Button70)
            End Sub)
        Assert.Contains("plt.scatter(XGraph,yGraph,s=30,alpha=1,color= 'y')", Code)
    End Sub

    <Fact>
    Sub Pie_bar_hist_hist2D_and_hexbin_draw_their_graphs()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                ' The five buttons are clicked in one script, and each must write its graph with
                ' the default values shown in the asserts.
                For Each b In {m.Button67, m.Button66, m.Button69, m.Button68, m.Button71}
                    Click(b)
                Next
            End Sub)
        Dim c = Code()
        Assert.Contains("plt.pie(SelectedData,labels=SelectedLabels,explode =ExplodeData,startangle=0,", c)
        Assert.Contains("plt.bar(XGraph,yGraph,width=0.5,color='r',alpha=0.5)", c)
        Assert.Contains("plt.hist(SelectedData, bins=60, density=False, alpha=1, color ='r',", c)
        Assert.Contains("plt.hist2d(XGraph, yGraph, bins = 20, cmap ='Blues')", c)
        Assert.Contains("plt.hexbin(XGraph, yGraph, gridsize=5, cmap ='Blues')", c)
    End Sub

    <Fact>
    Sub Style_is_added_once_one_is_chosen()
        Dim m = UI.Main
        Run(Sub()
                NewScript()
                m.stylecom.SelectedItem = "ggplot"
                Click(m.addstylecmd)
            End Sub)
        ' Adding a style leaves addstylecmd enabled, and the chosen name is written inside
        ' plt.style.use.
        Assert.True(m.addstylecmd.Enabled)
        Assert.Contains("plt.style.use('ggplot')", Code)
    End Sub
End Class
