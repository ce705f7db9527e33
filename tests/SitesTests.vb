Public Class SitesTests

    ' The "+" button, then the Add URL panel's Add; returns the captions of the message boxes that it shows.
    Private Function Add(form As Form1, address As String, reason As String) As List(Of String)
        form.Blocked_Urls_DataGridView_Add_Button.PerformClick()
        form.Add_URL_Panel_URL_TextBox.Text = address
        form.Add_URL_Panel_Reason_ComboBox.Text = reason
        ' Only the panel's Add goes through Answered, since it is the step that may show a message
        ' box.
        Return Answered(AddressOf form.Add_URL_Panel_Add_Button.PerformClick)
    End Function

    <Fact>
    Sub AddCleansTheAddressAndWritesActiveOrPausedLinesForItAndItsWwwForm()
        NewFolder("# keep")
        Dim form = Start()

        Assert.Empty(Add(form, " https://www.Example.org/ ", "Distraction"))
        Dim row = form.Blocked_Urls_DataGridView.Rows(0)
        ' The row holds the cleaned URL, today's date as yyyy-MM-dd and the chosen reason.
        Assert.Equal({"example.org", Now.ToString("yyyy-MM-dd"), "Distraction"}, row.Cells.Cast(Of DataGridViewCell)().Select(Function(cell) CStr(cell.Value)))
        ' The existing "# keep" line stays first and the new lines follow it.
        Assert.Equal({"# keep", "127.0.0.1 example.org", "127.0.0.1 www.example.org"}, File.ReadAllLines(Hosts))
        Assert.Equal("example.org", form.Stats_Panel_Recent_Url_Blocked_Label.Text)
        Assert.False(form.Add_URL_Panel.Visible)

        ' Unchecking turns the two lines already written into #bw paused lines, and the next site
        ' is then added paused as well.
        form.Stats_Panel_Blocking_CheckBox.Checked = False
        Add(form, "http://news.site", "Other")
        Assert.Equal({"# keep", "#bw127.0.0.1 example.org", "#bw127.0.0.1 www.example.org", "#bw127.0.0.1 news.site", "#bw127.0.0.1 www.news.site"}, File.ReadAllLines(Hosts))

        form.Blocked_Urls_DataGridView_Add_Button.PerformClick()
        Assert.True(form.Add_URL_Panel.Visible)
        Raise(form.Add_URL_Panel_Close_Label, "OnClick", EventArgs.Empty)
        Assert.False(form.Add_URL_Panel.Visible)

        ' A hosts file that can't be written: the row is added and the limited mode label tells why.
        form.Stats_Panel_Blocking_CheckBox.Checked = True
        ' FileShare.Read lets others read but not write, so the program's write to hosts fails
        ' while this stream is open.
        Using locked As New FileStream(Hosts, FileMode.Open, FileAccess.Read, FileShare.Read)
            Add(form, "third.net", "Other")
        End Using
        ' Three rows: the failed write does not take back the row it added.
        Assert.Equal(3, form.Blocked_Urls_DataGridView.Rows.Count)
        Assert.True(form.Limited_Mode_Enabled_Label.Visible)
    End Sub

    <Fact>
    Sub AddStopsAtFiveSitesWithTheLimitMessage()
        NewFolder("127.0.0.1 a1.com" & vbLf & "127.0.0.1 a2.com" & vbLf & "127.0.0.1 a3.com" & vbLf & "127.0.0.1 a4.com")
        Dim form = Start()

        ' Four sites plus a5.com makes five: the row is added, yet a BlockerWeb box already shows.
        Assert.Equal({"BlockerWeb"}, Add(form, "a5.com", "Other"))
        Assert.Equal(5, form.Blocked_Urls_DataGridView.Rows.Count)
        ' a6.com would be the sixth site: the same box shows, and no row and no hosts line are
        ' added.
        Assert.Equal({"BlockerWeb"}, Add(form, "a6.com", "Other"))
        Assert.Equal(5, form.Blocked_Urls_DataGridView.Rows.Count)
        Assert.DoesNotContain("127.0.0.1 a6.com", File.ReadAllLines(Hosts))
    End Sub

    <Fact>
    Sub RemoveSelectedDeletesTheRowsAndTheirActiveAndPausedLines()
        NewFolder("127.0.0.1 a.com" & vbLf & "127.0.0.1 b.org" & vbLf & "127.0.0.1 c.net")
        Dim form = Start()
        ' The grid was filled from the first text at Start; the file is then replaced so removal
        ' can be checked on a mix of active and paused lines.
        File.WriteAllLines(Hosts, {"# keep", "127.0.0.1 a.com", "#bw127.0.0.1 www.a.com", "127.0.0.1 b.org", "127.0.0.1 www.b.org", "#bw127.0.0.1 c.net", "127.0.0.1 www.c.net"})

        form.Blocked_Urls_DataGridView.ClearSelection()
        form.Blocked_Urls_DataGridView.Rows(0).Selected = True
        ' Rows 0 and 2 are a.com and c.net; unselected b.org keeps both its lines, and "# keep"
        ' stays.
        form.Blocked_Urls_DataGridView.Rows(2).Selected = True
        form.Blocked_Urls_DataGridView_Remove_Button.PerformClick()

        Assert.Equal({"b.org"}, Urls(form))
        Assert.Equal({"# keep", "127.0.0.1 b.org", "127.0.0.1 www.b.org"}, File.ReadAllLines(Hosts))

        ' A row whose lines can't be deleted stays, and the limited mode label tells why.
        form.Blocked_Urls_DataGridView.Rows(0).Selected = True
        Using locked As New FileStream(Hosts, FileMode.Open, FileAccess.Read, FileShare.Read)
            form.Blocked_Urls_DataGridView_Remove_Button.PerformClick()
        End Using
        Assert.Equal({"b.org"}, Urls(form))
        Assert.True(form.Limited_Mode_Enabled_Label.Visible)
    End Sub

    <Fact>
    Sub SearchShowsOnlyTheRowsWhoseUrlHoldsTheText()
        NewFolder("127.0.0.1 news.com" & vbLf & "127.0.0.1 b.org" & vbLf & "127.0.0.1 mynews.net")
        Dim form = Start()

        form.Blocked_Urls_DataGridView_Search_TextBox.Text = "news"
        ' "news" is found in news.com and mynews.net but not in b.org, so visibility reads True,
        ' False, True.
        Assert.Equal({True, False, True}, form.Blocked_Urls_DataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Visible))
    End Sub

End Class
