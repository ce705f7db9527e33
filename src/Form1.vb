Imports System.IO
Imports System.Net
Imports System.Text

Public Class Form1

    Dim MaximumAllowedUrls As Integer = 5

    Dim startPoint As Point

    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub

    ''' <summary>
    ''' startPoint is the cursor position inside the control at mouse-down. The form moves by how
    ''' far the cursor has drifted from it.
    ''' </summary>
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    ' This allows to drag the whole window by dragging the panel at the top. 
    Private Sub TopBar_Panel_MouseDown(sender As Object, e As MouseEventArgs) Handles TopBar_Panel.MouseDown
        startPoint = e.Location
    End Sub

    ''' <summary>
    ''' TopBar_Panel sits at (0,0), so its coordinates equal the form's and the same math applies.
    ''' </summary>
    Private Sub TopBar_Panel_MouseMove(sender As Object, e As MouseEventArgs) Handles TopBar_Panel.MouseMove
        If e.Button = MouseButtons.Left Then
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim currentVersionNumber As String = "1.1.3.0"

        Try
            ' Initialize the WebClient
            Dim wc As New WebClient()

            ' Get the content of the txt file as a string
            Dim content As String = wc.DownloadString("https://downloads.example/blockerweb-latest-version.txt")

            ' Split the content into lines
            Dim lines As String() = content.Split(Environment.NewLine)

            ' Loop through each line and look for the "newversion=" line
            For Each line As String In lines
                ' The match is case-sensitive, so the remote file must use lowercase
                ' "newversion=".
                If line.Contains("newversion=") Then
                    ' Extract the value after "newversion="
                    Dim newversion As String = line.Replace("newversion=", "").Trim()
                    If New Version(newversion) > New Version(currentVersionNumber) Then
                        Check_For_Updates_Label.Text = "New Update Available"
                        Check_For_Updates_Label.ForeColor = Color.FromArgb(67, 255, 65) '#43ff41
                    End If

                    ' Set only when a newversion= line is found. Any exception, such as no network
                    ' or a non-numeric version, goes to the Catch instead.
                    globalvariables.ActiveInternetConnection = "True"


                End If
            Next

        Catch ex As Exception
            Check_For_Updates_Label.Text = "No New Updates"
            globalvariables.ActiveInternetConnection = "False"
        End Try

        BackColor = Color.FromArgb(24, 33, 57) '#181f39
        Sidebar_Panel.BackColor = Color.FromArgb(24, 33, 57) '#181f39
        TopBar_Panel.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Main_Panel.BackColor = Color.FromArgb(24, 33, 57) '#181f39
        Stats_Panel.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        StatusBar_Panel.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Add_URL_Panel.BackColor = Color.FromArgb(28, 32, 48) '#1c2030
        Block_Search_and_Social_Panel.BackColor = Color.FromArgb(28, 32, 48) '#1c2030
        Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.BackColor = Color.FromArgb(29, 40, 67) '#1d2843

        Sidebar_Panel_Blocked_Urls_Button.FlatAppearance.MouseOverBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_History_Button.FlatAppearance.MouseOverBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_Whitelist_Button.FlatAppearance.MouseOverBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_Settings_Button.FlatAppearance.MouseOverBackColor = Color.FromArgb(29, 40, 67) '#1d2843

        Sidebar_Panel_Blocked_Urls_Button.FlatAppearance.MouseDownBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_History_Button.FlatAppearance.MouseDownBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_Whitelist_Button.FlatAppearance.MouseDownBackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Sidebar_Panel_Settings_Button.FlatAppearance.MouseDownBackColor = Color.FromArgb(29, 40, 67) '#1d2843

        Main_TabControl.TabPages.Item(0).BackColor = Color.FromArgb(24, 33, 57) '#181f39
        Main_TabControl.TabPages.Item(1).BackColor = Color.FromArgb(24, 33, 57) '#181f39
        Main_TabControl.TabPages.Item(2).BackColor = Color.FromArgb(24, 33, 57) '#181f39
        Main_TabControl.TabPages.Item(3).BackColor = Color.FromArgb(24, 33, 57) '#181f39

        Main_TabControl.Appearance = TabAppearance.FlatButtons
        ' A 1-pixel item size with fixed flat buttons hides the tab strip. Pages are chosen only
        ' through SelectedIndex from the sidebar.
        Main_TabControl.ItemSize = New Size(0, 1)
        Main_TabControl.SizeMode = TabSizeMode.Fixed

        ' DataGridView formatting for each gridview
        ' Blocked Urls

        With Blocked_Urls_DataGridView

            ' General DataGridView settings
            .BackgroundColor = Color.FromArgb(29, 40, 67) ' #1d2843 - grid background
            .GridColor = Color.FromArgb(29, 40, 67)       ' #1d2843 - grid line color
            .BorderStyle = BorderStyle.None               ' Removes outer border

            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .RowHeadersVisible = False ' Removes the row header (arrow column)   
            .EnableHeadersVisualStyles = False

            ' Header row styling
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Bold)

            ' Row cells default styling
            .DefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .DefaultCellStyle.ForeColor = Color.White
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(36, 99, 235) ' #2563EB - selected row
            .DefaultCellStyle.SelectionForeColor = Color.White

            ' Text font updates
            .Font = New Font("Segoe UI", 10)

            ' Row height update
            .RowTemplate.Height = 32

            ' Column lines in header
            .AdvancedColumnHeadersBorderStyle.All = DataGridViewAdvancedCellBorderStyle.None

        End With


        ' The history datagridview
        With History_DataGridView

            ' General DataGridView settings
            .BackgroundColor = Color.FromArgb(29, 40, 67) ' #1d2843 - grid background
            .GridColor = Color.FromArgb(29, 40, 67)       ' #1d2843 - grid line color
            .BorderStyle = BorderStyle.None               ' Removes outer border

            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .RowHeadersVisible = False ' Removes the row header (arrow column)   
            .EnableHeadersVisualStyles = False

            ' Header row styling
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Bold)

            ' Row cells default styling
            .DefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .DefaultCellStyle.ForeColor = Color.White
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(36, 99, 235) ' #2563EB - selected row
            .DefaultCellStyle.SelectionForeColor = Color.White

            ' Text font updates
            .Font = New Font("Segoe UI", 10)

            ' Row height update
            .RowTemplate.Height = 32

            ' Column lines in header
            .AdvancedColumnHeadersBorderStyle.All = DataGridViewAdvancedCellBorderStyle.None
        End With


        ' The whitelist datagridview
        With Whitelist_Urls_DataGridView

            ' General DataGridView settings
            .BackgroundColor = Color.FromArgb(29, 40, 67) ' #1d2843 - grid background
            .GridColor = Color.FromArgb(29, 40, 67)       ' #1d2843 - grid line color
            .BorderStyle = BorderStyle.None               ' Removes outer border

            .CellBorderStyle = DataGridViewCellBorderStyle.None
            .RowHeadersVisible = False ' Removes the row header (arrow column)   
            .EnableHeadersVisualStyles = False

            ' Header row styling
            .ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            .ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI", 10, FontStyle.Bold)

            ' Row cells default styling
            .DefaultCellStyle.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
            .DefaultCellStyle.ForeColor = Color.White
            .DefaultCellStyle.SelectionBackColor = Color.FromArgb(36, 99, 235) ' #2563EB - selected row
            .DefaultCellStyle.SelectionForeColor = Color.White

            ' Text font updates
            .Font = New Font("Segoe UI", 10)

            ' Row height update
            .RowTemplate.Height = 32

            ' Column lines in header
            .AdvancedColumnHeadersBorderStyle.All = DataGridViewAdvancedCellBorderStyle.None
        End With


        ' Set colours for other UI elements

        Blocked_Urls_DataGridView_Remove_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Blocked_Urls_DataGridView_Search_TextBox.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        History_TextBox.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Whitelist_Urls_TextBox.BackColor = Color.FromArgb(29, 40, 67) '#1d2843

        Blocked_Urls_DataGridView_Add_Button.BackColor = Color.FromArgb(36, 108, 255) '#246cff
        Sidebar_Panel_Blocked_Urls_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Send_Feedback_Label.ForeColor = Color.FromArgb(86, 164, 254) '#56a4fe


        Settings_Tab_Block_Search_and_Social_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Settings_Tab_Block_All_Internet_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Settings_Tab_Unblock_All_Internet_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843

        Block_Search_and_Social_Panel_Block_Using_Firewall_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Block_Search_and_Social_Block_Using_Hosts_Panel_Button.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Settings_Tab_Block_All_Internet_Warning_Label.BackColor = Color.FromArgb(29, 40, 67) '#1d2843
        Settings_Tab_Show_Custom_Webpage_CheckBox.BackColor = Color.FromArgb(29, 40, 67) '#1d2843

        ' Determine if firewall rule is present or not and show message
        Try

            Dim checkProcess As New Process()
            checkProcess.StartInfo.FileName = "netsh"
            checkProcess.StartInfo.Arguments = "advfirewall firewall show rule name=""Block All Web"""
            checkProcess.StartInfo.RedirectStandardOutput = True
            checkProcess.StartInfo.UseShellExecute = False
            checkProcess.StartInfo.CreateNoWindow = True
            checkProcess.Start()

            ' The output is read fully before waiting, so a full output pipe cannot stall netsh
            ' while this thread waits.
            Dim result As String = checkProcess.StandardOutput.ReadToEnd()
            checkProcess.WaitForExit()

            ' If rule exists, show the info panel
            If Not result.Contains("No rules match the specified criteria.") Then
                Settings_Tab_Firewall_Block_Info_Panel.Visible = True
                Settings_Tab_Block_All_Internet_Button.Enabled = False
            Else
                Settings_Tab_Firewall_Block_Info_Panel.Visible = False
            End If

        Catch ex As Exception
            Settings_Tab_Firewall_Block_Info_Panel.Visible = False
        End Try


        ' Check hosts back up has been made

        Try
            ' The backup is made only once and an existing .bak is never overwritten, so it keeps
            ' the first copy taken. Copy errors are ignored.
            Dim backupPath As String = globalvariables.HostsFile & ".bak"
            If Not System.IO.File.Exists(backupPath) Then
                System.IO.File.Copy(globalvariables.HostsFile, backupPath)
            End If
        Catch ex As Exception
        End Try

        ' Load website urls from hosts file to datagridview on startup
        LoadBlockedHostsToGrid()

        ' On startup, check if custom web page is enabled
        ' Create a new server on port 80 that will listen and display page
        If Settings_Tab_Show_Custom_Webpage_CheckBox.Checked = True Then
            StartLocalBlockerWebServer()
        End If

    End Sub

    ' Main toolbar buttons, minimize, close
    Private Sub Main_Title_Bar_Panel_Minimize_Label_Click(sender As Object, e As EventArgs) Handles Main_Title_Bar_Panel_Minimize_Label.Click
        ShowInTaskbar = True
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' End stops the process at once without FormClosing. The listener thread stops with it, and
    ''' the hosts entries stay as they are.
    ''' </summary>
    Private Sub Main_Title_Bar_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Main_Title_Bar_Panel_Close_Label.Click

        End

    End Sub

    ' Sidebar buttons for different tabs
    Private Sub Sidebar_Panel_Blocked_Urls_Button_Click(sender As Object, e As EventArgs) Handles Sidebar_Panel_Blocked_Urls_Button.Click
        ' Indices 0 to 3 follow the TabPage1 to TabPage4 order set in the designer.
        Main_TabControl.SelectedIndex = 0
        Sidebar_Panel_Blocked_Urls_Button.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
        Sidebar_Panel_History_Button.BackColor = Color.Transparent
        Sidebar_Panel_Whitelist_Button.BackColor = Color.Transparent
        Sidebar_Panel_Settings_Button.BackColor = Color.Transparent
    End Sub

    Private Sub Sidebar_Panel_History_Button_Click(sender As Object, e As EventArgs) Handles Sidebar_Panel_History_Button.Click
        Main_TabControl.SelectedIndex = 1
        Sidebar_Panel_History_Button.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
        Sidebar_Panel_Blocked_Urls_Button.BackColor = Color.Transparent
        Sidebar_Panel_Whitelist_Button.BackColor = Color.Transparent
        Sidebar_Panel_Settings_Button.BackColor = Color.Transparent
    End Sub

    Private Sub Sidebar_Panel_Whitelist_Button_Click(sender As Object, e As EventArgs) Handles Sidebar_Panel_Whitelist_Button.Click
        Main_TabControl.SelectedIndex = 2
        Sidebar_Panel_Whitelist_Button.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
        Sidebar_Panel_Blocked_Urls_Button.BackColor = Color.Transparent
        Sidebar_Panel_History_Button.BackColor = Color.Transparent
        Sidebar_Panel_Settings_Button.BackColor = Color.Transparent
    End Sub

    Private Sub Sidebar_Panel_Settings_Button_Click(sender As Object, e As EventArgs) Handles Sidebar_Panel_Settings_Button.Click
        Main_TabControl.SelectedIndex = 3
        Sidebar_Panel_Settings_Button.BackColor = Color.FromArgb(29, 40, 67) ' #1d2843
        Sidebar_Panel_Blocked_Urls_Button.BackColor = Color.Transparent
        Sidebar_Panel_History_Button.BackColor = Color.Transparent
        Sidebar_Panel_Whitelist_Button.BackColor = Color.Transparent
    End Sub

    ' Add / remove button for datagrid on blocked urls
    Private Sub Blocked_Urls_DataGridView_Add_Button_Click(sender As Object, e As EventArgs) Handles Blocked_Urls_DataGridView_Add_Button.Click
        ' Show the Add URL panel and center it
        Add_URL_Panel.Visible = True
        ' Integer division centres the panel in the client area; a 370-wide panel in 1180 gets
        ' Left 405.
        Add_URL_Panel.Left = (Me.ClientSize.Width - Add_URL_Panel.Width) \ 2
        Add_URL_Panel.Top = (Me.ClientSize.Height - Add_URL_Panel.Height) \ 2
    End Sub

    Private Sub Blocked_Urls_DataGridView_Remove_Button_Click(sender As Object, e As EventArgs) Handles Blocked_Urls_DataGridView_Remove_Button.Click
        ' Each removed row has both its active and paused hosts lines deleted, whatever the
        ' Blocking state. A row whose lines can't be deleted stays.
        For Each row As DataGridViewRow In Blocked_Urls_DataGridView.SelectedRows
            If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing Then
                Dim domain As String = row.Cells(0).Value.ToString().Trim()
                If domain <> "" Then
                    Try
                        RemoveSingleWebsiteFromHosts(domain)
                        Blocked_Urls_DataGridView.Rows.Remove(row)
                    Catch ex As Exception
                        Limited_Mode_Enabled_Label.Visible = True
                    End Try
                End If
            End If
        Next
    End Sub

    Private Sub Blocked_Urls_DataGridView_Search_TextBox_TextChanged(sender As Object, e As EventArgs) Handles Blocked_Urls_DataGridView_Search_TextBox.TextChanged

        ' Search datagridview
        For Each row As DataGridViewRow In Blocked_Urls_DataGridView.Rows
            row.Visible = row.Cells("URL").Value.ToString().Contains(Blocked_Urls_DataGridView_Search_TextBox.Text)
        Next

    End Sub

    ' Add button on the add url panel
    Private Sub Add_URL_Panel_Add_Button_Click(sender As Object, e As EventArgs) Handles Add_URL_Panel_Add_Button.Click

        ' Clean domain
        Dim DomainWebsiteAddress As String = Add_URL_Panel_URL_TextBox.Text.Trim().ToLower()
        DomainWebsiteAddress = DomainWebsiteAddress.Replace("https://", "").Replace("http://", "")

        ' Optionally remove "www." from the beginning
        If DomainWebsiteAddress.StartsWith("www.") Then
            DomainWebsiteAddress = DomainWebsiteAddress.Substring(4)
        End If

        ' Remove trailing slash if any
        DomainWebsiteAddress = DomainWebsiteAddress.TrimEnd("/"c)


        ' The limit counts grid rows, not distinct sites. Rows loaded from the hosts file count
        ' toward it too.
        If Blocked_Urls_DataGridView.Rows.Count < MaximumAllowedUrls Then
            Blocked_Urls_DataGridView.Rows.Add(DomainWebsiteAddress, Now.ToString("yyyy-MM-dd"), Add_URL_Panel_Reason_ComboBox.Text)
        End If


        ' The message shows as soon as the fifth row lands. With 4 rows, adding makes 5, and 5 > 4
        ' shows it. With 5 rows nothing is added, and the message shows again.
        If Blocked_Urls_DataGridView.Rows.Count > (MaximumAllowedUrls - 1) Then

            MessageBox.Show("Website limit reached (" & MaximumAllowedUrls & " URLs)." & vbCrLf & "Upgrade to a higher BlockerWeb to add more websites.", "BlockerWeb", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

        ' If blocking is active, block new website as its added to the grid
        If Stats_Panel_Blocking_CheckBox.Checked = True Then
            Try
                BlockAllWebsitesInGrid()
            Catch ex As Exception
                Limited_Mode_Enabled_Label.Visible = True
            End Try
        End If

        If Stats_Panel_Blocking_CheckBox.Checked = False Then
            ' Don't block the website
            UnblockAllWebsitesInGrid()

        End If

        ' Update recent url display on stats page
        Stats_Panel_Recent_Url_Blocked_Label.Text = DomainWebsiteAddress

        ' Hide addurl panel
        Add_URL_Panel.Visible = False

    End Sub

    Private Sub Add_URL_Panel_Close_Label_Click(sender As Object, e As EventArgs) Handles Add_URL_Panel_Close_Label.Click
        Add_URL_Panel.Visible = False
    End Sub

    Private Sub BlockSingleWebsite(url As String)
        Dim ipEntry As String = "127.0.0.1 " & url
        Dim wwwEntry As String = "127.0.0.1 www." & url.Replace("www.", "")

        ' Read current hosts file
        Dim lines As List(Of String) = File.ReadAllLines(globalvariables.HostsFile).ToList()

        ' First replace any "#bw" hidden entries with real ones

        For i As Integer = 0 To lines.Count - 1
            ' Paused lines are rewritten in place, not appended, so no duplicate appears and file
            ' order is kept. The match is exact: "#bw" directly followed by the entry, with no
            ' space between them.
            If lines(i).Trim() = "#bw" & ipEntry Then
                lines(i) = ipEntry
            End If
            If lines(i).Trim() = "#bw" & wwwEntry Then
                lines(i) = wwwEntry
            End If
        Next

        ' Add entries only if not present
        If Not lines.Any(Function(line) line.Trim() = ipEntry) Then
            lines.Add(ipEntry)
        End If
        If Not lines.Any(Function(line) line.Trim() = wwwEntry) Then
            lines.Add(wwwEntry)
        End If


        ' Write updated file
        File.WriteAllLines(globalvariables.HostsFile, lines)
    End Sub


    Private Sub BlockAllWebsitesInGrid()
        For Each row As DataGridViewRow In Blocked_Urls_DataGridView.Rows
            If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing Then
                Dim domain As String = row.Cells(0).Value.ToString().Trim()
                If domain <> "" Then
                    BlockSingleWebsite(domain)
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Pauses a site instead of removing it. The "#bw" prefix makes the hosts line a comment, while
    ''' LoadBlockedHostsToGrid can still find the domain. Missing entries are added first, so every
    ''' grid domain ends up with a paused line.
    ''' </summary>
    Private Sub UnblockSingleWebsite(url As String)
        Dim ipEntry As String = "127.0.0.1 " & url
        Dim wwwEntry As String = "127.0.0.1 www." & url.Replace("www.", "")

        ' Read current hosts file
        Dim lines As List(Of String) = File.ReadAllLines(globalvariables.HostsFile).ToList()

        ' Ensure entries exist (in case they were removed); an entry already paused is present

        If Not lines.Any(Function(line) line.Trim() = ipEntry OrElse line.Trim() = "#bw" & ipEntry) Then
            lines.Add(ipEntry)
        End If
        If Not lines.Any(Function(line) line.Trim() = wwwEntry OrElse line.Trim() = "#bw" & wwwEntry) Then
            lines.Add(wwwEntry)
        End If

        ' Comment out entries (only if not already commented)
        For i As Integer = 0 To lines.Count - 1
            ' A paused line no longer equals ipEntry once trimmed, so it is never prefixed twice.
            If lines(i).Trim() = ipEntry AndAlso Not lines(i).Trim().StartsWith("#bw") Then
                lines(i) = "#bw" & lines(i)
            End If
            If lines(i).Trim() = wwwEntry AndAlso Not lines(i).Trim().StartsWith("#bw") Then
                lines(i) = "#bw" & lines(i)
            End If
        Next

        ' Try to write updated file
        Try
            File.WriteAllLines(globalvariables.HostsFile, lines)
        Catch ex As Exception
            Limited_Mode_Enabled_Label.Visible = True
        End Try
    End Sub

    Private Sub UnblockAllWebsitesInGrid()
        For Each row As DataGridViewRow In Blocked_Urls_DataGridView.Rows
            If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing Then
                Dim domain As String = row.Cells(0).Value.ToString().Trim()
                If domain <> "" Then
                    UnblockSingleWebsite(domain)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Deletes both the active and the "#bw" paused forms, matching whole trimmed lines only. Other
    ''' lines, including other addresses for the same name, are kept in their original order.
    ''' </summary>
    Private Sub RemoveSingleWebsiteFromHosts(url As String)
        Dim ipEntry As String = "127.0.0.1 " & url
        Dim wwwEntry As String = "127.0.0.1 www." & url.Replace("www.", "")

        ' Read current hosts file
        Dim lines As List(Of String) = File.ReadAllLines(globalvariables.HostsFile).ToList()


        ' Remove both visible and hidden versions of the entries
        lines = lines.Where(Function(line)
                                Dim trimmed = line.Trim()
                                Return trimmed <> ipEntry AndAlso
                               trimmed <> wwwEntry AndAlso
                               trimmed <> "#bw" & ipEntry AndAlso
                               trimmed <> "#bw" & wwwEntry
                            End Function).ToList()

        ' Save updated hosts file
        File.WriteAllLines(globalvariables.HostsFile, lines)
    End Sub


    Public Sub StartLocalBlockerWebServer()
        Try
            Dim server As New HttpListener()
            server.Prefixes.Add("http://*:80/")
            ' Start throws when the process lacks permission to bind port 80 on all hosts. The
            ' Catch then shows the limited mode label.
            server.Start()

            Task.Run(Sub()
                         While True
                             Dim context = server.GetContext()
                             Dim response = context.Response
                             Dim buffer = Encoding.UTF8.GetBytes("<html><head><title>Blocked</title></head><body style='font-family:sans-serif;text-align:center;padding-top:50px;'><h1>Blocked by Blocker Web!</h1><p>This website has been blocked on this computer.</p></body></html>")
                             ' The length is set before the body is written, as HttpListener
                             ' requires.
                             ' A browser that closes the connection first fails only its own answer.
                             Try
                                 response.ContentLength64 = buffer.Length
                                 response.OutputStream.Write(buffer, 0, buffer.Length)
                                 response.OutputStream.Close()
                             Catch ex As Exception
                             End Try
                             ' Controls belong to the UI thread, so the counter update is
                             ' marshalled through Invoke.
                             Me.Invoke(New MethodInvoker(Sub() Stats_Panel_Blocked_Attempts_Label.Text = Stats_Panel_Blocked_Attempts_Label.Text + 1))
                         End While
                     End Sub)

            MessageBox.Show("Local Blocker Web server started on port 80." & vbCrLf & "Leave this app running to show the block page.", "Blocker Web")
        Catch ex As Exception
            Limited_Mode_Enabled_Label.Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' The hosts file is the only store. The grid is rebuilt from it on each load, so the date and
    ''' reason entered in the add panel are lost and replaced by "Unknown" and "Blocked by hosts
    ''' file".
    ''' </summary>
    Private Sub LoadBlockedHostsToGrid()
        If Not File.Exists(globalvariables.HostsFile) Then
            MessageBox.Show("Hosts file not found!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim lines As String() = File.ReadAllLines(globalvariables.HostsFile)

        Blocked_Urls_DataGridView.Rows.Clear()

        For Each line In lines
            Dim trimmedLine As String = line.Trim()

            ' Handle both blocked (127.0.0.1) and previously blocked (#bw...) entries
            If trimmedLine.StartsWith("127.0.0.1") OrElse trimmedLine.Contains("#bw") Then
                Dim parts As String() = trimmedLine.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)

                If parts.Length >= 2 Then
                    Dim domain As String = parts(1)

                    ' Skip localhost and duplicates, and the www. line that is written beside a
                    ' site's own line
                    If Not domain.Equals("localhost", StringComparison.OrdinalIgnoreCase) Then
                        Dim alreadyExists As Boolean = False

                        For Each row As DataGridViewRow In Blocked_Urls_DataGridView.Rows
                            If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing AndAlso (row.Cells(0).Value.ToString().Equals(domain, StringComparison.OrdinalIgnoreCase) OrElse ("www." & row.Cells(0).Value.ToString()).Equals(domain, StringComparison.OrdinalIgnoreCase)) Then
                                alreadyExists = True
                                Exit For
                            End If
                        Next

                        If Not alreadyExists Then
                            Blocked_Urls_DataGridView.Rows.Add(domain, "Unknown", "Blocked by hosts file")


                            ' Any paused entry unticks Blocking, which fires the CheckedChanged
                            ' handler at once. That handler pauses every row already in the grid
                            ' and flushes DNS, all during form load.
                            If trimmedLine.Contains("#bw") Then
                                Stats_Panel_Blocking_CheckBox.Checked = False
                            End If

                        End If
                    End If
                End If
            End If
        Next
    End Sub


    ' When the checkbox for block all websites is clicked
    ' If checked, add each website to the hosts file by running the block function

    Private Sub Stats_Panel_Blocking_CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Stats_Panel_Blocking_CheckBox.CheckedChanged
        ' A hosts error shows the limited mode label and leaves the count label unchanged.
        Try
            If Stats_Panel_Blocking_CheckBox.Checked = True Then
                BlockAllWebsitesInGrid()

                ' Count the number of websites being blocked
                Dim blockedCount As Integer = 0
                For Each row As DataGridViewRow In Blocked_Urls_DataGridView.Rows
                    If Not row.IsNewRow AndAlso row.Cells(0).Value IsNot Nothing AndAlso row.Cells(0).Value.ToString().Trim() <> "" Then
                        blockedCount += 1
                    End If
                Next

                ' Update the UI label with blocked URL count
                Stats_Panel_NumberUrls_Blocked_Label.Text = blockedCount


            Else
                UnblockAllWebsitesInGrid()
                Stats_Panel_NumberUrls_Blocked_Label.Text = "0"

            End If

        Catch ex As Exception
            Limited_Mode_Enabled_Label.Visible = True
        End Try

        ' A separate Try, so the flush runs even when the hosts edit failed. Without it, cached
        ' lookups keep blocked or unblocked names resolving as before. WaitForExit holds the UI
        ' thread until ipconfig ends.
        Try
            ' These lines reset the DNS cache which if not done will let some websites stay active in browsers etc
            Dim flushProcess As New Process()
            flushProcess.StartInfo.FileName = "ipconfig"
            flushProcess.StartInfo.Arguments = "/flushdns"
            flushProcess.StartInfo.Verb = "runas" ' Ensures elevation
            flushProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            flushProcess.Start()
            flushProcess.WaitForExit()

        Catch ex As Exception
        End Try
    End Sub

    ' This lets the blocker block the entire web except for whitelist urls

    Private Sub Settings_Tab_Block_All_Internet_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Block_All_Internet_Button.Click

        Dim psi As New ProcessStartInfo()
        psi.FileName = "netsh"
        ' Blocks outbound TCP on ports 80 and 443 only; other ports and UDP are untouched. The
        ' rule name must match the one used in Form1_Load and the delete command.
        psi.Arguments = "advfirewall firewall add rule name=""Block All Web"" dir=out action=block protocol=TCP remoteport=80,443"
        psi.Verb = "runas" ' Triggers UAC prompt
        psi.WindowStyle = ProcessWindowStyle.Hidden

        ' The "runas" verb raises a UAC prompt. If the prompt is declined, Process.Start throws,
        ' and the rule and the page stay as they were.
        Try
            Process.Start(psi).WaitForExit()
        Catch ex As Exception
            Exit Sub
        End Try

        MessageBox.Show("All web traffic is now blocked by firewall rule.", "Firewall")

        ' Update UI
        Settings_Tab_Firewall_Block_Info_Panel.Visible = True
        Settings_Tab_Block_All_Internet_Button.Enabled = False

    End Sub

    ' This removes the full web block

    Private Sub Settings_Tab_Unblock_All_Internet_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Unblock_All_Internet_Button.Click

        Dim psi As New ProcessStartInfo()
        psi.FileName = "netsh"
        psi.Arguments = "advfirewall firewall delete rule name=""Block All Web"""
        psi.Verb = "runas"
        psi.WindowStyle = ProcessWindowStyle.Hidden

        Try
            Process.Start(psi).WaitForExit()
        Catch ex As Exception
            Exit Sub
        End Try

        MessageBox.Show("Firewall rule removed. Web traffic is allowed.", "Firewall")

        ' Update UI
        Settings_Tab_Firewall_Block_Info_Panel.Visible = False
        Settings_Tab_Block_All_Internet_Button.Enabled = True

    End Sub

    Private Sub Settings_Tab_Block_Search_and_Social_Button_Click(sender As Object, e As EventArgs) Handles Settings_Tab_Block_Search_and_Social_Button.Click
        ' Show the block search and social panel and center it
        Block_Search_and_Social_Panel.Visible = True
        Block_Search_and_Social_Panel.Left = (Me.ClientSize.Width - Block_Search_and_Social_Panel.Width) \ 2
        Block_Search_and_Social_Panel.Top = (Me.ClientSize.Height - Block_Search_and_Social_Panel.Height) \ 2
    End Sub

    Private Sub Send_Feedback_Label_Click(sender As Object, e As EventArgs) Handles Send_Feedback_Label.Click

        Process.Start("explorer.exe", "https://product.example/")

    End Sub

    Private Sub Check_For_Updates_Label_Click(sender As Object, e As EventArgs) Handles Check_For_Updates_Label.Click
        Process.Start("explorer.exe", "https://product.example/")
    End Sub
End Class
