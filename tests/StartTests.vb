Public Class StartTests

    <Fact>
    Sub Start_shows_versions_projects_sectors_and_keras_start_state()
        Run(Sub()
                Dim m = UI.Main
                Dim settings = Path.Combine(Application.StartupPath, "Data", "Settings")
                Assert.Equal("Software : " & File.ReadAllLines(Path.Combine(settings, "Drawings.dll"))(0), m.Label18.Text)
                Assert.Equal("Data : " & File.ReadAllLines(Path.Combine(settings, "Frames.dll"))(0), m.Label1.Text)
                Assert.Equal("Found 2  Projects", m.projlbl.Text)
                Assert.Equal({"Models", "Preprocessing"}, m.Sectorlst.Items.Cast(Of String).OrderBy(Function(s) s))
                Assert.True(m.KRstartcmd.Enabled)
                Assert.False(m.KRdensecmd.Enabled)
                Assert.Equal("adam", m.KRoptimizerlst.Text)
            End Sub)
    End Sub

    <Fact>
    Sub About_opens_and_closes()
        Dim seen As String = Nothing
        OnDialog = Sub(f)
                       seen = f.Text
                       CType(f, ML_2.AboutBox).OKButton.PerformClick()
                   End Sub
        Run(Sub() Click(UI.Main.Button83))
        Assert.Equal("About", seen)
    End Sub
End Class
