''' <summary>
''' Checks the window behavior of the borderless form: the block page server on port 80, the update
''' check with no update server reachable, sidebar navigation, dragging and minimizing.
''' </summary>
Public Class WindowTests

    <Fact>
    Sub BlockPageAnswersEveryRequestAndCountsItWhilePort80IsFree()
        NewFolder("")
        Dim form As Form1 = Nothing
        ' With the block page on, Start shows one Blocker Web box, and with port 80 free no
        ' limited mode label.
        Assert.Equal({"Blocker Web"}, Answered(Sub() form = Start(blockPage:=True)))
        Assert.False(form.Limited_Mode_Enabled_Label.Visible)

        Using client As New Net.WebClient With {.Proxy = Nothing}
            Assert.Contains("Blocked by Blocker Web!", client.DownloadString("http://127.0.0.1/any/page"))
        End Using
        ' The attempt counter can change after the response arrives, so messages are pumped until
        ' it reads 1.
        WaitFor(Function() form.Stats_Panel_Blocked_Attempts_Label.Text = "1")
        Assert.Equal("1", form.Stats_Panel_Blocked_Attempts_Label.Text)

        ' The first server still holds port 80.
        Assert.Empty(Answered(Sub() form = Start(blockPage:=True)))
        Assert.True(form.Limited_Mode_Enabled_Label.Visible)
    End Sub

    <Fact>
    Sub UpdateCheckWithoutTheUpdateServerSaysNoNewUpdates()
        NewFolder("")
        Dim form = Start()
        Assert.Equal("No New Updates", form.Check_For_Updates_Label.Text)
        ' The failed version-file read leaves the shared flag at "False".
        Assert.Equal("False", globalvariables.ActiveInternetConnection)
    End Sub

    <Fact>
    Sub SidebarButtonsShowTheirPageAndHighlightThemselves()
        NewFolder("")
        Dim form = Start()
        ' The selected sidebar button takes this color, and the other one turns Transparent.
        Dim highlight = Color.FromArgb(29, 40, 67)

        form.Sidebar_Panel_Settings_Button.PerformClick()
        Assert.Same(form.TabPage4, form.Main_TabControl.SelectedTab)
        Assert.Equal({highlight, Color.Transparent}, {form.Sidebar_Panel_Settings_Button.BackColor, form.Sidebar_Panel_Blocked_Urls_Button.BackColor})

        form.Sidebar_Panel_Blocked_Urls_Button.PerformClick()
        Assert.Same(form.TabPage1, form.Main_TabControl.SelectedTab)
        Assert.Equal({highlight, Color.Transparent}, {form.Sidebar_Panel_Blocked_Urls_Button.BackColor, form.Sidebar_Panel_Settings_Button.BackColor})
    End Sub

    <Fact>
    Sub DraggingTheTitleBarOrTheFormMovesItAndTheDashMinimizesIt()
        NewFolder("")
        Dim form = Start()
        For Each dragged As Control In {form.TopBar_Panel, form}
            Dim before = form.Location
            ' Press at (10,10), then move to (40,25): the form moves by (30,15), both for the
            ' title bar panel and for the form itself.
            Raise(dragged, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Raise(dragged, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 40, 25, 0))
            Assert.Equal(New Point(before.X + 30, before.Y + 15), form.Location)
        Next

        Raise(form.Main_Title_Bar_Panel_Minimize_Label, "OnClick", EventArgs.Empty)
        WaitFor(Function() form.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, form.WindowState)
    End Sub

End Class
