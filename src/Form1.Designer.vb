<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Sidebar_Panel = New System.Windows.Forms.Panel()
        Me.Sidebar_Panel_Settings_Button = New System.Windows.Forms.Button()
        Me.Sidebar_Panel_Whitelist_Button = New System.Windows.Forms.Button()
        Me.Sidebar_Panel_History_Button = New System.Windows.Forms.Button()
        Me.Sidebar_Panel_Blocked_Urls_Button = New System.Windows.Forms.Button()
        Me.TopBar_Panel = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Main_Title_Bar_Panel_Minimize_Label = New System.Windows.Forms.Label()
        Me.Main_Title_Bar_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Stats_Panel = New System.Windows.Forms.Panel()
        Me.Stats_Panel_Blocked_Attempts_Label = New System.Windows.Forms.Label()
        Me.Stats_Panel_Recent_Url_Blocked_Label = New System.Windows.Forms.Label()
        Me.Stats_Panel_NumberUrls_Blocked_Label = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Stats_Panel_Blocking_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Main_Panel = New System.Windows.Forms.Panel()
        Me.Main_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Blocked_Urls_DataGridView = New System.Windows.Forms.DataGridView()
        Me.URL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateAdded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reason = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Blocked_Urls_DataGridView_Add_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Blocked_Urls_DataGridView_Search_TextBox = New System.Windows.Forms.TextBox()
        Me.Blocked_Urls_DataGridView_Remove_Button = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.History_DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.History_TextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Whitelist_Urls_DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Whitelist_Urls_TextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Settings_Tab_Firewall_Block_Info_Panel = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Settings_Tab_Block_All_Internet_Warning_Label = New System.Windows.Forms.Label()
        Me.Settings_Tab_Block_Search_and_Social_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Unblock_All_Internet_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Block_All_Internet_Button = New System.Windows.Forms.Button()
        Me.Settings_Tab_Save_Button = New System.Windows.Forms.Button()
        Me.StatusBar_Panel = New System.Windows.Forms.Panel()
        Me.Limited_Mode_Enabled_Label = New System.Windows.Forms.Label()
        Me.Check_For_Updates_Label = New System.Windows.Forms.Label()
        Me.Send_Feedback_Label = New System.Windows.Forms.Label()
        Me.Add_URL_Panel = New System.Windows.Forms.Panel()
        Me.Add_URL_Panel_Close_Label = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Add_URL_Panel_Reason_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Add_URL_Panel_Add_Button = New System.Windows.Forms.Button()
        Me.Add_URL_Panel_URL_TextBox = New System.Windows.Forms.TextBox()
        Me.Block_Search_and_Social_Panel = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button = New System.Windows.Forms.Button()
        Me.Sidebar_Panel.SuspendLayout()
        Me.TopBar_Panel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stats_Panel.SuspendLayout()
        Me.Main_Panel.SuspendLayout()
        Me.Main_TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Blocked_Urls_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.History_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Whitelist_Urls_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Settings_Tab_Firewall_Block_Info_Panel.SuspendLayout()
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.SuspendLayout()
        Me.StatusBar_Panel.SuspendLayout()
        Me.Add_URL_Panel.SuspendLayout()
        Me.Block_Search_and_Social_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sidebar_Panel
        '
        Me.Sidebar_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Sidebar_Panel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sidebar_Panel.Controls.Add(Me.Sidebar_Panel_Settings_Button)
        Me.Sidebar_Panel.Controls.Add(Me.Sidebar_Panel_Whitelist_Button)
        Me.Sidebar_Panel.Controls.Add(Me.Sidebar_Panel_History_Button)
        Me.Sidebar_Panel.Controls.Add(Me.Sidebar_Panel_Blocked_Urls_Button)
        Me.Sidebar_Panel.Location = New System.Drawing.Point(-11, 73)
        Me.Sidebar_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.Sidebar_Panel.Name = "Sidebar_Panel"
        Me.Sidebar_Panel.Size = New System.Drawing.Size(207, 658)
        Me.Sidebar_Panel.TabIndex = 0
        '
        'Sidebar_Panel_Settings_Button
        '
        Me.Sidebar_Panel_Settings_Button.FlatAppearance.BorderSize = 0
        Me.Sidebar_Panel_Settings_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sidebar_Panel_Settings_Button.Location = New System.Drawing.Point(23, 177)
        Me.Sidebar_Panel_Settings_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Sidebar_Panel_Settings_Button.Name = "Sidebar_Panel_Settings_Button"
        Me.Sidebar_Panel_Settings_Button.Size = New System.Drawing.Size(170, 40)
        Me.Sidebar_Panel_Settings_Button.TabIndex = 3
        Me.Sidebar_Panel_Settings_Button.Text = "Settings"
        Me.Sidebar_Panel_Settings_Button.UseVisualStyleBackColor = True
        '
        'Sidebar_Panel_Whitelist_Button
        '
        Me.Sidebar_Panel_Whitelist_Button.FlatAppearance.BorderSize = 0
        Me.Sidebar_Panel_Whitelist_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sidebar_Panel_Whitelist_Button.Location = New System.Drawing.Point(23, 507)
        Me.Sidebar_Panel_Whitelist_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Sidebar_Panel_Whitelist_Button.Name = "Sidebar_Panel_Whitelist_Button"
        Me.Sidebar_Panel_Whitelist_Button.Size = New System.Drawing.Size(170, 40)
        Me.Sidebar_Panel_Whitelist_Button.TabIndex = 2
        Me.Sidebar_Panel_Whitelist_Button.Text = "Whitelist"
        Me.Sidebar_Panel_Whitelist_Button.UseVisualStyleBackColor = True
        Me.Sidebar_Panel_Whitelist_Button.Visible = False
        '
        'Sidebar_Panel_History_Button
        '
        Me.Sidebar_Panel_History_Button.FlatAppearance.BorderSize = 0
        Me.Sidebar_Panel_History_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sidebar_Panel_History_Button.Location = New System.Drawing.Point(23, 429)
        Me.Sidebar_Panel_History_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Sidebar_Panel_History_Button.Name = "Sidebar_Panel_History_Button"
        Me.Sidebar_Panel_History_Button.Size = New System.Drawing.Size(170, 40)
        Me.Sidebar_Panel_History_Button.TabIndex = 1
        Me.Sidebar_Panel_History_Button.Text = "History"
        Me.Sidebar_Panel_History_Button.UseVisualStyleBackColor = True
        Me.Sidebar_Panel_History_Button.Visible = False
        '
        'Sidebar_Panel_Blocked_Urls_Button
        '
        Me.Sidebar_Panel_Blocked_Urls_Button.FlatAppearance.BorderSize = 0
        Me.Sidebar_Panel_Blocked_Urls_Button.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Sidebar_Panel_Blocked_Urls_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sidebar_Panel_Blocked_Urls_Button.Location = New System.Drawing.Point(23, 95)
        Me.Sidebar_Panel_Blocked_Urls_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Sidebar_Panel_Blocked_Urls_Button.Name = "Sidebar_Panel_Blocked_Urls_Button"
        Me.Sidebar_Panel_Blocked_Urls_Button.Size = New System.Drawing.Size(170, 40)
        Me.Sidebar_Panel_Blocked_Urls_Button.TabIndex = 0
        Me.Sidebar_Panel_Blocked_Urls_Button.Text = "Blocked URLs"
        Me.Sidebar_Panel_Blocked_Urls_Button.UseVisualStyleBackColor = True
        '
        'TopBar_Panel
        '
        Me.TopBar_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TopBar_Panel.Controls.Add(Me.PictureBox1)
        Me.TopBar_Panel.Controls.Add(Me.Main_Title_Bar_Panel_Minimize_Label)
        Me.TopBar_Panel.Controls.Add(Me.Main_Title_Bar_Panel_Close_Label)
        Me.TopBar_Panel.Controls.Add(Me.Label3)
        Me.TopBar_Panel.Controls.Add(Me.Label2)
        Me.TopBar_Panel.Location = New System.Drawing.Point(0, 0)
        Me.TopBar_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.TopBar_Panel.Name = "TopBar_Panel"
        Me.TopBar_Panel.Size = New System.Drawing.Size(1185, 90)
        Me.TopBar_Panel.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.blockerweb_logo
        Me.PictureBox1.Location = New System.Drawing.Point(30, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Main_Title_Bar_Panel_Minimize_Label
        '
        Me.Main_Title_Bar_Panel_Minimize_Label.AutoSize = True
        Me.Main_Title_Bar_Panel_Minimize_Label.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Title_Bar_Panel_Minimize_Label.Location = New System.Drawing.Point(1096, 38)
        Me.Main_Title_Bar_Panel_Minimize_Label.Name = "Main_Title_Bar_Panel_Minimize_Label"
        Me.Main_Title_Bar_Panel_Minimize_Label.Size = New System.Drawing.Size(21, 30)
        Me.Main_Title_Bar_Panel_Minimize_Label.TabIndex = 7
        Me.Main_Title_Bar_Panel_Minimize_Label.Text = "-"
        '
        'Main_Title_Bar_Panel_Close_Label
        '
        Me.Main_Title_Bar_Panel_Close_Label.AutoSize = True
        Me.Main_Title_Bar_Panel_Close_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Main_Title_Bar_Panel_Close_Label.Location = New System.Drawing.Point(1124, 43)
        Me.Main_Title_Bar_Panel_Close_Label.Name = "Main_Title_Bar_Panel_Close_Label"
        Me.Main_Title_Bar_Panel_Close_Label.Size = New System.Drawing.Size(20, 21)
        Me.Main_Title_Bar_Panel_Close_Label.TabIndex = 6
        Me.Main_Title_Bar_Panel_Close_Label.Text = "X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(515, 38)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(211, 25)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Blocking active | None"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(98, 28)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 40)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Blocker Web"
        '
        'Stats_Panel
        '
        Me.Stats_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Stats_Panel.Controls.Add(Me.Stats_Panel_Blocked_Attempts_Label)
        Me.Stats_Panel.Controls.Add(Me.Stats_Panel_Recent_Url_Blocked_Label)
        Me.Stats_Panel.Controls.Add(Me.Stats_Panel_NumberUrls_Blocked_Label)
        Me.Stats_Panel.Controls.Add(Me.Label7)
        Me.Stats_Panel.Controls.Add(Me.Label6)
        Me.Stats_Panel.Controls.Add(Me.Label5)
        Me.Stats_Panel.Controls.Add(Me.Label4)
        Me.Stats_Panel.Controls.Add(Me.Stats_Panel_Blocking_CheckBox)
        Me.Stats_Panel.Location = New System.Drawing.Point(890, 130)
        Me.Stats_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.Stats_Panel.Name = "Stats_Panel"
        Me.Stats_Panel.Size = New System.Drawing.Size(276, 530)
        Me.Stats_Panel.TabIndex = 2
        '
        'Stats_Panel_Blocked_Attempts_Label
        '
        Me.Stats_Panel_Blocked_Attempts_Label.AutoSize = True
        Me.Stats_Panel_Blocked_Attempts_Label.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stats_Panel_Blocked_Attempts_Label.Location = New System.Drawing.Point(28, 368)
        Me.Stats_Panel_Blocked_Attempts_Label.Name = "Stats_Panel_Blocked_Attempts_Label"
        Me.Stats_Panel_Blocked_Attempts_Label.Size = New System.Drawing.Size(33, 40)
        Me.Stats_Panel_Blocked_Attempts_Label.TabIndex = 7
        Me.Stats_Panel_Blocked_Attempts_Label.Text = "0"
        '
        'Stats_Panel_Recent_Url_Blocked_Label
        '
        Me.Stats_Panel_Recent_Url_Blocked_Label.AutoSize = True
        Me.Stats_Panel_Recent_Url_Blocked_Label.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stats_Panel_Recent_Url_Blocked_Label.Location = New System.Drawing.Point(28, 269)
        Me.Stats_Panel_Recent_Url_Blocked_Label.Name = "Stats_Panel_Recent_Url_Blocked_Label"
        Me.Stats_Panel_Recent_Url_Blocked_Label.Size = New System.Drawing.Size(33, 40)
        Me.Stats_Panel_Recent_Url_Blocked_Label.TabIndex = 6
        Me.Stats_Panel_Recent_Url_Blocked_Label.Text = "0"
        '
        'Stats_Panel_NumberUrls_Blocked_Label
        '
        Me.Stats_Panel_NumberUrls_Blocked_Label.AutoSize = True
        Me.Stats_Panel_NumberUrls_Blocked_Label.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stats_Panel_NumberUrls_Blocked_Label.Location = New System.Drawing.Point(28, 184)
        Me.Stats_Panel_NumberUrls_Blocked_Label.Name = "Stats_Panel_NumberUrls_Blocked_Label"
        Me.Stats_Panel_NumberUrls_Blocked_Label.Size = New System.Drawing.Size(33, 40)
        Me.Stats_Panel_NumberUrls_Blocked_Label.TabIndex = 5
        Me.Stats_Panel_NumberUrls_Blocked_Label.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 408)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 21)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Block attempts today"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 309)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 21)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Most Recent URL"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 21)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "URLs Blocked"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 21)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "STATISTICS"
        '
        'Stats_Panel_Blocking_CheckBox
        '
        Me.Stats_Panel_Blocking_CheckBox.AutoSize = True
        Me.Stats_Panel_Blocking_CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Stats_Panel_Blocking_CheckBox.Checked = True
        Me.Stats_Panel_Blocking_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Stats_Panel_Blocking_CheckBox.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stats_Panel_Blocking_CheckBox.Location = New System.Drawing.Point(25, 66)
        Me.Stats_Panel_Blocking_CheckBox.Margin = New System.Windows.Forms.Padding(5)
        Me.Stats_Panel_Blocking_CheckBox.Name = "Stats_Panel_Blocking_CheckBox"
        Me.Stats_Panel_Blocking_CheckBox.Size = New System.Drawing.Size(132, 36)
        Me.Stats_Panel_Blocking_CheckBox.TabIndex = 0
        Me.Stats_Panel_Blocking_CheckBox.Text = "Blocking"
        Me.Stats_Panel_Blocking_CheckBox.UseVisualStyleBackColor = True
        '
        'Main_Panel
        '
        Me.Main_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Main_Panel.Controls.Add(Me.Main_TabControl)
        Me.Main_Panel.Location = New System.Drawing.Point(206, 90)
        Me.Main_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.Main_Panel.Name = "Main_Panel"
        Me.Main_Panel.Size = New System.Drawing.Size(674, 612)
        Me.Main_Panel.TabIndex = 3
        '
        'Main_TabControl
        '
        Me.Main_TabControl.Controls.Add(Me.TabPage1)
        Me.Main_TabControl.Controls.Add(Me.TabPage2)
        Me.Main_TabControl.Controls.Add(Me.TabPage3)
        Me.Main_TabControl.Controls.Add(Me.TabPage4)
        Me.Main_TabControl.Location = New System.Drawing.Point(-14, -6)
        Me.Main_TabControl.Name = "Main_TabControl"
        Me.Main_TabControl.SelectedIndex = 0
        Me.Main_TabControl.Size = New System.Drawing.Size(701, 629)
        Me.Main_TabControl.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage1.Controls.Add(Me.Blocked_Urls_DataGridView)
        Me.TabPage1.Controls.Add(Me.Blocked_Urls_DataGridView_Add_Button)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Blocked_Urls_DataGridView_Search_TextBox)
        Me.TabPage1.Controls.Add(Me.Blocked_Urls_DataGridView_Remove_Button)
        Me.TabPage1.Location = New System.Drawing.Point(4, 30)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(693, 595)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Blocked_Urls_DataGridView
        '
        Me.Blocked_Urls_DataGridView.AllowUserToAddRows = False
        Me.Blocked_Urls_DataGridView.AllowUserToDeleteRows = False
        Me.Blocked_Urls_DataGridView.AllowUserToResizeRows = False
        Me.Blocked_Urls_DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Blocked_Urls_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Blocked_Urls_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Blocked_Urls_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.URL, Me.DateAdded, Me.Reason})
        Me.Blocked_Urls_DataGridView.EnableHeadersVisualStyles = False
        Me.Blocked_Urls_DataGridView.Location = New System.Drawing.Point(38, 110)
        Me.Blocked_Urls_DataGridView.Margin = New System.Windows.Forms.Padding(5)
        Me.Blocked_Urls_DataGridView.Name = "Blocked_Urls_DataGridView"
        Me.Blocked_Urls_DataGridView.RowHeadersVisible = False
        Me.Blocked_Urls_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Blocked_Urls_DataGridView.Size = New System.Drawing.Size(636, 391)
        Me.Blocked_Urls_DataGridView.TabIndex = 0
        '
        'URL
        '
        Me.URL.HeaderText = "URL"
        Me.URL.Name = "URL"
        '
        'DateAdded
        '
        Me.DateAdded.HeaderText = "Date Added"
        Me.DateAdded.Name = "DateAdded"
        '
        'Reason
        '
        Me.Reason.HeaderText = "Reason"
        Me.Reason.Name = "Reason"
        '
        'Blocked_Urls_DataGridView_Add_Button
        '
        Me.Blocked_Urls_DataGridView_Add_Button.FlatAppearance.BorderSize = 0
        Me.Blocked_Urls_DataGridView_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Blocked_Urls_DataGridView_Add_Button.Font = New System.Drawing.Font("Segoe UI Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blocked_Urls_DataGridView_Add_Button.Location = New System.Drawing.Point(619, 511)
        Me.Blocked_Urls_DataGridView_Add_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Blocked_Urls_DataGridView_Add_Button.Name = "Blocked_Urls_DataGridView_Add_Button"
        Me.Blocked_Urls_DataGridView_Add_Button.Size = New System.Drawing.Size(55, 55)
        Me.Blocked_Urls_DataGridView_Add_Button.TabIndex = 4
        Me.Blocked_Urls_DataGridView_Add_Button.Text = "+"
        Me.Blocked_Urls_DataGridView_Add_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 14)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Blocked URLs"
        '
        'Blocked_Urls_DataGridView_Search_TextBox
        '
        Me.Blocked_Urls_DataGridView_Search_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Blocked_Urls_DataGridView_Search_TextBox.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Blocked_Urls_DataGridView_Search_TextBox.Location = New System.Drawing.Point(38, 67)
        Me.Blocked_Urls_DataGridView_Search_TextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.Blocked_Urls_DataGridView_Search_TextBox.Multiline = True
        Me.Blocked_Urls_DataGridView_Search_TextBox.Name = "Blocked_Urls_DataGridView_Search_TextBox"
        Me.Blocked_Urls_DataGridView_Search_TextBox.Size = New System.Drawing.Size(465, 33)
        Me.Blocked_Urls_DataGridView_Search_TextBox.TabIndex = 2
        Me.Blocked_Urls_DataGridView_Search_TextBox.Text = "Search"
        '
        'Blocked_Urls_DataGridView_Remove_Button
        '
        Me.Blocked_Urls_DataGridView_Remove_Button.FlatAppearance.BorderSize = 0
        Me.Blocked_Urls_DataGridView_Remove_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Blocked_Urls_DataGridView_Remove_Button.Location = New System.Drawing.Point(513, 67)
        Me.Blocked_Urls_DataGridView_Remove_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Blocked_Urls_DataGridView_Remove_Button.Name = "Blocked_Urls_DataGridView_Remove_Button"
        Me.Blocked_Urls_DataGridView_Remove_Button.Size = New System.Drawing.Size(161, 33)
        Me.Blocked_Urls_DataGridView_Remove_Button.TabIndex = 3
        Me.Blocked_Urls_DataGridView_Remove_Button.Text = "Remove Selected"
        Me.Blocked_Urls_DataGridView_Remove_Button.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage2.Controls.Add(Me.History_DataGridView)
        Me.TabPage2.Controls.Add(Me.History_TextBox)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Location = New System.Drawing.Point(4, 30)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(693, 595)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'History_DataGridView
        '
        Me.History_DataGridView.AllowUserToAddRows = False
        Me.History_DataGridView.AllowUserToDeleteRows = False
        Me.History_DataGridView.AllowUserToResizeRows = False
        Me.History_DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.History_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.History_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.History_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.History_DataGridView.EnableHeadersVisualStyles = False
        Me.History_DataGridView.Location = New System.Drawing.Point(38, 110)
        Me.History_DataGridView.Margin = New System.Windows.Forms.Padding(5)
        Me.History_DataGridView.Name = "History_DataGridView"
        Me.History_DataGridView.RowHeadersVisible = False
        Me.History_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.History_DataGridView.Size = New System.Drawing.Size(636, 391)
        Me.History_DataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "URL"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date Added"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Reason"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'History_TextBox
        '
        Me.History_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.History_TextBox.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.History_TextBox.Location = New System.Drawing.Point(38, 67)
        Me.History_TextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.History_TextBox.Multiline = True
        Me.History_TextBox.Name = "History_TextBox"
        Me.History_TextBox.Size = New System.Drawing.Size(465, 33)
        Me.History_TextBox.TabIndex = 5
        Me.History_TextBox.Text = "Search"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(513, 67)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 33)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Clear History"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(31, 14)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(113, 40)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "History"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage3.Controls.Add(Me.Button3)
        Me.TabPage3.Controls.Add(Me.Whitelist_Urls_DataGridView)
        Me.TabPage3.Controls.Add(Me.Whitelist_Urls_TextBox)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 30)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(693, 595)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI Black", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(619, 511)
        Me.Button3.Margin = New System.Windows.Forms.Padding(5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(55, 55)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "+"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Whitelist_Urls_DataGridView
        '
        Me.Whitelist_Urls_DataGridView.AllowUserToAddRows = False
        Me.Whitelist_Urls_DataGridView.AllowUserToDeleteRows = False
        Me.Whitelist_Urls_DataGridView.AllowUserToResizeRows = False
        Me.Whitelist_Urls_DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Whitelist_Urls_DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Whitelist_Urls_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Whitelist_Urls_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.Whitelist_Urls_DataGridView.EnableHeadersVisualStyles = False
        Me.Whitelist_Urls_DataGridView.Location = New System.Drawing.Point(38, 110)
        Me.Whitelist_Urls_DataGridView.Margin = New System.Windows.Forms.Padding(5)
        Me.Whitelist_Urls_DataGridView.Name = "Whitelist_Urls_DataGridView"
        Me.Whitelist_Urls_DataGridView.RowHeadersVisible = False
        Me.Whitelist_Urls_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Whitelist_Urls_DataGridView.Size = New System.Drawing.Size(636, 391)
        Me.Whitelist_Urls_DataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "URL"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date Added"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Reason"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Whitelist_Urls_TextBox
        '
        Me.Whitelist_Urls_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Whitelist_Urls_TextBox.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Whitelist_Urls_TextBox.Location = New System.Drawing.Point(38, 67)
        Me.Whitelist_Urls_TextBox.Margin = New System.Windows.Forms.Padding(5)
        Me.Whitelist_Urls_TextBox.Multiline = True
        Me.Whitelist_Urls_TextBox.Name = "Whitelist_Urls_TextBox"
        Me.Whitelist_Urls_TextBox.Size = New System.Drawing.Size(465, 33)
        Me.Whitelist_Urls_TextBox.TabIndex = 9
        Me.Whitelist_Urls_TextBox.Text = "Search"
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(513, 67)
        Me.Button2.Margin = New System.Windows.Forms.Padding(5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(161, 33)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Remove Selected"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(31, 14)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(134, 40)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Whitelist"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Firewall_Block_Info_Panel)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Block_All_Internet_Warning_Label)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Block_Search_and_Social_Button)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Unblock_All_Internet_Button)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Block_All_Internet_Button)
        Me.TabPage4.Controls.Add(Me.Settings_Tab_Save_Button)
        Me.TabPage4.Location = New System.Drawing.Point(4, 30)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(693, 595)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        '
        'Settings_Tab_Firewall_Block_Info_Panel
        '
        Me.Settings_Tab_Firewall_Block_Info_Panel.BackColor = System.Drawing.Color.IndianRed
        Me.Settings_Tab_Firewall_Block_Info_Panel.Controls.Add(Me.Label18)
        Me.Settings_Tab_Firewall_Block_Info_Panel.Controls.Add(Me.Label17)
        Me.Settings_Tab_Firewall_Block_Info_Panel.Location = New System.Drawing.Point(71, 199)
        Me.Settings_Tab_Firewall_Block_Info_Panel.Name = "Settings_Tab_Firewall_Block_Info_Panel"
        Me.Settings_Tab_Firewall_Block_Info_Panel.Size = New System.Drawing.Size(490, 85)
        Me.Settings_Tab_Firewall_Block_Info_Panel.TabIndex = 11
        Me.Settings_Tab_Firewall_Block_Info_Panel.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(52, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(407, 21)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Your system is currently offline, click unblock to go online"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Semibold", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(50, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(372, 32)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "All Web Traffic Currently Blocked"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Settings_Tab_Show_Custom_Webpage_CheckBox_Panel
        '
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.Controls.Add(Me.Label14)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.Controls.Add(Me.Settings_Tab_Show_Custom_Webpage_CheckBox)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.Location = New System.Drawing.Point(71, 71)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.Name = "Settings_Tab_Show_Custom_Webpage_CheckBox_Panel"
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.Size = New System.Drawing.Size(490, 111)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(52, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(381, 69)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "This only works for non-secure (HTTP) websites." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For HTTPS blocking, please install our browser extensi" &
    "on."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Settings_Tab_Show_Custom_Webpage_CheckBox
        '
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.AutoSize = True
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Checked = True
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Location = New System.Drawing.Point(51, 6)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Name = "Settings_Tab_Show_Custom_Webpage_CheckBox"
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Size = New System.Drawing.Size(382, 29)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.TabIndex = 0
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.Text = "Show custom web page block message    "
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Semibold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(31, 14)
        Me.Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 40)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Settings"
        '
        'Settings_Tab_Block_All_Internet_Warning_Label
        '
        Me.Settings_Tab_Block_All_Internet_Warning_Label.Location = New System.Drawing.Point(71, 354)
        Me.Settings_Tab_Block_All_Internet_Warning_Label.Name = "Settings_Tab_Block_All_Internet_Warning_Label"
        Me.Settings_Tab_Block_All_Internet_Warning_Label.Size = New System.Drawing.Size(490, 69)
        Me.Settings_Tab_Block_All_Internet_Warning_Label.TabIndex = 0
        Me.Settings_Tab_Block_All_Internet_Warning_Label.Text = "⚠ This will block all internet access for all applications. Make sure" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       you know how to unbl" &
    "ock before enabling! It will use the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       Windows Firewall to do this."
        Me.Settings_Tab_Block_All_Internet_Warning_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Settings_Tab_Block_Search_and_Social_Button
        '
        Me.Settings_Tab_Block_Search_and_Social_Button.FlatAppearance.BorderSize = 0
        Me.Settings_Tab_Block_Search_and_Social_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Block_Search_and_Social_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Block_Search_and_Social_Button.Location = New System.Drawing.Point(89, 529)
        Me.Settings_Tab_Block_Search_and_Social_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Settings_Tab_Block_Search_and_Social_Button.Name = "Settings_Tab_Block_Search_and_Social_Button"
        Me.Settings_Tab_Block_Search_and_Social_Button.Size = New System.Drawing.Size(490, 40)
        Me.Settings_Tab_Block_Search_and_Social_Button.TabIndex = 7
        Me.Settings_Tab_Block_Search_and_Social_Button.Text = "Block Google, Bing, Facebook, Twitter, etc. >"
        Me.Settings_Tab_Block_Search_and_Social_Button.UseVisualStyleBackColor = True
        Me.Settings_Tab_Block_Search_and_Social_Button.Visible = False
        '
        'Settings_Tab_Unblock_All_Internet_Button
        '
        Me.Settings_Tab_Unblock_All_Internet_Button.FlatAppearance.BorderSize = 0
        Me.Settings_Tab_Unblock_All_Internet_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Unblock_All_Internet_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Unblock_All_Internet_Button.Location = New System.Drawing.Point(321, 298)
        Me.Settings_Tab_Unblock_All_Internet_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Settings_Tab_Unblock_All_Internet_Button.Name = "Settings_Tab_Unblock_All_Internet_Button"
        Me.Settings_Tab_Unblock_All_Internet_Button.Size = New System.Drawing.Size(240, 45)
        Me.Settings_Tab_Unblock_All_Internet_Button.TabIndex = 6
        Me.Settings_Tab_Unblock_All_Internet_Button.Text = "Unblock All Web Traffic"
        Me.Settings_Tab_Unblock_All_Internet_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Block_All_Internet_Button
        '
        Me.Settings_Tab_Block_All_Internet_Button.FlatAppearance.BorderSize = 0
        Me.Settings_Tab_Block_All_Internet_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Block_All_Internet_Button.Font = New System.Drawing.Font("Segoe UI Semibold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Settings_Tab_Block_All_Internet_Button.Location = New System.Drawing.Point(71, 298)
        Me.Settings_Tab_Block_All_Internet_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Settings_Tab_Block_All_Internet_Button.Name = "Settings_Tab_Block_All_Internet_Button"
        Me.Settings_Tab_Block_All_Internet_Button.Size = New System.Drawing.Size(240, 45)
        Me.Settings_Tab_Block_All_Internet_Button.TabIndex = 5
        Me.Settings_Tab_Block_All_Internet_Button.Text = "Block All Web Traffic"
        Me.Settings_Tab_Block_All_Internet_Button.UseVisualStyleBackColor = True
        '
        'Settings_Tab_Save_Button
        '
        Me.Settings_Tab_Save_Button.FlatAppearance.BorderSize = 0
        Me.Settings_Tab_Save_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Settings_Tab_Save_Button.Location = New System.Drawing.Point(475, 452)
        Me.Settings_Tab_Save_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Settings_Tab_Save_Button.Name = "Settings_Tab_Save_Button"
        Me.Settings_Tab_Save_Button.Size = New System.Drawing.Size(169, 57)
        Me.Settings_Tab_Save_Button.TabIndex = 4
        Me.Settings_Tab_Save_Button.Text = "Save Settings"
        Me.Settings_Tab_Save_Button.UseVisualStyleBackColor = True
        Me.Settings_Tab_Save_Button.Visible = False
        '
        'StatusBar_Panel
        '
        Me.StatusBar_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.StatusBar_Panel.Controls.Add(Me.Limited_Mode_Enabled_Label)
        Me.StatusBar_Panel.Controls.Add(Me.Check_For_Updates_Label)
        Me.StatusBar_Panel.Controls.Add(Me.Send_Feedback_Label)
        Me.StatusBar_Panel.Location = New System.Drawing.Point(0, 702)
        Me.StatusBar_Panel.Margin = New System.Windows.Forms.Padding(5)
        Me.StatusBar_Panel.Name = "StatusBar_Panel"
        Me.StatusBar_Panel.Size = New System.Drawing.Size(1185, 63)
        Me.StatusBar_Panel.TabIndex = 4
        '
        'Limited_Mode_Enabled_Label
        '
        Me.Limited_Mode_Enabled_Label.AutoSize = True
        Me.Limited_Mode_Enabled_Label.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limited_Mode_Enabled_Label.ForeColor = System.Drawing.Color.IndianRed
        Me.Limited_Mode_Enabled_Label.Location = New System.Drawing.Point(299, 14)
        Me.Limited_Mode_Enabled_Label.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Limited_Mode_Enabled_Label.Name = "Limited_Mode_Enabled_Label"
        Me.Limited_Mode_Enabled_Label.Size = New System.Drawing.Size(581, 25)
        Me.Limited_Mode_Enabled_Label.TabIndex = 10
        Me.Limited_Mode_Enabled_Label.Text = "Blocker Web is running in limited mode - admin rights required."
        Me.Limited_Mode_Enabled_Label.Visible = False
        '
        'Check_For_Updates_Label
        '
        Me.Check_For_Updates_Label.AutoSize = True
        Me.Check_For_Updates_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_For_Updates_Label.Location = New System.Drawing.Point(26, 17)
        Me.Check_For_Updates_Label.Name = "Check_For_Updates_Label"
        Me.Check_For_Updates_Label.Size = New System.Drawing.Size(135, 21)
        Me.Check_For_Updates_Label.TabIndex = 9
        Me.Check_For_Updates_Label.Text = "Check for updates"
        '
        'Send_Feedback_Label
        '
        Me.Send_Feedback_Label.AutoSize = True
        Me.Send_Feedback_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Send_Feedback_Label.Location = New System.Drawing.Point(1052, 17)
        Me.Send_Feedback_Label.Name = "Send_Feedback_Label"
        Me.Send_Feedback_Label.Size = New System.Drawing.Size(114, 21)
        Me.Send_Feedback_Label.TabIndex = 8
        Me.Send_Feedback_Label.Text = "Send Feedback"
        '
        'Add_URL_Panel
        '
        Me.Add_URL_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Add_URL_Panel.Controls.Add(Me.Add_URL_Panel_Close_Label)
        Me.Add_URL_Panel.Controls.Add(Me.Label9)
        Me.Add_URL_Panel.Controls.Add(Me.Label8)
        Me.Add_URL_Panel.Controls.Add(Me.Add_URL_Panel_Reason_ComboBox)
        Me.Add_URL_Panel.Controls.Add(Me.Add_URL_Panel_Add_Button)
        Me.Add_URL_Panel.Controls.Add(Me.Add_URL_Panel_URL_TextBox)
        Me.Add_URL_Panel.Location = New System.Drawing.Point(1211, 90)
        Me.Add_URL_Panel.Name = "Add_URL_Panel"
        Me.Add_URL_Panel.Size = New System.Drawing.Size(370, 240)
        Me.Add_URL_Panel.TabIndex = 5
        '
        'Add_URL_Panel_Close_Label
        '
        Me.Add_URL_Panel_Close_Label.AutoSize = True
        Me.Add_URL_Panel_Close_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Add_URL_Panel_Close_Label.Location = New System.Drawing.Point(337, 10)
        Me.Add_URL_Panel_Close_Label.Name = "Add_URL_Panel_Close_Label"
        Me.Add_URL_Panel_Close_Label.Size = New System.Drawing.Size(20, 21)
        Me.Add_URL_Panel_Close_Label.TabIndex = 8
        Me.Add_URL_Panel_Close_Label.Text = "X"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 21)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "Add URL"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 21)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Please enter a valid URL"
        '
        'Add_URL_Panel_Reason_ComboBox
        '
        Me.Add_URL_Panel_Reason_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Add_URL_Panel_Reason_ComboBox.FormattingEnabled = True
        Me.Add_URL_Panel_Reason_ComboBox.Items.AddRange(New Object() {"Time Wasting", "Distraction", "Addicition", "Stressful", "Security", "Privacy", "Parental Control", "Other"})
        Me.Add_URL_Panel_Reason_ComboBox.Location = New System.Drawing.Point(29, 106)
        Me.Add_URL_Panel_Reason_ComboBox.Name = "Add_URL_Panel_Reason_ComboBox"
        Me.Add_URL_Panel_Reason_ComboBox.Size = New System.Drawing.Size(185, 29)
        Me.Add_URL_Panel_Reason_ComboBox.TabIndex = 6
        '
        'Add_URL_Panel_Add_Button
        '
        Me.Add_URL_Panel_Add_Button.FlatAppearance.BorderSize = 0
        Me.Add_URL_Panel_Add_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add_URL_Panel_Add_Button.Location = New System.Drawing.Point(222, 106)
        Me.Add_URL_Panel_Add_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Add_URL_Panel_Add_Button.Name = "Add_URL_Panel_Add_Button"
        Me.Add_URL_Panel_Add_Button.Size = New System.Drawing.Size(125, 29)
        Me.Add_URL_Panel_Add_Button.TabIndex = 5
        Me.Add_URL_Panel_Add_Button.Text = "Add"
        Me.Add_URL_Panel_Add_Button.UseVisualStyleBackColor = True
        '
        'Add_URL_Panel_URL_TextBox
        '
        Me.Add_URL_Panel_URL_TextBox.Location = New System.Drawing.Point(29, 63)
        Me.Add_URL_Panel_URL_TextBox.Name = "Add_URL_Panel_URL_TextBox"
        Me.Add_URL_Panel_URL_TextBox.Size = New System.Drawing.Size(318, 29)
        Me.Add_URL_Panel_URL_TextBox.TabIndex = 0
        Me.Add_URL_Panel_URL_TextBox.Text = "https://example.com"
        '
        'Block_Search_and_Social_Panel
        '
        Me.Block_Search_and_Social_Panel.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Block_Search_and_Social_Panel.Controls.Add(Me.Label13)
        Me.Block_Search_and_Social_Panel.Controls.Add(Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button)
        Me.Block_Search_and_Social_Panel.Controls.Add(Me.Label11)
        Me.Block_Search_and_Social_Panel.Controls.Add(Me.Label12)
        Me.Block_Search_and_Social_Panel.Controls.Add(Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button)
        Me.Block_Search_and_Social_Panel.Location = New System.Drawing.Point(1211, 336)
        Me.Block_Search_and_Social_Panel.Name = "Block_Search_and_Social_Panel"
        Me.Block_Search_and_Social_Panel.Size = New System.Drawing.Size(450, 270)
        Me.Block_Search_and_Social_Panel.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(376, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 21)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Cancel"
        '
        'Block_Search_and_Social_Block_Using_Hosts_Panel_Button
        '
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.FlatAppearance.BorderSize = 0
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.Location = New System.Drawing.Point(29, 162)
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.Name = "Block_Search_and_Social_Block_Using_Hosts_Panel_Button"
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.Size = New System.Drawing.Size(285, 35)
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.TabIndex = 8
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.Text = "Block using Hosts File"
        Me.Block_Search_and_Social_Block_Using_Hosts_Panel_Button.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(25, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(389, 25)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Block Google, Bing, Facebook, Twitter, etc."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(289, 21)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "How would you like to block these sites?"
        '
        'Block_Search_and_Social_Panel_Block_Using_Firewall_Button
        '
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.FlatAppearance.BorderSize = 0
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.Location = New System.Drawing.Point(29, 117)
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.Margin = New System.Windows.Forms.Padding(5)
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.Name = "Block_Search_and_Social_Panel_Block_Using_Firewall_Button"
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.Size = New System.Drawing.Size(285, 35)
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.TabIndex = 5
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.Text = "Block using Windows Firewall"
        Me.Block_Search_and_Social_Panel_Block_Using_Firewall_Button.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 760)
        Me.Controls.Add(Me.Block_Search_and_Social_Panel)
        Me.Controls.Add(Me.Add_URL_Panel)
        Me.Controls.Add(Me.StatusBar_Panel)
        Me.Controls.Add(Me.Main_Panel)
        Me.Controls.Add(Me.Stats_Panel)
        Me.Controls.Add(Me.TopBar_Panel)
        Me.Controls.Add(Me.Sidebar_Panel)
        Me.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.Sidebar_Panel.ResumeLayout(False)
        Me.TopBar_Panel.ResumeLayout(False)
        Me.TopBar_Panel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stats_Panel.ResumeLayout(False)
        Me.Stats_Panel.PerformLayout()
        Me.Main_Panel.ResumeLayout(False)
        Me.Main_TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Blocked_Urls_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.History_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Whitelist_Urls_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Settings_Tab_Firewall_Block_Info_Panel.ResumeLayout(False)
        Me.Settings_Tab_Firewall_Block_Info_Panel.PerformLayout()
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.ResumeLayout(False)
        Me.Settings_Tab_Show_Custom_Webpage_CheckBox_Panel.PerformLayout()
        Me.StatusBar_Panel.ResumeLayout(False)
        Me.StatusBar_Panel.PerformLayout()
        Me.Add_URL_Panel.ResumeLayout(False)
        Me.Add_URL_Panel.PerformLayout()
        Me.Block_Search_and_Social_Panel.ResumeLayout(False)
        Me.Block_Search_and_Social_Panel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Sidebar_Panel As Panel
    Friend WithEvents TopBar_Panel As Panel
    Friend WithEvents Stats_Panel As Panel
    Friend WithEvents Main_Panel As Panel
    Friend WithEvents Blocked_Urls_DataGridView As DataGridView
    Friend WithEvents Sidebar_Panel_Settings_Button As Button
    Friend WithEvents Sidebar_Panel_Whitelist_Button As Button
    Friend WithEvents Sidebar_Panel_History_Button As Button
    Friend WithEvents Sidebar_Panel_Blocked_Urls_Button As Button
    Friend WithEvents Stats_Panel_Blocking_CheckBox As CheckBox
    Friend WithEvents Blocked_Urls_DataGridView_Add_Button As Button
    Friend WithEvents Blocked_Urls_DataGridView_Remove_Button As Button
    Friend WithEvents Blocked_Urls_DataGridView_Search_TextBox As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents StatusBar_Panel As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents URL As DataGridViewTextBoxColumn
    Friend WithEvents DateAdded As DataGridViewTextBoxColumn
    Friend WithEvents Reason As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Add_URL_Panel As Panel
    Friend WithEvents Label8 As Label
    Friend WithEvents Add_URL_Panel_Reason_ComboBox As ComboBox
    Friend WithEvents Add_URL_Panel_Add_Button As Button
    Friend WithEvents Add_URL_Panel_URL_TextBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Main_TabControl As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents Settings_Tab_Save_Button As Button
    Friend WithEvents Settings_Tab_Show_Custom_Webpage_CheckBox As CheckBox
    Friend WithEvents Stats_Panel_NumberUrls_Blocked_Label As Label
    Friend WithEvents Stats_Panel_Recent_Url_Blocked_Label As Label
    Friend WithEvents Stats_Panel_Blocked_Attempts_Label As Label
    Friend WithEvents Send_Feedback_Label As Label
    Friend WithEvents Settings_Tab_Block_All_Internet_Button As Button
    Friend WithEvents Settings_Tab_Unblock_All_Internet_Button As Button
    Friend WithEvents Settings_Tab_Block_Search_and_Social_Button As Button
    Friend WithEvents Settings_Tab_Block_All_Internet_Warning_Label As Label
    Friend WithEvents Block_Search_and_Social_Panel As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Block_Search_and_Social_Panel_Block_Using_Firewall_Button As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents Block_Search_and_Social_Block_Using_Hosts_Panel_Button As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Settings_Tab_Show_Custom_Webpage_CheckBox_Panel As Panel
    Friend WithEvents Label14 As Label
    Friend WithEvents History_DataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents History_TextBox As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Whitelist_Urls_DataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents Whitelist_Urls_TextBox As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Main_Title_Bar_Panel_Minimize_Label As Label
    Friend WithEvents Main_Title_Bar_Panel_Close_Label As Label
    Friend WithEvents Add_URL_Panel_Close_Label As Label
    Friend WithEvents Check_For_Updates_Label As Label
    Friend WithEvents Settings_Tab_Firewall_Block_Info_Panel As Panel
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Limited_Mode_Enabled_Label As Label
End Class
