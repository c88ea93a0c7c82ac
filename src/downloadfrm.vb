Imports System.Data.SqlClient
Imports System.IO

Public Class downloadfrm
    Dim appPath As String = Application.StartupPath
    Dim fpath As String
    Private Sub endcmd_Click(sender As Object, e As EventArgs) Handles endcmd.Click
        'close the program
        End
    End Sub
    Private Sub downloadcmd_Click(sender As Object, e As EventArgs) Handles downloadcmd.Click
        'download missing data file
        Try
            ' Download errors are swallowed here; the FileExists checks below decide which message
            ' the user sees.
            My.Computer.Network.DownloadFile("https://files.example/MLHelper/master/data.mlh", DataFile)
        Catch ex As Exception
        End Try
        'check to make sure that the file has been downloaded & exists
        If My.Computer.FileSystem.FileExists(DataFile) = True Then
            ' End stops the whole process at once, so the new data file is only loaded after the
            ' user reopens the program.
            MsgBox("File Downloaded successfully , program will be closed , please re-open it . . ")
            'close the program
            End
        End If
        'check to make sure that the file has been downloaded & exists
        If My.Computer.FileSystem.FileExists(DataFile) = False Then
            MsgBox("It looks there is internet problem , please download it manually & put it beside your program with name Data.mlh then re-open the program . . ")
            'close the program
            End
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' The label shows the file link, but clicking it opens this page instead.
        Dim target As String = "https://files.example/MLHelper"
        System.Diagnostics.Process.Start(target)

    End Sub
End Class
