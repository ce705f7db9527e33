''' <summary>
''' Toggles blocking and the firewall buttons and clicks the feedback and update labels, then checks
''' the hosts file, the stats labels and the logs in the working folder. ipconfig.log and
''' explorer.log are written by the commands found first on PATH, one line per call. The firewall
''' block outlives the form: each new Start shows the state it finds at load.
''' </summary>
Public Class StandInJobsTests

    <Fact>
    Sub BlockingOffPausesEveryRowAndOnMakesThemActiveAgainFlushingDnsEachTime()
        NewFolder("127.0.0.1 a.com" & vbLf & "127.0.0.1 b.org")
        Dim form = Start()
        ' The log is cleared after Start, so it counts only the four toggles below.
        File.Delete("ipconfig.log")
        Dim paused = {"#bw127.0.0.1 a.com", "#bw127.0.0.1 b.org", "#bw127.0.0.1 www.a.com", "#bw127.0.0.1 www.b.org"}

        form.Stats_Panel_Blocking_CheckBox.Checked = False
        ' Unchecking pauses all four lines, both sites and their www forms, with the #bw prefix.
        Assert.Equal(paused, File.ReadAllLines(Hosts))

        form.Stats_Panel_Blocking_CheckBox.Checked = True
        ' Substring(3) drops the three-character #bw prefix, so checking again restores the same
        ' lines as active ones.
        Assert.Equal(paused.Select(Function(line) line.Substring(3)), File.ReadAllLines(Hosts))
        ' The count shows the two active sites; unchecking sets it back to 0.
        Assert.Equal("2", form.Stats_Panel_NumberUrls_Blocked_Label.Text)

        form.Stats_Panel_Blocking_CheckBox.Checked = False
        Assert.Equal(paused, File.ReadAllLines(Hosts))
        Assert.Equal("0", form.Stats_Panel_NumberUrls_Blocked_Label.Text)

        ' Without the hosts file the count stays as it was, and DNS is flushed all the same.
        File.Delete(Hosts)
        form.Stats_Panel_Blocking_CheckBox.Checked = True
        Assert.Equal("0", form.Stats_Panel_NumberUrls_Blocked_Label.Text)
        ' Four toggles give four /flushdns calls, the last one included, even though the hosts
        ' file is gone.
        Assert.Equal(Enumerable.Repeat("/flushdns", 4), File.ReadAllLines("ipconfig.log"))
    End Sub

    <Fact>
    Sub BlockAllWebTrafficAddsTheRuleThatTheNextStartFindsAndUnblockRemovesIt()
        NewFolder("")
        Dim form = Start()
        form.Sidebar_Panel_Settings_Button.PerformClick()
        Assert.False(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)

        ' netsh that can't be started, as when the elevation prompt is declined: nothing changes.
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        Try
            ' With an empty PATH, netsh can't be found: the buttons show no box and change
            ' nothing.
            Environment.SetEnvironmentVariable("PATH", "")
            Assert.Empty(Answered(AddressOf form.Settings_Tab_Block_All_Internet_Button.PerformClick))
            Assert.Empty(Answered(AddressOf form.Settings_Tab_Unblock_All_Internet_Button.PerformClick))
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
        Assert.False(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)
        Assert.True(form.Settings_Tab_Block_All_Internet_Button.Enabled)

        ' Once netsh is found, blocking shows a Firewall box and the info panel, and disables the
        ' block button until an unblock.
        Assert.Equal({"Firewall"}, Answered(AddressOf form.Settings_Tab_Block_All_Internet_Button.PerformClick))
        Assert.True(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)
        Assert.False(form.Settings_Tab_Block_All_Internet_Button.Enabled)

        ' A fresh form still shows the block, so the state is read at load and not kept in the
        ' form.
        form = Start()
        form.Sidebar_Panel_Settings_Button.PerformClick()
        Assert.True(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)
        Assert.False(form.Settings_Tab_Block_All_Internet_Button.Enabled)
        Assert.Equal({"Firewall"}, Answered(AddressOf form.Settings_Tab_Unblock_All_Internet_Button.PerformClick))
        Assert.False(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)
        Assert.True(form.Settings_Tab_Block_All_Internet_Button.Enabled)

        form = Start()
        form.Sidebar_Panel_Settings_Button.PerformClick()
        Assert.False(form.Settings_Tab_Firewall_Block_Info_Panel.Visible)
    End Sub

    <Fact>
    Sub SendFeedbackAndTheUpdatesLabelOpenTheProductPage()
        NewFolder("")
        Dim form = Start()
        Raise(form.Send_Feedback_Label, "OnClick", EventArgs.Empty)
        Raise(form.Check_For_Updates_Label, "OnClick", EventArgs.Empty)
        ' Each click starts another process that writes the log, so the test waits until both
        ' lines appear, ten seconds at most.
        WaitFor(Function() File.Exists("explorer.log") AndAlso File.ReadAllLines("explorer.log").Length = 2)
        Assert.Equal({"https://product.example/", "https://product.example/"}, File.ReadAllLines("explorer.log"))
    End Sub

End Class
