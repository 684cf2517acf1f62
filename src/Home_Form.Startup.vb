Imports System.IO.Ports
Imports System.Threading

Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    Protected Friend WithEvents Label16 As System.Windows.Forms.Label
    Protected Friend WithEvents Time_Date_Interval_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Led_Color_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Clock_Connected_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Firmware_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Version_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Model_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Firmware_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents Model_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents Version_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents MODEL_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label4 As System.Windows.Forms.Label
    Protected Friend WithEvents VERSION_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label5 As System.Windows.Forms.Label
    Protected Friend WithEvents FIRMWARE_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label6 As System.Windows.Forms.Label
    Protected Friend WithEvents Label7 As System.Windows.Forms.Label
    Protected Friend WithEvents Label10 As System.Windows.Forms.Label
    Protected Friend WithEvents Label17 As System.Windows.Forms.Label
    Protected Friend WithEvents Label18 As System.Windows.Forms.Label
    Protected Friend WithEvents Label32 As System.Windows.Forms.Label
    Protected Friend WithEvents Auto_Connect_FailedLabel As System.Windows.Forms.Label

#Region "startup code"
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this port. The field is Nothing until a port
    ''' object is assigned, and assigning a new one moves those handlers to it.
    ''' </summary>
    Dim WithEvents SerialPort As SerialPort
    Dim WithEvents DaylightSaving_Forward_Date_DateTimePicker As Object

#Region "Initialize ComboBoxes, labels and Such"

    ''' <summary>
    ''' Runs on the form's Load event, through its Handles clause.
    ''' </summary>
    Public Sub Home_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts hidden so no failure message shows before any connect attempt.
        Auto_Connect_FailedLabel.Visible = False
        ' This runs before the combo box indexes are set below, so any change handlers they raise
        ' see this tab state.
        Tabs_NOT_Connected()
        Load_Manual()

        'Set Comboboxes to default position so that the Display/Status code is updated
        Time_Format_ComboBox.SelectedIndex = 0
        ' Each box must already hold items, because setting index 0 on an empty combo box throws
        ' ArgumentOutOfRangeException. A fresh box sits at -1, so moving it to 0 raises
        ' SelectedIndexChanged.
        Date_Format_ComboBox.SelectedIndex = 0
        Show_What_ComboBox.SelectedIndex = 0
        Color_Selected_ComboBox.SelectedIndex = 0
        ' The index counts from 0, so 3 opens the fourth tab.
        TabControl1.SelectedIndex = 3
    End Sub

    ''' <summary>
    ''' The tabs that work on a clock stay disabled until one is connected; About, where a clock is
    ''' connected, and Manual stay usable.
    ''' </summary>
    Private Sub Tabs_NOT_Connected()
        Synchronize_Tab.Enabled = False
        Time_Date_Tab.Enabled = False
        Led_Tube_Tab.Enabled = False
    End Sub

    ''' <summary>
    ''' Shows the manual that ships beside the program.
    ''' </summary>
    Private Sub Load_Manual()
        Manual_TextBox.Text = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Manual.txt"))
    End Sub

#End Region

#Region "Time/Date and Led/Tube settings"

    Private Sub Show_What_ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Show_What_ComboBox.SelectedIndexChanged
        ' Index 0 is "Time/Date"; with "Time" the clock shows no date, so there is no date interval.
        Dim Shows_Date As Boolean = Show_What_ComboBox.SelectedIndex = 0
        Show_Date_Interval_ComboBox.Enabled = Shows_Date
        Time_Date_Interval_Label.Enabled = Shows_Date
    End Sub

    Private Sub Brightness_Day_Combobox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Brightness_Day_Combobox.SelectedIndexChanged
        ' The night level is the dimmed one. Night's list starts with OFF, so night index n is the
        ' same level as day index n - 1.
        If Brightness_Night_Combobox.SelectedIndex > Brightness_Day_Combobox.SelectedIndex + 1 Then
            Brightness_Night_Combobox.SelectedIndex = Brightness_Day_Combobox.SelectedIndex + 1
        End If
    End Sub

#End Region

#End Region


End Class
