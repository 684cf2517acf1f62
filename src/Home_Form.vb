' Declares the designer half of a Windows Forms form: a disposal override, the control fields and
' two UI timers, and private form-level state. The controls are declared WithEvents so that
' methods with Handles clauses in this partial class receive their events. The private fields hold
' strings, date-times, time spans, a decimal, an integer, a byte and flags that the class's
' methods share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws, so the
        ' form's own resources are still freed.
        Try
            ' Components are released only on explicit disposal (disposing True); during
            ' finalization other managed objects may already be gone. The Nothing check covers a
            ' form whose container was never assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents binds Handles clauses to whichever instance the field holds, so assigning a new
    ''' control to a field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents Alarm_1_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Alarm2_Label As System.Windows.Forms.Label
    Friend WithEvents Alarm_2_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Daylight_Saving_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Time_Format_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Date_Format_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Show_What_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Alarm_1_On_Off_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Alarm_2_On_Off_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Color_Selected_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Read_Settings_button As System.Windows.Forms.Button
    Friend WithEvents Write_Settings_Button As System.Windows.Forms.Button
    Friend WithEvents About_Tab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Com_Check_Timer As System.Windows.Forms.Timer
    Friend WithEvents Temp_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Website_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents Mail_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Write_Settings_Button2 As System.Windows.Forms.Button
    Friend WithEvents Manual_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Manual_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disconnect_button As System.Windows.Forms.Button
    Friend WithEvents Connect_Button As System.Windows.Forms.Button
    Friend WithEvents ModeL_Info_Panel As System.Windows.Forms.Panel
    Friend WithEvents AutoConnect_Button As System.Windows.Forms.Button
    Friend WithEvents First_Startup_Timer As System.Windows.Forms.Timer
    Friend WithEvents cbbCOMPorts As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Brightness_Day_Combobox As System.Windows.Forms.ComboBox
    Friend WithEvents Brightness_Night_Combobox As System.Windows.Forms.ComboBox
    Friend WithEvents Color_Interval_Combobox As System.Windows.Forms.ComboBox
    Friend WithEvents Show_Date_Interval_ComboBox As System.Windows.Forms.ComboBox

#Region "Variables"

    ''' <summary>
    ''' As private instance fields, these start at default values for each new form: Nothing for
    ''' strings, False for Booleans, zero for numbers and TimeSpans, and DateTime.MinValue for
    ''' dates.
    ''' </summary>
    Private Data_Ontvangen As String
    Private Data_Ontvangen_Voorgaand As String
    Private Data_Time_Date_Ontvangen As Boolean
    Private Clocky_DateTime As DateTime
    Private Clocky_LastSync As DateTime
    Private Time_Diff_Clocky_LastSync_Now As TimeSpan
    Private Time_Diff_Google_System As TimeSpan
    Private Time_Diff_Google_Clocky As TimeSpan
    Private Clocky_PPM_Difference As Decimal
    Private Clocky_Aging_Offset As Integer
    ''' <summary>
    ''' A Byte holds 0 to 255, and VB's default overflow checking throws OverflowException if
    ''' arithmetic pushes it past 255.
    ''' </summary>
    Private Aantal_Serial_Poort As Byte
    Private Fout_Met_NTP_Server As Boolean

#End Region

End Class
