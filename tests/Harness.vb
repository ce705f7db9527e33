<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Form1 as the program does: in a working folder of its own that holds the hosts file, with stubs/
''' first on PATH, the form made by My.MyApplication's OnCreateMainForm and shown, so that Form1_Load runs.
''' </summary>
Module Harness

    Public ReadOnly Hosts As String = globalvariables.HostsFile

    Sub New()
        Dim folder = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(folder.FullName, "stubs"))
            folder = folder.Parent
        Loop
        Environment.SetEnvironmentVariable("PATH", Path.Combine(folder.FullName, "stubs") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ' A new working folder with the given hosts text, or with no hosts file for Nothing.
    Sub NewFolder(hostsText As String)
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        If hostsText IsNot Nothing Then File.WriteAllText(Hosts, hostsText)
    End Sub

    ' The block page stays off unless asked for: port 80 takes one server.
    Function Start(Optional blockPage As Boolean = False) As Form1
        For Each open In Application.OpenForms.OfType(Of Form1)().ToList()
            open.Dispose()
        Next
        Dim app As New Blocker_Web.My.MyApplication()
        Dim base = GetType(ApplicationServices.WindowsFormsApplicationBase)
        base.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = CType(base.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form1)
        form.Settings_Tab_Show_Custom_Webpage_CheckBox.Checked = blockPage
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Runs act while a timer closes each message box that it opens; returns their captions.
    Function Answered(act As Action) As List(Of String)
        Dim captions As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot Form1).ToList()
                                            captions.Add(box.Text)
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            act()
        End Using
        Return captions
    End Function

    ' Pumps the messages of the test's forms until the condition holds, ten seconds at most.
    Sub WaitFor(condition As Func(Of Boolean))
        Dim waited = Stopwatch.StartNew()
        Do Until condition() OrElse waited.Elapsed.TotalSeconds > 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Raises a control's event as a user's action does, through its protected On... method.
    Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Function Urls(form As Form1) As String()
        Return form.Blocked_Urls_DataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(0).Value)).ToArray()
    End Function

End Module
