Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's own window, run as the program runs it: the default instance of Main on a thread
''' of its own with a message loop. Each test acts on it there, as a user would, and message boxes
''' are answered for it.
''' </summary>
Module UI
    ''' <summary>What each message box said, oldest first.</summary>
    Public Messages As New List(Of String)
    ''' <summary>How the next message boxes are answered.</summary>
    Public Answer As DialogResult = DialogResult.No
    ''' <summary>Handles the next dialog that is not a message box, then is cleared.</summary>
    Public OnDialog As Action(Of Form)

    Private window As ML_2.Main
    Private ReadOnly shown As New ManualResetEvent(False)
    Private ReadOnly answered As New HashSet(Of Form)

    ReadOnly Property Main As ML_2.Main
        Get
            If window Is Nothing Then Start()
            Return window
        End Get
    End Property

    Private Sub Start()
        Dim t As New Thread(Sub()
                                ' The user's system culture writes numbers with a decimal comma.
                                Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("de-DE")
                                Dim watch As New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler watch.Tick, AddressOf Answering
                                watch.Start()
                                window = ML_2.My.MyProject.Forms.Main
                                AddHandler window.Shown, Sub() shown.Set()
                                Application.Run(window)
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        shown.WaitOne()
        ' The message loop ends before the test domain unloads; an aborted loop hangs the unload.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub()
                                                             window.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                             t.Join(5000)
                                                         End Sub
    End Sub

    Private Sub Answering(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f Is window OrElse Not f.Visible OrElse Not f.Modal OrElse answered.Contains(f) Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                answered.Add(f)
                Messages.Add(f.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                f.DialogResult = Answer
            ElseIf OnDialog IsNot Nothing Then
                Dim handle = OnDialog
                OnDialog = Nothing
                handle(f)
            End If
        Next
    End Sub

    ''' <summary>Runs the steps on the window's thread and waits for them.</summary>
    Sub Run(steps As Action)
        Main.Invoke(steps)
    End Sub

    Function Run(Of T)(steps As Func(Of T)) As T
        Return Main.Invoke(steps)
    End Function

    ''' <summary>Opens the tabs that hold the control, as a user does to reach it.</summary>
    Sub OpenTabs(c As Control)
        Dim p = c.Parent
        Do Until p Is Nothing
            If TypeOf p Is TabPage Then CType(p.Parent, TabControl).SelectedTab = p
            p = p.Parent
        Loop
    End Sub

    ''' <summary>Opens the tabs that hold the control, then clicks it.</summary>
    Sub Click(c As Control)
        OpenTabs(c)
        If TypeOf c Is Button Then
            CType(c, Button).PerformClick()
        Else
            c.GetType.GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Starts a new script: Delete, and Include Details as asked.</summary>
    Sub NewScript(Optional details As Boolean = False)
        Main.detchk.Checked = details
        Click(Main.deletecmd)
        Messages.Clear()
    End Sub

    ''' <summary>The files this process holds open, as /proc lists them.</summary>
    Function OpenFiles() As String
        Dim ls = Process.Start(New ProcessStartInfo("ls", "-l /proc/" & Process.GetCurrentProcess.Id & "/fd") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim files = ls.StandardOutput.ReadToEnd
        ls.WaitForExit()
        Return files
    End Function

    Function Code() As String
        Return Main.codetxt.Text
    End Function

    Function Libs() As String
        Return Main.libtxt.Text
    End Function
End Module
