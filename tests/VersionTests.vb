''' <summary>
''' The version check against an update server on this machine (the tests' App.config points the
''' UpdateServer setting at 127.0.0.1:8137), served by Python's own http.server.
''' </summary>
Public Class VersionTests

    Private Function Serve(folder As String) As Process
        Dim server = Process.Start(New ProcessStartInfo("python3", "-m http.server --bind 127.0.0.1 8137 --directory """ & folder & """") With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        For i = 1 To 100
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", 8137)
                End Using
                Exit For
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return server
    End Function

    <Fact>
    Sub Clicking_a_version_label_asks_when_the_server_has_another_version()
        Dim m = UI.Main
        Dim software = m.Label18.ForeColor
        Dim data = m.Label1.ForeColor
        Messages.Clear()

        ' No server: the labels keep their text and colour and nothing is asked.
        Run(Sub() Click(m.Label18))
        Assert.Equal("Software : 1.0", m.Label18.Text)
        Assert.Equal("Data : 1.0", m.Label1.Text)
        Assert.Equal(software, m.Label18.ForeColor)
        Assert.Empty(Messages)

        ' The same versions: nothing is asked.
        Dim same = Path.Combine(Path.GetTempPath, "ml2-same-versions")
        Directory.CreateDirectory(Path.Combine(same, "mlhelper", "0"))
        File.WriteAllText(Path.Combine(same, "mlhelper", "0", "Software_Version.txt"), "1.0")
        File.WriteAllText(Path.Combine(same, "mlhelper", "0", "Data_Version.txt"), "1.0")
        Dim server = Serve(same)
        Try
            Run(Sub() Click(m.Label1))
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
        Assert.Equal("1.0", File.ReadAllText(Path.Combine(Application.StartupPath, "Data", "Settings", "Keys.dll")))
        Assert.Empty(Messages)
        Assert.Equal(software, m.Label18.ForeColor)
        Assert.Equal(data, m.Label1.ForeColor)

        ' The stand-in serves a newer software version: the label turns red and the user is asked.
        server = Serve(Path.GetFullPath(Path.Combine(Application.StartupPath, "..", "..", "..", "..", "stubs", "update-server")))
        Try
            Run(Sub() Click(m.Label18))
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
        Assert.Equal(Color.Red, m.Label18.ForeColor)
        Assert.Equal(data, m.Label1.ForeColor)
        Assert.Equal(1, Messages.Count)
        Assert.Contains("NEWER Version of the software , which is version (1.1)", Messages(0))
        Assert.DoesNotContain("Data/Settings/", OpenFiles)
    End Sub
End Class
