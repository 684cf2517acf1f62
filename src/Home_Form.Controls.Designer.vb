Partial Class Home_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents Minutes_Events_Timer As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents E_Mail_Backgroundworker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status_Listview_SubMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Status_Listview_SubMenu_Item_Smooth_Aan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Smooth_Uit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Request_Status As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Toggle_LS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Opdr_Buffer_Listview_SubMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Opdr_Buffer_Listview_SubMenu_Clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Chart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Log_Listview_Submenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Program_Button As System.Windows.Forms.Button
    Friend WithEvents Read_Clock_Time_Button As System.Windows.Forms.Button
    Friend WithEvents Read_Offset_Button As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker_2 As System.ComponentModel.BackgroundWorker
    Protected Friend WithEvents Label11 As System.Windows.Forms.Label
    Protected Friend WithEvents Totaal_Verschil_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Clocky_Sec_Passed_Since_Last_Sync_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label12 As System.Windows.Forms.Label
    Protected Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PPM_Correction_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Diff_Sec_Day_Textbox As System.Windows.Forms.TextBox

    Friend WithEvents Aging_Offset_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Write_Offset_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Synchronize_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Time_Date_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Led_Tube_Tab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Night_DateTimePicker As System.Windows.Forms.DateTimePicker
    Protected Friend WithEvents Start_Night_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Brightness_Night_Label As System.Windows.Forms.Label
    Friend WithEvents Day_DateTimePicker As System.Windows.Forms.DateTimePicker
    Protected Friend WithEvents Start_Day_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Brightness_Day_Label As System.Windows.Forms.Label
    Friend WithEvents Dim_At_Night_CheckBox As System.Windows.Forms.CheckBox
    Protected Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Change_Custom_Color_2_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Custom_Color_1_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Custom_Color_3_Button As System.Windows.Forms.Button
    Protected Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Custom_Color_3_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label27 As System.Windows.Forms.Label
    Protected Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Custom_Color_2_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Custom_Color_1_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Manual_Date_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Synchroniz_Manual_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Synchroniz_System_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Synchroniz_Server_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Manual_Time_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Protected Friend WithEvents Progress_Label As System.Windows.Forms.Label
    Friend WithEvents Read_Parameters_Button As System.Windows.Forms.Button
    Friend WithEvents Date_Time_Panel As System.Windows.Forms.Panel
    Friend WithEvents Alarm1_Label As System.Windows.Forms.Label
End Class
