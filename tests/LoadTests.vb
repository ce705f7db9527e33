''' <summary>
''' Starts the form on prepared hosts files and checks the grid, the window's look and the hosts
''' backup; with no hosts file, load shows one "Error" box and an empty grid.
''' </summary>
Public Class LoadTests

    <Fact>
    Sub StartShowsTheMainWindowWithTheHostsSitesAndBacksUpTheHostsFileOnce()
        NewFolder("# 127.0.0.1 commented.com" & vbLf & "127.0.0.1 localhost" & vbLf & "127.0.0.1 a.com" & vbLf & "#bw127.0.0.1 b.org" & vbLf & "#bw127.0.0.1 www.b.org" & vbLf & "127.0.0.1  A.com" & vbLf & "127.0.0.1 www.a.com")
        Dim original = File.ReadAllText(Hosts)
        Dim form = Start()

        Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.Same(form.TabPage1, form.Main_TabControl.SelectedTab)
        Assert.Equal({"a.com", "b.org"}, Urls(form))
        Assert.False(form.Stats_Panel_Blocking_CheckBox.Checked)
        Assert.Equal(original, File.ReadAllText(Hosts & ".bak"))

        File.WriteAllText(Hosts, "127.0.0.1 c.net")
        Start()
        Assert.Equal(original, File.ReadAllText(Hosts & ".bak"))
    End Sub

    <Fact>
    Sub StartWithoutAHostsFileSaysSo()
        NewFolder(Nothing)
        Dim form As Form1 = Nothing
        Assert.Equal({"Error"}, Answered(Sub() form = Start()))
        Assert.Empty(Urls(form))
    End Sub

End Class
