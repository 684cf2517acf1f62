Partial Class Home_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home_Form))
        Me.Log_Listview_Submenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status_Listview_SubMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Status_Listview_SubMenu_Item_Smooth_Aan = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status_Listview_SubMenu_Item_Smooth_Uit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status_Listview_SubMenu_Item_Request_Status = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status_Listview_SubMenu_Item_Toggle_LS = New System.Windows.Forms.ToolStripMenuItem()
        Me.Status_Listview_SubMenu_Item_Chart = New System.Windows.Forms.ToolStripMenuItem()
        Me.Opdr_Buffer_Listview_SubMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Opdr_Buffer_Listview_SubMenu_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.Minutes_Events_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.E_Mail_Backgroundworker = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Date_Time_Panel = New System.Windows.Forms.Panel()
        Me.Manual_Date_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Manual_Time_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Progress_Label = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Synchroniz_Manual_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Synchroniz_System_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Synchroniz_Server_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Program_Button = New System.Windows.Forms.Button()
        Me.Read_Offset_Button = New System.Windows.Forms.Button()
        Me.Read_Clock_Time_Button = New System.Windows.Forms.Button()
        Me.BackgroundWorker_2 = New System.ComponentModel.BackgroundWorker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Totaal_Verschil_Textbox = New System.Windows.Forms.TextBox()
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PPM_Correction_Textbox = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Diff_Sec_Day_Textbox = New System.Windows.Forms.TextBox()
        Me.Aging_Offset_Textbox = New System.Windows.Forms.TextBox()
        Me.Write_Offset_Button = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Temp_Button = New System.Windows.Forms.Button()
        Me.Read_Parameters_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Synchronize_Tab = New System.Windows.Forms.TabPage()
        Me.Time_Date_Tab = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Show_Date_Interval_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Alarm_2_On_Off_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Alarm_1_On_Off_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Alarm1_Label = New System.Windows.Forms.Label()
        Me.Write_Settings_Button = New System.Windows.Forms.Button()
        Me.Alarm_1_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Alarm2_Label = New System.Windows.Forms.Label()
        Me.Alarm_2_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Daylight_Saving_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Time_Format_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Date_Format_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Time_Date_Interval_Label = New System.Windows.Forms.Label()
        Me.Show_What_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Led_Tube_Tab = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Color_Interval_Combobox = New System.Windows.Forms.ComboBox()
        Me.Brightness_Night_Combobox = New System.Windows.Forms.ComboBox()
        Me.Brightness_Day_Combobox = New System.Windows.Forms.ComboBox()
        Me.Write_Settings_Button2 = New System.Windows.Forms.Button()
        Me.Color_Selected_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Led_Color_Label = New System.Windows.Forms.Label()
        Me.Change_Custom_Color_2_Button = New System.Windows.Forms.Button()
        Me.Change_Custom_Color_1_Button = New System.Windows.Forms.Button()
        Me.Change_Custom_Color_3_Button = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Custom_Color_3_Textbox = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Custom_Color_2_Textbox = New System.Windows.Forms.TextBox()
        Me.Custom_Color_1_Textbox = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Night_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Start_Night_Label = New System.Windows.Forms.Label()
        Me.Brightness_Night_Label = New System.Windows.Forms.Label()
        Me.Day_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Start_Day_Label = New System.Windows.Forms.Label()
        Me.Brightness_Day_Label = New System.Windows.Forms.Label()
        Me.Dim_At_Night_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.About_Tab = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Website_Link = New System.Windows.Forms.LinkLabel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Mail_Link = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Auto_Connect_FailedLabel = New System.Windows.Forms.Label()
        Me.cbbCOMPorts = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AutoConnect_Button = New System.Windows.Forms.Button()
        Me.ModeL_Info_Panel = New System.Windows.Forms.Panel()
        Me.Firmware_Label2 = New System.Windows.Forms.Label()
        Me.Model_Label2 = New System.Windows.Forms.Label()
        Me.Firmware_Label = New System.Windows.Forms.Label()
        Me.Version_Label = New System.Windows.Forms.Label()
        Me.Version_Label2 = New System.Windows.Forms.Label()
        Me.Model_Label = New System.Windows.Forms.Label()
        Me.Disconnect_button = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Clock_Connected_Label = New System.Windows.Forms.Label()
        Me.Connect_Button = New System.Windows.Forms.Button()
        Me.Manual_Tab = New System.Windows.Forms.TabPage()
        Me.Manual_TextBox = New System.Windows.Forms.TextBox()
        Me.Read_Settings_button = New System.Windows.Forms.Button()
        Me.Com_Check_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.MODEL_REQUIREMENT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.VERSION_REQUIREMENT = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FIRMWARE_REQUIREMENT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.First_Startup_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Log_Listview_Submenu.SuspendLayout()
        Me.Status_Listview_SubMenu.SuspendLayout()
        Me.Opdr_Buffer_Listview_SubMenu.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Date_Time_Panel.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Synchronize_Tab.SuspendLayout()
        Me.Time_Date_Tab.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Led_Tube_Tab.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.About_Tab.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ModeL_Info_Panel.SuspendLayout()
        Me.Manual_Tab.SuspendLayout()
        Me.SuspendLayout()
        '
        'Log_Listview_Submenu
        '
        Me.Log_Listview_Submenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.OpenLogToolStripMenuItem})
        Me.Log_Listview_Submenu.Name = "ContextMenuStrip1"
        Me.Log_Listview_Submenu.Size = New System.Drawing.Size(134, 48)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem1.Text = "Clear Items"
        '
        'OpenLogToolStripMenuItem
        '
        Me.OpenLogToolStripMenuItem.Name = "OpenLogToolStripMenuItem"
        Me.OpenLogToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.OpenLogToolStripMenuItem.Text = "Open Log"
        '
        'Status_Listview_SubMenu
        '
        Me.Status_Listview_SubMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Status_Listview_SubMenu_Item_Smooth_Aan, Me.Status_Listview_SubMenu_Item_Smooth_Uit, Me.Status_Listview_SubMenu_Item_Request_Status, Me.Status_Listview_SubMenu_Item_Toggle_LS, Me.Status_Listview_SubMenu_Item_Chart})
        Me.Status_Listview_SubMenu.Name = "ContextMenuStrip1"
        Me.Status_Listview_SubMenu.Size = New System.Drawing.Size(175, 114)
        '
        'Status_Listview_SubMenu_Item_Smooth_Aan
        '
        Me.Status_Listview_SubMenu_Item_Smooth_Aan.Name = "Status_Listview_SubMenu_Item_Smooth_Aan"
        Me.Status_Listview_SubMenu_Item_Smooth_Aan.Size = New System.Drawing.Size(174, 22)
        Me.Status_Listview_SubMenu_Item_Smooth_Aan.Text = "Smooth Aan"
        '
        'Status_Listview_SubMenu_Item_Smooth_Uit
        '
        Me.Status_Listview_SubMenu_Item_Smooth_Uit.Name = "Status_Listview_SubMenu_Item_Smooth_Uit"
        Me.Status_Listview_SubMenu_Item_Smooth_Uit.Size = New System.Drawing.Size(174, 22)
        Me.Status_Listview_SubMenu_Item_Smooth_Uit.Text = "Smooth Uit"
        '
        'Status_Listview_SubMenu_Item_Request_Status
        '
        Me.Status_Listview_SubMenu_Item_Request_Status.Name = "Status_Listview_SubMenu_Item_Request_Status"
        Me.Status_Listview_SubMenu_Item_Request_Status.Size = New System.Drawing.Size(174, 22)
        Me.Status_Listview_SubMenu_Item_Request_Status.Text = "Status Opvragen"
        '
        'Status_Listview_SubMenu_Item_Toggle_LS
        '
        Me.Status_Listview_SubMenu_Item_Toggle_LS.Name = "Status_Listview_SubMenu_Item_Toggle_LS"
        Me.Status_Listview_SubMenu_Item_Toggle_LS.Size = New System.Drawing.Size(174, 22)
        Me.Status_Listview_SubMenu_Item_Toggle_LS.Text = "Toggle Licht Scene"
        '
        'Status_Listview_SubMenu_Item_Chart
        '
        Me.Status_Listview_SubMenu_Item_Chart.Name = "Status_Listview_SubMenu_Item_Chart"
        Me.Status_Listview_SubMenu_Item_Chart.Size = New System.Drawing.Size(174, 22)
        Me.Status_Listview_SubMenu_Item_Chart.Text = "Chart"
        '
        'Opdr_Buffer_Listview_SubMenu
        '
        Me.Opdr_Buffer_Listview_SubMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Opdr_Buffer_Listview_SubMenu_Clear})
        Me.Opdr_Buffer_Listview_SubMenu.Name = "ContextMenuStrip1"
        Me.Opdr_Buffer_Listview_SubMenu.Size = New System.Drawing.Size(134, 26)
        '
        'Opdr_Buffer_Listview_SubMenu_Clear
        '
        Me.Opdr_Buffer_Listview_SubMenu_Clear.Name = "Opdr_Buffer_Listview_SubMenu_Clear"
        Me.Opdr_Buffer_Listview_SubMenu_Clear.Size = New System.Drawing.Size(133, 22)
        Me.Opdr_Buffer_Listview_SubMenu_Clear.Text = "Clear Items"
        '
        'Minutes_Events_Timer
        '
        Me.Minutes_Events_Timer.Enabled = True
        Me.Minutes_Events_Timer.Interval = 59000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Date"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Date_Time_Panel)
        Me.GroupBox3.Controls.Add(Me.Progress_Label)
        Me.GroupBox3.Controls.Add(Me.ProgressBar)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Synchroniz_Manual_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Synchroniz_System_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Synchroniz_Server_RadioButton)
        Me.GroupBox3.Controls.Add(Me.Program_Button)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(501, 295)
        Me.GroupBox3.TabIndex = 48
        Me.GroupBox3.TabStop = False
        '
        'Date_Time_Panel
        '
        Me.Date_Time_Panel.Controls.Add(Me.Label1)
        Me.Date_Time_Panel.Controls.Add(Me.Manual_Date_DateTimePicker)
        Me.Date_Time_Panel.Controls.Add(Me.Label2)
        Me.Date_Time_Panel.Controls.Add(Me.Manual_Time_DateTimePicker)
        Me.Date_Time_Panel.Enabled = False
        Me.Date_Time_Panel.Location = New System.Drawing.Point(32, 108)
        Me.Date_Time_Panel.Name = "Date_Time_Panel"
        Me.Date_Time_Panel.Size = New System.Drawing.Size(149, 52)
        Me.Date_Time_Panel.TabIndex = 117
        '
        'Manual_Date_DateTimePicker
        '
        Me.Manual_Date_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Manual_Date_DateTimePicker.Location = New System.Drawing.Point(39, 3)
        Me.Manual_Date_DateTimePicker.Name = "Manual_Date_DateTimePicker"
        Me.Manual_Date_DateTimePicker.Size = New System.Drawing.Size(104, 22)
        Me.Manual_Date_DateTimePicker.TabIndex = 109
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 113
        Me.Label2.Text = "Time"
        '
        'Manual_Time_DateTimePicker
        '
        Me.Manual_Time_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Manual_Time_DateTimePicker.Location = New System.Drawing.Point(39, 28)
        Me.Manual_Time_DateTimePicker.Name = "Manual_Time_DateTimePicker"
        Me.Manual_Time_DateTimePicker.ShowUpDown = True
        Me.Manual_Time_DateTimePicker.Size = New System.Drawing.Size(104, 22)
        Me.Manual_Time_DateTimePicker.TabIndex = 114
        '
        'Progress_Label
        '
        Me.Progress_Label.AutoSize = True
        Me.Progress_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Progress_Label.Location = New System.Drawing.Point(7, 221)
        Me.Progress_Label.Name = "Progress_Label"
        Me.Progress_Label.Size = New System.Drawing.Size(54, 13)
        Me.Progress_Label.TabIndex = 68
        Me.Progress_Label.Text = "Progress:"
        Me.Progress_Label.Visible = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(10, 195)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(221, 23)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar.TabIndex = 116
        Me.ProgressBar.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 13)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Synchronize Clock Time:"
        '
        'Synchroniz_Manual_RadioButton
        '
        Me.Synchroniz_Manual_RadioButton.AutoSize = True
        Me.Synchroniz_Manual_RadioButton.Location = New System.Drawing.Point(9, 86)
        Me.Synchroniz_Manual_RadioButton.Name = "Synchroniz_Manual_RadioButton"
        Me.Synchroniz_Manual_RadioButton.Size = New System.Drawing.Size(116, 17)
        Me.Synchroniz_Manual_RadioButton.TabIndex = 112
        Me.Synchroniz_Manual_RadioButton.Text = "Manual time/date"
        Me.Synchroniz_Manual_RadioButton.UseVisualStyleBackColor = True
        '
        'Synchroniz_System_RadioButton
        '
        Me.Synchroniz_System_RadioButton.AutoSize = True
        Me.Synchroniz_System_RadioButton.Location = New System.Drawing.Point(9, 63)
        Me.Synchroniz_System_RadioButton.Name = "Synchroniz_System_RadioButton"
        Me.Synchroniz_System_RadioButton.Size = New System.Drawing.Size(85, 17)
        Me.Synchroniz_System_RadioButton.TabIndex = 111
        Me.Synchroniz_System_RadioButton.Text = "System time"
        Me.Synchroniz_System_RadioButton.UseVisualStyleBackColor = True
        '
        'Synchroniz_Server_RadioButton
        '
        Me.Synchroniz_Server_RadioButton.AutoSize = True
        Me.Synchroniz_Server_RadioButton.Checked = True
        Me.Synchroniz_Server_RadioButton.Location = New System.Drawing.Point(9, 40)
        Me.Synchroniz_Server_RadioButton.Name = "Synchroniz_Server_RadioButton"
        Me.Synchroniz_Server_RadioButton.Size = New System.Drawing.Size(153, 17)
        Me.Synchroniz_Server_RadioButton.TabIndex = 110
        Me.Synchroniz_Server_RadioButton.TabStop = True
        Me.Synchroniz_Server_RadioButton.Text = "Internet time (recommed)"
        Me.Synchroniz_Server_RadioButton.UseVisualStyleBackColor = True
        '
        'Program_Button
        '
        Me.Program_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Program_Button.Location = New System.Drawing.Point(9, 166)
        Me.Program_Button.Name = "Program_Button"
        Me.Program_Button.Size = New System.Drawing.Size(222, 23)
        Me.Program_Button.TabIndex = 0
        Me.Program_Button.Text = "Synchronize"
        Me.Program_Button.UseVisualStyleBackColor = True
        '
        'Read_Offset_Button
        '
        Me.Read_Offset_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Offset_Button.Location = New System.Drawing.Point(6, 174)
        Me.Read_Offset_Button.Name = "Read_Offset_Button"
        Me.Read_Offset_Button.Size = New System.Drawing.Size(203, 23)
        Me.Read_Offset_Button.TabIndex = 52
        Me.Read_Offset_Button.Text = "Read Offset"
        Me.Read_Offset_Button.UseVisualStyleBackColor = True
        '
        'Read_Clock_Time_Button
        '
        Me.Read_Clock_Time_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Clock_Time_Button.Location = New System.Drawing.Point(6, 145)
        Me.Read_Clock_Time_Button.Name = "Read_Clock_Time_Button"
        Me.Read_Clock_Time_Button.Size = New System.Drawing.Size(203, 23)
        Me.Read_Clock_Time_Button.TabIndex = 51
        Me.Read_Clock_Time_Button.Text = "Read Time"
        Me.Read_Clock_Time_Button.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "Verschil totaal (ms)"
        '
        'Totaal_Verschil_Textbox
        '
        Me.Totaal_Verschil_Textbox.Enabled = False
        Me.Totaal_Verschil_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Totaal_Verschil_Textbox.Location = New System.Drawing.Point(109, 14)
        Me.Totaal_Verschil_Textbox.Name = "Totaal_Verschil_Textbox"
        Me.Totaal_Verschil_Textbox.Size = New System.Drawing.Size(100, 22)
        Me.Totaal_Verschil_Textbox.TabIndex = 59
        Me.Totaal_Verschil_Textbox.Text = "23"
        '
        'Clocky_Sec_Passed_Since_Last_Sync_Textbox
        '
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.Enabled = False
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.Location = New System.Drawing.Point(109, 40)
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.Name = "Clocky_Sec_Passed_Since_Last_Sync_Textbox"
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.Size = New System.Drawing.Size(100, 22)
        Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox.TabIndex = 61
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "Secs since last sync"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 13)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "PPM Correction"
        '
        'PPM_Correction_Textbox
        '
        Me.PPM_Correction_Textbox.Enabled = False
        Me.PPM_Correction_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPM_Correction_Textbox.Location = New System.Drawing.Point(109, 92)
        Me.PPM_Correction_Textbox.Name = "PPM_Correction_Textbox"
        Me.PPM_Correction_Textbox.Size = New System.Drawing.Size(100, 22)
        Me.PPM_Correction_Textbox.TabIndex = 63
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 13)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "Diff Sec/Day"
        '
        'Diff_Sec_Day_Textbox
        '
        Me.Diff_Sec_Day_Textbox.Enabled = False
        Me.Diff_Sec_Day_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diff_Sec_Day_Textbox.Location = New System.Drawing.Point(109, 66)
        Me.Diff_Sec_Day_Textbox.Name = "Diff_Sec_Day_Textbox"
        Me.Diff_Sec_Day_Textbox.Size = New System.Drawing.Size(100, 22)
        Me.Diff_Sec_Day_Textbox.TabIndex = 65
        '
        'Aging_Offset_Textbox
        '
        Me.Aging_Offset_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aging_Offset_Textbox.Location = New System.Drawing.Point(109, 118)
        Me.Aging_Offset_Textbox.Name = "Aging_Offset_Textbox"
        Me.Aging_Offset_Textbox.Size = New System.Drawing.Size(100, 22)
        Me.Aging_Offset_Textbox.TabIndex = 67
        '
        'Write_Offset_Button
        '
        Me.Write_Offset_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_Offset_Button.Location = New System.Drawing.Point(7, 116)
        Me.Write_Offset_Button.Name = "Write_Offset_Button"
        Me.Write_Offset_Button.Size = New System.Drawing.Size(77, 23)
        Me.Write_Offset_Button.TabIndex = 53
        Me.Write_Offset_Button.Text = "Write Offset"
        Me.Write_Offset_Button.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Temp_Button)
        Me.GroupBox4.Controls.Add(Me.Read_Parameters_Button)
        Me.GroupBox4.Controls.Add(Me.Aging_Offset_Textbox)
        Me.GroupBox4.Controls.Add(Me.Write_Offset_Button)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Diff_Sec_Day_Textbox)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.PPM_Correction_Textbox)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Read_Offset_Button)
        Me.GroupBox4.Controls.Add(Me.Clocky_Sec_Passed_Since_Last_Sync_Textbox)
        Me.GroupBox4.Controls.Add(Me.Read_Clock_Time_Button)
        Me.GroupBox4.Controls.Add(Me.Totaal_Verschil_Textbox)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(560, 54)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(219, 287)
        Me.GroupBox4.TabIndex = 69
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Data"
        '
        'Temp_Button
        '
        Me.Temp_Button.Location = New System.Drawing.Point(7, 245)
        Me.Temp_Button.Name = "Temp_Button"
        Me.Temp_Button.Size = New System.Drawing.Size(202, 23)
        Me.Temp_Button.TabIndex = 117
        Me.Temp_Button.Text = "Age Offset Calculator"
        Me.Temp_Button.UseVisualStyleBackColor = True
        '
        'Read_Parameters_Button
        '
        Me.Read_Parameters_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Parameters_Button.Location = New System.Drawing.Point(6, 203)
        Me.Read_Parameters_Button.Name = "Read_Parameters_Button"
        Me.Read_Parameters_Button.Size = New System.Drawing.Size(203, 23)
        Me.Read_Parameters_Button.TabIndex = 68
        Me.Read_Parameters_Button.Text = "Read Parameters"
        Me.Read_Parameters_Button.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Synchronize_Tab)
        Me.TabControl1.Controls.Add(Me.Time_Date_Tab)
        Me.TabControl1.Controls.Add(Me.Led_Tube_Tab)
        Me.TabControl1.Controls.Add(Me.About_Tab)
        Me.TabControl1.Controls.Add(Me.Manual_Tab)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(521, 330)
        Me.TabControl1.TabIndex = 70
        '
        'Synchronize_Tab
        '
        Me.Synchronize_Tab.BackColor = System.Drawing.Color.Transparent
        Me.Synchronize_Tab.Controls.Add(Me.GroupBox3)
        Me.Synchronize_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Synchronize_Tab.Name = "Synchronize_Tab"
        Me.Synchronize_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Synchronize_Tab.Size = New System.Drawing.Size(513, 304)
        Me.Synchronize_Tab.TabIndex = 0
        Me.Synchronize_Tab.Text = "Synchronize"
        Me.Synchronize_Tab.UseVisualStyleBackColor = True
        '
        'Time_Date_Tab
        '
        Me.Time_Date_Tab.BackColor = System.Drawing.Color.Transparent
        Me.Time_Date_Tab.Controls.Add(Me.GroupBox6)
        Me.Time_Date_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Time_Date_Tab.Name = "Time_Date_Tab"
        Me.Time_Date_Tab.Padding = New System.Windows.Forms.Padding(3)
        Me.Time_Date_Tab.Size = New System.Drawing.Size(513, 304)
        Me.Time_Date_Tab.TabIndex = 1
        Me.Time_Date_Tab.Text = "Time/Date"
        Me.Time_Date_Tab.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Show_Date_Interval_ComboBox)
        Me.GroupBox6.Controls.Add(Me.Alarm_2_On_Off_CheckBox)
        Me.GroupBox6.Controls.Add(Me.Alarm_1_On_Off_CheckBox)
        Me.GroupBox6.Controls.Add(Me.Alarm1_Label)
        Me.GroupBox6.Controls.Add(Me.Write_Settings_Button)
        Me.GroupBox6.Controls.Add(Me.Alarm_1_DateTimePicker)
        Me.GroupBox6.Controls.Add(Me.Alarm2_Label)
        Me.GroupBox6.Controls.Add(Me.Alarm_2_DateTimePicker)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Daylight_Saving_CheckBox)
        Me.GroupBox6.Controls.Add(Me.Time_Format_ComboBox)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.Date_Format_ComboBox)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Time_Date_Interval_Label)
        Me.GroupBox6.Controls.Add(Me.Show_What_ComboBox)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(501, 295)
        Me.GroupBox6.TabIndex = 127
        Me.GroupBox6.TabStop = False
        '
        'Show_Date_Interval_ComboBox
        '
        Me.Show_Date_Interval_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Show_Date_Interval_ComboBox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_Date_Interval_ComboBox.FormattingEnabled = True
        Me.Show_Date_Interval_ComboBox.Items.AddRange(New Object() {"1 minute", "5 minutes", "10 minutes", "30 minutes", "1 hour", "2 hours", "4 hours"})
        Me.Show_Date_Interval_ComboBox.Location = New System.Drawing.Point(129, 147)
        Me.Show_Date_Interval_ComboBox.Name = "Show_Date_Interval_ComboBox"
        Me.Show_Date_Interval_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Show_Date_Interval_ComboBox.TabIndex = 214
        '
        'Alarm_2_On_Off_CheckBox
        '
        Me.Alarm_2_On_Off_CheckBox.AutoSize = True
        Me.Alarm_2_On_Off_CheckBox.Location = New System.Drawing.Point(256, 42)
        Me.Alarm_2_On_Off_CheckBox.Name = "Alarm_2_On_Off_CheckBox"
        Me.Alarm_2_On_Off_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.Alarm_2_On_Off_CheckBox.TabIndex = 128
        Me.Alarm_2_On_Off_CheckBox.Text = "On/Off"
        Me.Alarm_2_On_Off_CheckBox.UseVisualStyleBackColor = True
        '
        'Alarm_1_On_Off_CheckBox
        '
        Me.Alarm_1_On_Off_CheckBox.AutoSize = True
        Me.Alarm_1_On_Off_CheckBox.Location = New System.Drawing.Point(256, 16)
        Me.Alarm_1_On_Off_CheckBox.Name = "Alarm_1_On_Off_CheckBox"
        Me.Alarm_1_On_Off_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.Alarm_1_On_Off_CheckBox.TabIndex = 127
        Me.Alarm_1_On_Off_CheckBox.Text = "On/Off"
        Me.Alarm_1_On_Off_CheckBox.UseVisualStyleBackColor = True
        '
        'Alarm1_Label
        '
        Me.Alarm1_Label.AutoSize = True
        Me.Alarm1_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm1_Label.Location = New System.Drawing.Point(6, 17)
        Me.Alarm1_Label.Name = "Alarm1_Label"
        Me.Alarm1_Label.Size = New System.Drawing.Size(45, 13)
        Me.Alarm1_Label.TabIndex = 109
        Me.Alarm1_Label.Text = "Alarm 1"
        '
        'Write_Settings_Button
        '
        Me.Write_Settings_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_Settings_Button.Location = New System.Drawing.Point(411, 266)
        Me.Write_Settings_Button.Name = "Write_Settings_Button"
        Me.Write_Settings_Button.Size = New System.Drawing.Size(87, 23)
        Me.Write_Settings_Button.TabIndex = 128
        Me.Write_Settings_Button.Text = "Apply Settings"
        Me.Write_Settings_Button.UseVisualStyleBackColor = True
        '
        'Alarm_1_DateTimePicker
        '
        Me.Alarm_1_DateTimePicker.Enabled = False
        Me.Alarm_1_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Alarm_1_DateTimePicker.Location = New System.Drawing.Point(129, 13)
        Me.Alarm_1_DateTimePicker.Name = "Alarm_1_DateTimePicker"
        Me.Alarm_1_DateTimePicker.ShowUpDown = True
        Me.Alarm_1_DateTimePicker.Size = New System.Drawing.Size(100, 22)
        Me.Alarm_1_DateTimePicker.TabIndex = 108
        Me.Alarm_1_DateTimePicker.Value = New Date(2015, 4, 27, 7, 0, 0, 0)
        '
        'Alarm2_Label
        '
        Me.Alarm2_Label.AutoSize = True
        Me.Alarm2_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Alarm2_Label.Location = New System.Drawing.Point(6, 43)
        Me.Alarm2_Label.Name = "Alarm2_Label"
        Me.Alarm2_Label.Size = New System.Drawing.Size(45, 13)
        Me.Alarm2_Label.TabIndex = 110
        Me.Alarm2_Label.Text = "Alarm 2"
        '
        'Alarm_2_DateTimePicker
        '
        Me.Alarm_2_DateTimePicker.Enabled = False
        Me.Alarm_2_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Alarm_2_DateTimePicker.Location = New System.Drawing.Point(129, 39)
        Me.Alarm_2_DateTimePicker.Name = "Alarm_2_DateTimePicker"
        Me.Alarm_2_DateTimePicker.ShowUpDown = True
        Me.Alarm_2_DateTimePicker.Size = New System.Drawing.Size(100, 22)
        Me.Alarm_2_DateTimePicker.TabIndex = 111
        Me.Alarm_2_DateTimePicker.Value = New Date(2015, 4, 27, 7, 30, 0, 0)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 13)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Time Format"
        '
        'Daylight_Saving_CheckBox
        '
        Me.Daylight_Saving_CheckBox.AutoSize = True
        Me.Daylight_Saving_CheckBox.Location = New System.Drawing.Point(129, 179)
        Me.Daylight_Saving_CheckBox.Name = "Daylight_Saving_CheckBox"
        Me.Daylight_Saving_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.Daylight_Saving_CheckBox.TabIndex = 122
        Me.Daylight_Saving_CheckBox.Text = "On/Off"
        Me.Daylight_Saving_CheckBox.UseVisualStyleBackColor = True
        '
        'Time_Format_ComboBox
        '
        Me.Time_Format_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Time_Format_ComboBox.FormattingEnabled = True
        Me.Time_Format_ComboBox.Items.AddRange(New Object() {"24H", "12H"})
        Me.Time_Format_ComboBox.Location = New System.Drawing.Point(129, 65)
        Me.Time_Format_ComboBox.Name = "Time_Format_ComboBox"
        Me.Time_Format_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Time_Format_ComboBox.TabIndex = 113
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(86, 13)
        Me.Label16.TabIndex = 121
        Me.Label16.Text = "Daylight saving"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 96)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 13)
        Me.Label20.TabIndex = 114
        Me.Label20.Text = "Date Format"
        '
        'Date_Format_ComboBox
        '
        Me.Date_Format_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Date_Format_ComboBox.FormattingEnabled = True
        Me.Date_Format_ComboBox.Items.AddRange(New Object() {"DDMMYY", "MMDDYY", "YYMMDD"})
        Me.Date_Format_ComboBox.Location = New System.Drawing.Point(129, 92)
        Me.Date_Format_ComboBox.Name = "Date_Format_ComboBox"
        Me.Date_Format_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Date_Format_ComboBox.TabIndex = 115
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 13)
        Me.Label19.TabIndex = 116
        Me.Label19.Text = "Show Time/Date"
        '
        'Time_Date_Interval_Label
        '
        Me.Time_Date_Interval_Label.AutoSize = True
        Me.Time_Date_Interval_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_Date_Interval_Label.Location = New System.Drawing.Point(6, 150)
        Me.Time_Date_Interval_Label.Name = "Time_Date_Interval_Label"
        Me.Time_Date_Interval_Label.Size = New System.Drawing.Size(45, 13)
        Me.Time_Date_Interval_Label.TabIndex = 119
        Me.Time_Date_Interval_Label.Text = "Interval"
        '
        'Show_What_ComboBox
        '
        Me.Show_What_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Show_What_ComboBox.FormattingEnabled = True
        Me.Show_What_ComboBox.Items.AddRange(New Object() {"Time/Date", "Time"})
        Me.Show_What_ComboBox.Location = New System.Drawing.Point(129, 119)
        Me.Show_What_ComboBox.Name = "Show_What_ComboBox"
        Me.Show_What_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Show_What_ComboBox.TabIndex = 117
        '
        'Led_Tube_Tab
        '
        Me.Led_Tube_Tab.BackColor = System.Drawing.Color.Transparent
        Me.Led_Tube_Tab.Controls.Add(Me.GroupBox7)
        Me.Led_Tube_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Led_Tube_Tab.Name = "Led_Tube_Tab"
        Me.Led_Tube_Tab.Size = New System.Drawing.Size(513, 304)
        Me.Led_Tube_Tab.TabIndex = 4
        Me.Led_Tube_Tab.Text = "Led/Tube"
        Me.Led_Tube_Tab.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Color_Interval_Combobox)
        Me.GroupBox7.Controls.Add(Me.Brightness_Night_Combobox)
        Me.GroupBox7.Controls.Add(Me.Brightness_Day_Combobox)
        Me.GroupBox7.Controls.Add(Me.Write_Settings_Button2)
        Me.GroupBox7.Controls.Add(Me.Color_Selected_ComboBox)
        Me.GroupBox7.Controls.Add(Me.Led_Color_Label)
        Me.GroupBox7.Controls.Add(Me.Change_Custom_Color_2_Button)
        Me.GroupBox7.Controls.Add(Me.Change_Custom_Color_1_Button)
        Me.GroupBox7.Controls.Add(Me.Change_Custom_Color_3_Button)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Custom_Color_3_Textbox)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Custom_Color_2_Textbox)
        Me.GroupBox7.Controls.Add(Me.Custom_Color_1_Textbox)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.Night_DateTimePicker)
        Me.GroupBox7.Controls.Add(Me.Start_Night_Label)
        Me.GroupBox7.Controls.Add(Me.Brightness_Night_Label)
        Me.GroupBox7.Controls.Add(Me.Day_DateTimePicker)
        Me.GroupBox7.Controls.Add(Me.Start_Day_Label)
        Me.GroupBox7.Controls.Add(Me.Brightness_Day_Label)
        Me.GroupBox7.Controls.Add(Me.Dim_At_Night_CheckBox)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(501, 295)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'Color_Interval_Combobox
        '
        Me.Color_Interval_Combobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Color_Interval_Combobox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color_Interval_Combobox.FormattingEnabled = True
        Me.Color_Interval_Combobox.Items.AddRange(New Object() {"OFF", "1 minute", "5 minutes", "10 minutes", "30 minutes", "1 hour", "2 hours", "4 hours"})
        Me.Color_Interval_Combobox.Location = New System.Drawing.Point(129, 107)
        Me.Color_Interval_Combobox.Name = "Color_Interval_Combobox"
        Me.Color_Interval_Combobox.Size = New System.Drawing.Size(100, 21)
        Me.Color_Interval_Combobox.TabIndex = 213
        '
        'Brightness_Night_Combobox
        '
        Me.Brightness_Night_Combobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Brightness_Night_Combobox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brightness_Night_Combobox.FormattingEnabled = True
        Me.Brightness_Night_Combobox.Items.AddRange(New Object() {"OFF", "25%", "50%", "75%", "100%"})
        Me.Brightness_Night_Combobox.Location = New System.Drawing.Point(378, 40)
        Me.Brightness_Night_Combobox.Name = "Brightness_Night_Combobox"
        Me.Brightness_Night_Combobox.Size = New System.Drawing.Size(100, 21)
        Me.Brightness_Night_Combobox.TabIndex = 212
        '
        'Brightness_Day_Combobox
        '
        Me.Brightness_Day_Combobox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Brightness_Day_Combobox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brightness_Day_Combobox.FormattingEnabled = True
        Me.Brightness_Day_Combobox.Items.AddRange(New Object() {"25%", "50%", "75%", "100%"})
        Me.Brightness_Day_Combobox.Location = New System.Drawing.Point(129, 40)
        Me.Brightness_Day_Combobox.Name = "Brightness_Day_Combobox"
        Me.Brightness_Day_Combobox.Size = New System.Drawing.Size(100, 21)
        Me.Brightness_Day_Combobox.TabIndex = 211
        '
        'Write_Settings_Button2
        '
        Me.Write_Settings_Button2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Write_Settings_Button2.Location = New System.Drawing.Point(411, 266)
        Me.Write_Settings_Button2.Name = "Write_Settings_Button2"
        Me.Write_Settings_Button2.Size = New System.Drawing.Size(87, 23)
        Me.Write_Settings_Button2.TabIndex = 129
        Me.Write_Settings_Button2.Text = "Apply Settings"
        Me.Write_Settings_Button2.UseVisualStyleBackColor = True
        '
        'Color_Selected_ComboBox
        '
        Me.Color_Selected_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Color_Selected_ComboBox.FormattingEnabled = True
        Me.Color_Selected_ComboBox.Items.AddRange(New Object() {"Red", "Green", "Blue", "Yellow", "Purple", "Mixed", "Ice Blue", "Orange", "Pink", "Custom 1", "Custom 2", "Custom 3"})
        Me.Color_Selected_ComboBox.Location = New System.Drawing.Point(129, 133)
        Me.Color_Selected_ComboBox.MaxDropDownItems = 12
        Me.Color_Selected_ComboBox.Name = "Color_Selected_ComboBox"
        Me.Color_Selected_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Color_Selected_ComboBox.TabIndex = 126
        '
        'Led_Color_Label
        '
        Me.Led_Color_Label.AutoSize = True
        Me.Led_Color_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Led_Color_Label.Location = New System.Drawing.Point(6, 136)
        Me.Led_Color_Label.Name = "Led_Color_Label"
        Me.Led_Color_Label.Size = New System.Drawing.Size(35, 13)
        Me.Led_Color_Label.TabIndex = 125
        Me.Led_Color_Label.Text = "Color"
        '
        'Change_Custom_Color_2_Button
        '
        Me.Change_Custom_Color_2_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_Custom_Color_2_Button.Location = New System.Drawing.Point(167, 183)
        Me.Change_Custom_Color_2_Button.Name = "Change_Custom_Color_2_Button"
        Me.Change_Custom_Color_2_Button.Size = New System.Drawing.Size(62, 23)
        Me.Change_Custom_Color_2_Button.TabIndex = 123
        Me.Change_Custom_Color_2_Button.Text = "Change"
        Me.Change_Custom_Color_2_Button.UseVisualStyleBackColor = True
        '
        'Change_Custom_Color_1_Button
        '
        Me.Change_Custom_Color_1_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_Custom_Color_1_Button.Location = New System.Drawing.Point(167, 157)
        Me.Change_Custom_Color_1_Button.Name = "Change_Custom_Color_1_Button"
        Me.Change_Custom_Color_1_Button.Size = New System.Drawing.Size(62, 23)
        Me.Change_Custom_Color_1_Button.TabIndex = 122
        Me.Change_Custom_Color_1_Button.Text = "Change"
        Me.Change_Custom_Color_1_Button.UseVisualStyleBackColor = True
        '
        'Change_Custom_Color_3_Button
        '
        Me.Change_Custom_Color_3_Button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Change_Custom_Color_3_Button.Location = New System.Drawing.Point(167, 209)
        Me.Change_Custom_Color_3_Button.Name = "Change_Custom_Color_3_Button"
        Me.Change_Custom_Color_3_Button.Size = New System.Drawing.Size(62, 23)
        Me.Change_Custom_Color_3_Button.TabIndex = 121
        Me.Change_Custom_Color_3_Button.Text = "Change"
        Me.Change_Custom_Color_3_Button.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 13)
        Me.Label26.TabIndex = 119
        Me.Label26.Text = "Custom Color 3"
        '
        'Custom_Color_3_Textbox
        '
        Me.Custom_Color_3_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_Color_3_Textbox.Location = New System.Drawing.Point(129, 211)
        Me.Custom_Color_3_Textbox.Name = "Custom_Color_3_Textbox"
        Me.Custom_Color_3_Textbox.Size = New System.Drawing.Size(32, 22)
        Me.Custom_Color_3_Textbox.TabIndex = 118
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 109)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 13)
        Me.Label27.TabIndex = 111
        Me.Label27.Text = "Color Change"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 13)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "Custom Color 2"
        '
        'Custom_Color_2_Textbox
        '
        Me.Custom_Color_2_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_Color_2_Textbox.Location = New System.Drawing.Point(129, 185)
        Me.Custom_Color_2_Textbox.Name = "Custom_Color_2_Textbox"
        Me.Custom_Color_2_Textbox.Size = New System.Drawing.Size(32, 22)
        Me.Custom_Color_2_Textbox.TabIndex = 116
        '
        'Custom_Color_1_Textbox
        '
        Me.Custom_Color_1_Textbox.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Custom_Color_1_Textbox.Location = New System.Drawing.Point(129, 159)
        Me.Custom_Color_1_Textbox.Name = "Custom_Color_1_Textbox"
        Me.Custom_Color_1_Textbox.Size = New System.Drawing.Size(32, 22)
        Me.Custom_Color_1_Textbox.TabIndex = 114
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 162)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(86, 13)
        Me.Label30.TabIndex = 115
        Me.Label30.Text = "Custom Color 1"
        '
        'Night_DateTimePicker
        '
        Me.Night_DateTimePicker.Enabled = False
        Me.Night_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Night_DateTimePicker.Location = New System.Drawing.Point(378, 67)
        Me.Night_DateTimePicker.Name = "Night_DateTimePicker"
        Me.Night_DateTimePicker.ShowUpDown = True
        Me.Night_DateTimePicker.Size = New System.Drawing.Size(100, 22)
        Me.Night_DateTimePicker.TabIndex = 110
        Me.Night_DateTimePicker.Value = New Date(2015, 4, 27, 22, 0, 0, 0)
        '
        'Start_Night_Label
        '
        Me.Start_Night_Label.AutoSize = True
        Me.Start_Night_Label.Enabled = False
        Me.Start_Night_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_Night_Label.Location = New System.Drawing.Point(245, 71)
        Me.Start_Night_Label.Name = "Start_Night_Label"
        Me.Start_Night_Label.Size = New System.Drawing.Size(78, 13)
        Me.Start_Night_Label.TabIndex = 109
        Me.Start_Night_Label.Text = "Trigger, Night"
        '
        'Brightness_Night_Label
        '
        Me.Brightness_Night_Label.AutoSize = True
        Me.Brightness_Night_Label.Enabled = False
        Me.Brightness_Night_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brightness_Night_Label.Location = New System.Drawing.Point(245, 43)
        Me.Brightness_Night_Label.Name = "Brightness_Night_Label"
        Me.Brightness_Night_Label.Size = New System.Drawing.Size(97, 13)
        Me.Brightness_Night_Label.TabIndex = 106
        Me.Brightness_Night_Label.Text = "Brightness, Night"
        '
        'Day_DateTimePicker
        '
        Me.Day_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Day_DateTimePicker.Location = New System.Drawing.Point(129, 67)
        Me.Day_DateTimePicker.Name = "Day_DateTimePicker"
        Me.Day_DateTimePicker.ShowUpDown = True
        Me.Day_DateTimePicker.Size = New System.Drawing.Size(100, 22)
        Me.Day_DateTimePicker.TabIndex = 104
        Me.Day_DateTimePicker.Value = New Date(2015, 4, 27, 7, 0, 0, 0)
        '
        'Start_Day_Label
        '
        Me.Start_Day_Label.AutoSize = True
        Me.Start_Day_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_Day_Label.Location = New System.Drawing.Point(6, 71)
        Me.Start_Day_Label.Name = "Start_Day_Label"
        Me.Start_Day_Label.Size = New System.Drawing.Size(67, 13)
        Me.Start_Day_Label.TabIndex = 103
        Me.Start_Day_Label.Text = "Trigger, day"
        '
        'Brightness_Day_Label
        '
        Me.Brightness_Day_Label.AutoSize = True
        Me.Brightness_Day_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Brightness_Day_Label.Location = New System.Drawing.Point(6, 43)
        Me.Brightness_Day_Label.Name = "Brightness_Day_Label"
        Me.Brightness_Day_Label.Size = New System.Drawing.Size(62, 13)
        Me.Brightness_Day_Label.TabIndex = 100
        Me.Brightness_Day_Label.Text = "Brightness"
        '
        'Dim_At_Night_CheckBox
        '
        Me.Dim_At_Night_CheckBox.AutoSize = True
        Me.Dim_At_Night_CheckBox.Location = New System.Drawing.Point(129, 19)
        Me.Dim_At_Night_CheckBox.Name = "Dim_At_Night_CheckBox"
        Me.Dim_At_Night_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.Dim_At_Night_CheckBox.TabIndex = 98
        Me.Dim_At_Night_CheckBox.Text = "On/Off"
        Me.Dim_At_Night_CheckBox.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 13)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "Dim at Night"
        '
        'About_Tab
        '
        Me.About_Tab.Controls.Add(Me.Label32)
        Me.About_Tab.Controls.Add(Me.Label10)
        Me.About_Tab.Controls.Add(Me.Website_Link)
        Me.About_Tab.Controls.Add(Me.GroupBox8)
        Me.About_Tab.Controls.Add(Me.GroupBox2)
        Me.About_Tab.Location = New System.Drawing.Point(4, 22)
        Me.About_Tab.Name = "About_Tab"
        Me.About_Tab.Size = New System.Drawing.Size(513, 304)
        Me.About_Tab.TabIndex = 6
        Me.About_Tab.Text = "About"
        Me.About_Tab.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(398, 275)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(106, 13)
        Me.Label32.TabIndex = 137
        Me.Label32.Text = "Utility Version 1.0.0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(171, 275)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = "Visit"
        '
        'Website_Link
        '
        Me.Website_Link.AutoSize = True
        Me.Website_Link.Location = New System.Drawing.Point(206, 275)
        Me.Website_Link.Name = "Website_Link"
        Me.Website_Link.Size = New System.Drawing.Size(129, 13)
        Me.Website_Link.TabIndex = 132
        Me.Website_Link.TabStop = True
        Me.Website_Link.Text = "clockmaker.example"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.LinkLabel5)
        Me.GroupBox8.Controls.Add(Me.Label18)
        Me.GroupBox8.Controls.Add(Me.Label7)
        Me.GroupBox8.Controls.Add(Me.LinkLabel1)
        Me.GroupBox8.Controls.Add(Me.Mail_Link)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 153)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(501, 73)
        Me.GroupBox8.TabIndex = 124
        Me.GroupBox8.TabStop = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(232, 32)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(31, 13)
        Me.LinkLabel5.TabIndex = 136
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Here"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(220, 13)
        Me.Label18.TabIndex = 135
        Me.Label18.Text = "Connection troubles ? Help can be found"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(193, 13)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "Latets Utility/Firmware can be found"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(205, 17)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(31, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Here"
        '
        'Mail_Link
        '
        Me.Mail_Link.AutoSize = True
        Me.Mail_Link.Location = New System.Drawing.Point(105, 47)
        Me.Mail_Link.Name = "Mail_Link"
        Me.Mail_Link.Size = New System.Drawing.Size(31, 13)
        Me.Mail_Link.TabIndex = 132
        Me.Mail_Link.TabStop = True
        Me.Mail_Link.Text = "Here"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Questions ? Mail"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Auto_Connect_FailedLabel)
        Me.GroupBox2.Controls.Add(Me.cbbCOMPorts)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.AutoConnect_Button)
        Me.GroupBox2.Controls.Add(Me.ModeL_Info_Panel)
        Me.GroupBox2.Controls.Add(Me.Disconnect_button)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Clock_Connected_Label)
        Me.GroupBox2.Controls.Add(Me.Connect_Button)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(501, 130)
        Me.GroupBox2.TabIndex = 123
        Me.GroupBox2.TabStop = False
        '
        'Auto_Connect_FailedLabel
        '
        Me.Auto_Connect_FailedLabel.AutoSize = True
        Me.Auto_Connect_FailedLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto_Connect_FailedLabel.ForeColor = System.Drawing.Color.Red
        Me.Auto_Connect_FailedLabel.Location = New System.Drawing.Point(6, 104)
        Me.Auto_Connect_FailedLabel.Name = "Auto_Connect_FailedLabel"
        Me.Auto_Connect_FailedLabel.Size = New System.Drawing.Size(352, 13)
        Me.Auto_Connect_FailedLabel.TabIndex = 156
        Me.Auto_Connect_FailedLabel.Text = "* Last time Auto-Connect failed. Select port and manually connect."
        Me.Auto_Connect_FailedLabel.Visible = False
        '
        'cbbCOMPorts
        '
        Me.cbbCOMPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCOMPorts.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbbCOMPorts.FormattingEnabled = True
        Me.cbbCOMPorts.Location = New System.Drawing.Point(408, 16)
        Me.cbbCOMPorts.Name = "cbbCOMPorts"
        Me.cbbCOMPorts.Size = New System.Drawing.Size(87, 21)
        Me.cbbCOMPorts.TabIndex = 155
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(365, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 154
        Me.Label9.Text = "Port:"
        '
        'AutoConnect_Button
        '
        Me.AutoConnect_Button.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.AutoConnect_Button.Location = New System.Drawing.Point(408, 43)
        Me.AutoConnect_Button.Name = "AutoConnect_Button"
        Me.AutoConnect_Button.Size = New System.Drawing.Size(87, 23)
        Me.AutoConnect_Button.TabIndex = 153
        Me.AutoConnect_Button.Text = "Auto-Connect"
        Me.AutoConnect_Button.UseVisualStyleBackColor = True
        '
        'ModeL_Info_Panel
        '
        Me.ModeL_Info_Panel.Controls.Add(Me.Firmware_Label2)
        Me.ModeL_Info_Panel.Controls.Add(Me.Model_Label2)
        Me.ModeL_Info_Panel.Controls.Add(Me.Firmware_Label)
        Me.ModeL_Info_Panel.Controls.Add(Me.Version_Label)
        Me.ModeL_Info_Panel.Controls.Add(Me.Version_Label2)
        Me.ModeL_Info_Panel.Controls.Add(Me.Model_Label)
        Me.ModeL_Info_Panel.Location = New System.Drawing.Point(1, 36)
        Me.ModeL_Info_Panel.Name = "ModeL_Info_Panel"
        Me.ModeL_Info_Panel.Size = New System.Drawing.Size(295, 59)
        Me.ModeL_Info_Panel.TabIndex = 134
        Me.ModeL_Info_Panel.Visible = False
        '
        'Firmware_Label2
        '
        Me.Firmware_Label2.AutoSize = True
        Me.Firmware_Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firmware_Label2.Location = New System.Drawing.Point(5, 35)
        Me.Firmware_Label2.Name = "Firmware_Label2"
        Me.Firmware_Label2.Size = New System.Drawing.Size(57, 13)
        Me.Firmware_Label2.TabIndex = 128
        Me.Firmware_Label2.Text = "Firmware:"
        '
        'Model_Label2
        '
        Me.Model_Label2.AutoSize = True
        Me.Model_Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Model_Label2.Location = New System.Drawing.Point(5, 5)
        Me.Model_Label2.Name = "Model_Label2"
        Me.Model_Label2.Size = New System.Drawing.Size(43, 13)
        Me.Model_Label2.TabIndex = 127
        Me.Model_Label2.Text = "Model:"
        '
        'Firmware_Label
        '
        Me.Firmware_Label.AutoSize = True
        Me.Firmware_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firmware_Label.Location = New System.Drawing.Point(67, 35)
        Me.Firmware_Label.Name = "Firmware_Label"
        Me.Firmware_Label.Size = New System.Drawing.Size(54, 13)
        Me.Firmware_Label.TabIndex = 125
        Me.Firmware_Label.Text = "Firmware"
        '
        'Version_Label
        '
        Me.Version_Label.AutoSize = True
        Me.Version_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version_Label.Location = New System.Drawing.Point(67, 20)
        Me.Version_Label.Name = "Version_Label"
        Me.Version_Label.Size = New System.Drawing.Size(46, 13)
        Me.Version_Label.TabIndex = 123
        Me.Version_Label.Text = "Version"
        '
        'Version_Label2
        '
        Me.Version_Label2.AutoSize = True
        Me.Version_Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version_Label2.Location = New System.Drawing.Point(5, 20)
        Me.Version_Label2.Name = "Version_Label2"
        Me.Version_Label2.Size = New System.Drawing.Size(49, 13)
        Me.Version_Label2.TabIndex = 126
        Me.Version_Label2.Text = "Version:"
        '
        'Model_Label
        '
        Me.Model_Label.AutoSize = True
        Me.Model_Label.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Model_Label.Location = New System.Drawing.Point(67, 5)
        Me.Model_Label.Name = "Model_Label"
        Me.Model_Label.Size = New System.Drawing.Size(40, 13)
        Me.Model_Label.TabIndex = 124
        Me.Model_Label.Text = "Model"
        '
        'Disconnect_button
        '
        Me.Disconnect_button.Enabled = False
        Me.Disconnect_button.Location = New System.Drawing.Point(408, 72)
        Me.Disconnect_button.Name = "Disconnect_button"
        Me.Disconnect_button.Size = New System.Drawing.Size(87, 23)
        Me.Disconnect_button.TabIndex = 139
        Me.Disconnect_button.Text = "Disconnect"
        Me.Disconnect_button.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(728, 207)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(267, 152)
        Me.GroupBox5.TabIndex = 63
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Status"
        '
        'Clock_Connected_Label
        '
        Me.Clock_Connected_Label.AutoSize = True
        Me.Clock_Connected_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clock_Connected_Label.Location = New System.Drawing.Point(6, 17)
        Me.Clock_Connected_Label.Name = "Clock_Connected_Label"
        Me.Clock_Connected_Label.Size = New System.Drawing.Size(139, 17)
        Me.Clock_Connected_Label.TabIndex = 122
        Me.Clock_Connected_Label.Text = "Clock: Not connected"
        '
        'Connect_Button
        '
        Me.Connect_Button.Enabled = False
        Me.Connect_Button.Location = New System.Drawing.Point(408, 101)
        Me.Connect_Button.Name = "Connect_Button"
        Me.Connect_Button.Size = New System.Drawing.Size(87, 23)
        Me.Connect_Button.TabIndex = 151
        Me.Connect_Button.Text = "Connect"
        Me.Connect_Button.UseVisualStyleBackColor = True
        '
        'Manual_Tab
        '
        Me.Manual_Tab.Controls.Add(Me.Manual_TextBox)
        Me.Manual_Tab.Location = New System.Drawing.Point(4, 22)
        Me.Manual_Tab.Name = "Manual_Tab"
        Me.Manual_Tab.Size = New System.Drawing.Size(513, 304)
        Me.Manual_Tab.TabIndex = 7
        Me.Manual_Tab.Text = "Manual"
        Me.Manual_Tab.UseVisualStyleBackColor = True
        '
        'Manual_TextBox
        '
        Me.Manual_TextBox.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.Manual_TextBox.Location = New System.Drawing.Point(3, 3)
        Me.Manual_TextBox.Multiline = True
        Me.Manual_TextBox.Name = "Manual_TextBox"
        Me.Manual_TextBox.Size = New System.Drawing.Size(507, 298)
        Me.Manual_TextBox.TabIndex = 1
        '
        'Read_Settings_button
        '
        Me.Read_Settings_button.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Settings_button.Location = New System.Drawing.Point(831, 177)
        Me.Read_Settings_button.Name = "Read_Settings_button"
        Me.Read_Settings_button.Size = New System.Drawing.Size(87, 23)
        Me.Read_Settings_button.TabIndex = 64
        Me.Read_Settings_button.Text = "Read Settings"
        Me.Read_Settings_button.UseVisualStyleBackColor = True
        Me.Read_Settings_button.Visible = False
        '
        'Com_Check_Timer
        '
        Me.Com_Check_Timer.Enabled = True
        Me.Com_Check_Timer.Interval = 1000
        '
        'MODEL_REQUIREMENT
        '
        Me.MODEL_REQUIREMENT.Enabled = False
        Me.MODEL_REQUIREMENT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MODEL_REQUIREMENT.Location = New System.Drawing.Point(863, 68)
        Me.MODEL_REQUIREMENT.Name = "MODEL_REQUIREMENT"
        Me.MODEL_REQUIREMENT.Size = New System.Drawing.Size(100, 22)
        Me.MODEL_REQUIREMENT.TabIndex = 118
        Me.MODEL_REQUIREMENT.Text = "ONE"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(793, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Model"
        '
        'VERSION_REQUIREMENT
        '
        Me.VERSION_REQUIREMENT.Enabled = False
        Me.VERSION_REQUIREMENT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VERSION_REQUIREMENT.Location = New System.Drawing.Point(863, 94)
        Me.VERSION_REQUIREMENT.Name = "VERSION_REQUIREMENT"
        Me.VERSION_REQUIREMENT.Size = New System.Drawing.Size(100, 22)
        Me.VERSION_REQUIREMENT.TabIndex = 129
        Me.VERSION_REQUIREMENT.Text = "V2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(793, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Version"
        '
        'FIRMWARE_REQUIREMENT
        '
        Me.FIRMWARE_REQUIREMENT.Enabled = False
        Me.FIRMWARE_REQUIREMENT.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FIRMWARE_REQUIREMENT.Location = New System.Drawing.Point(863, 120)
        Me.FIRMWARE_REQUIREMENT.Name = "FIRMWARE_REQUIREMENT"
        Me.FIRMWARE_REQUIREMENT.Size = New System.Drawing.Size(100, 22)
        Me.FIRMWARE_REQUIREMENT.TabIndex = 131
        Me.FIRMWARE_REQUIREMENT.Text = "1.0.0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(793, 123)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "FIRMWARE"
        '
        'First_Startup_Timer
        '
        Me.First_Startup_Timer.Enabled = True
        Me.First_Startup_Timer.Interval = 3000
        '
        'Home_Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 359)
        Me.Controls.Add(Me.FIRMWARE_REQUIREMENT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.VERSION_REQUIREMENT)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MODEL_REQUIREMENT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Read_Settings_button)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Home_Form"
        Me.Text = "Model One V2 1.0.0 Utility"
        Me.Log_Listview_Submenu.ResumeLayout(False)
        Me.Status_Listview_SubMenu.ResumeLayout(False)
        Me.Opdr_Buffer_Listview_SubMenu.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Date_Time_Panel.ResumeLayout(False)
        Me.Date_Time_Panel.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Synchronize_Tab.ResumeLayout(False)
        Me.Time_Date_Tab.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Led_Tube_Tab.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.About_Tab.ResumeLayout(False)
        Me.About_Tab.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ModeL_Info_Panel.ResumeLayout(False)
        Me.ModeL_Info_Panel.PerformLayout()
        Me.Manual_Tab.ResumeLayout(False)
        Me.Manual_Tab.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
