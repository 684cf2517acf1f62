Imports Xunit

''' <summary>
''' Checks Home_Form's startup state and its two combo box handlers. Each fact builds and shows a
''' fresh form through Shown_Form, so Home_Load has already run, and Using disposes it at the end.
''' </summary>
Public Class Home_FormTests

    ' Created and shown as the program does, so the form's Load work has run.
    Private Shared Function Shown_Form() As Home_Form
        Dim Form As New Home_Form()
        ' Show raises the Load event, which runs Home_Load; a form that was only constructed would
        ' skip that work.
        Form.Show()
        Return Form
    End Function

    <Fact>
    Public Sub Opens_On_The_About_Tab()
        Using Form = Shown_Form()
            Assert.Equal(3, Form.TabControl1.SelectedIndex)
            Assert.False(Form.Auto_Connect_FailedLabel.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Clock_Tabs_Are_Disabled_Until_A_Clock_Is_Connected()
        Using Form = Shown_Form()
            Assert.False(Form.Synchronize_Tab.Enabled)
            Assert.False(Form.Time_Date_Tab.Enabled)
            Assert.False(Form.Led_Tube_Tab.Enabled)
            Assert.True(Form.About_Tab.Enabled)
            Assert.True(Form.Manual_Tab.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Manual_Tab_Shows_The_Shipped_Manual()
        Using Form = Shown_Form()
            ' This reads the same path Load_Manual does, so Manual.txt must sit beside the test
            ' binary, or ReadAllText throws during Show.
            Assert.Equal(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Manual.txt")), Form.Manual_TextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Showing_Time_Alone_Disables_The_Date_Interval()
        Using Form = Shown_Form()
            ' As a connection would; a disabled tab reads every control on it as disabled.
            Form.Time_Date_Tab.Enabled = True
            Form.Show_What_ComboBox.SelectedIndex = 1
            Assert.False(Form.Show_Date_Interval_ComboBox.Enabled)
            Assert.False(Form.Time_Date_Interval_Label.Enabled)
            Form.Show_What_ComboBox.SelectedIndex = 0
            Assert.True(Form.Show_Date_Interval_ComboBox.Enabled)
            Assert.True(Form.Time_Date_Interval_Label.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Night_Brightness_Is_Never_Above_The_Day_Level()
        Using Form = Shown_Form()
            Form.Brightness_Night_Combobox.SelectedIndex = 4
            ' Day index 1 allows night up to index 2; night is at 4, and 4 > 2, so the handler
            ' lowers night to 2.
            Form.Brightness_Day_Combobox.SelectedIndex = 1
            Assert.Equal("50%", Form.Brightness_Night_Combobox.Text)
            Form.Brightness_Night_Combobox.SelectedIndex = 1
            ' Night 1 is not above day 2 + 1, so the handler leaves night where it was.
            Form.Brightness_Day_Combobox.SelectedIndex = 2
            Assert.Equal("25%", Form.Brightness_Night_Combobox.Text)
        End Using
    End Sub

End Class
