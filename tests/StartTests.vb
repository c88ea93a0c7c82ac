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

    Private Function Windows(name As String) As String()
        Dim search = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & name & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim ids = search.StandardOutput.ReadToEnd.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        search.WaitForExit()
        Return ids
    End Function

    <Fact>
    Sub Exit_ends_the_program()
        ' Exit ends the whole process, so the program runs on its own here, asking this machine
        ' for versions as the tests do. Its Exit button is the window named Exit that the tests'
        ' own window does not have; the tests' window steps aside while xdotool clicks it.
        Dim own = Run(Function() Windows("^Exit$"))
        Dim place = UI.Main.Location
        Dim config = Path.Combine(Application.StartupPath, "ML2.exe.config")
        File.WriteAllText(config, File.ReadAllText(config).Replace("https://updates.example/mlhelper/0/", "http://127.0.0.1:8137/mlhelper/0/"))
        Using program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, "ML2.exe") & """") With {.UseShellExecute = False})
            Try
                Run(Sub() UI.Main.Location = New Point(-3000, -3000))
                Dim button As String = Nothing
                For i = 1 To 300
                    button = Windows("^Exit$").Except(own).FirstOrDefault
                    If button IsNot Nothing Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                ' A click that comes before the window is up is lost, so it is tried again.
                For i = 1 To 10
                    Process.Start("xdotool", "mousemove --window " & button & " 20 10 click 1").WaitForExit()
                    If program.WaitForExit(3000) Then Exit For
                Next
                Assert.True(program.HasExited)
                Assert.Equal(0, program.ExitCode)
            Finally
                If Not program.HasExited Then program.Kill()
                Run(Sub() UI.Main.Location = place)
            End Try
        End Using
    End Sub
End Class
