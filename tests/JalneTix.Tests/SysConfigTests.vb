Imports System.IO

Public Class SysConfigTests

    ''' <summary>
    ''' Logging in is needed because a logged-out user who picks another tab is sent back to tab 0.
    ''' These tests rely on "first" with an empty password being let in while no users have been
    ''' typed.
    ''' </summary>
    Private Shared Sub OpenPage(driver As FormDriver)
        UserTests.LogIn(driver.Form, "first", "")
        driver.Form.TabControlMain.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub ConfigurationSavedAndLoadedHoldsTheSameValues()
        ' GetTempFileName creates an empty file and returns its path, and the save below fills
        ' that file.
        Dim file = Path.GetTempFileName()
        Using driver As New FormDriver()
            OpenPage(driver)
            Dim f = driver.Form
            f.ComboBoxSysConfigTesterModel.SelectedIndex = 2
            f.RadioButtonSysConfigTesterGPIB.Checked = True
            f.NumericUpDownSysConfigTesterGPIBAddr.Value = 7
            f.NumericUpDownSysConfigSwitchTotal.Value = 3
            f.ComboBoxSysConfigSwitchModel.SelectedIndex = 1
            f.NumericUpDownSysConfigSwitchSelected.Value = 2
            f.RadioButtonSysConfigSwitchRS232.Checked = True
            f.ComboBoxSysConfigSwitchRS232Baud.SelectedIndex = 2
            ' Moving to unit 3 before setting the address makes 12 belong to unit 3, while RS232
            ' and baud index 2 stay with unit 2. The reload checks each unit on its own.
            f.NumericUpDownSysConfigSwitchSelected.Value = 3
            f.NumericUpDownSysConfigSwitchGPIBAddr.Value = 12
            Assert.True(f.LabelSysConfigChanged.Visible)
            ' Calling the private save method directly with the path must hide
            ' LabelSysConfigChanged, which the edits above had shown.
            driver.CallPrivate("SaveSysConfigFile", file)
            Assert.False(f.LabelSysConfigChanged.Visible)
        End Using
        ' This second form shows the saved values only by loading, as it starts, the file named in
        ' the stored settings.
        Using driver As New FormDriver()
            OpenPage(driver)
            Dim f = driver.Form
            ' Index 2 of the tester list reads v61, switch index 1 reads 964 and baud index 2
            ' reads 57600baud.
            Assert.Equal("v61", f.ComboBoxSysConfigTesterModel.Text)
            Assert.True(f.RadioButtonSysConfigTesterGPIB.Checked)
            Assert.Equal(7D, f.NumericUpDownSysConfigTesterGPIBAddr.Value)
            Assert.Equal(3D, f.NumericUpDownSysConfigSwitchTotal.Value)
            Assert.Equal("964", f.ComboBoxSysConfigSwitchModel.Text)
            f.NumericUpDownSysConfigSwitchSelected.Value = 2
            Assert.True(f.RadioButtonSysConfigSwitchRS232.Checked)
            Assert.Equal("57600baud", f.ComboBoxSysConfigSwitchRS232Baud.Text)
            f.NumericUpDownSysConfigSwitchSelected.Value = 3
            Assert.True(f.RadioButtonSysConfigSwitchGPIB.Checked)
            Assert.Equal(12D, f.NumericUpDownSysConfigSwitchGPIBAddr.Value)
            Assert.False(f.LabelSysConfigChanged.Visible)
            driver.AssertFileBoxesFollow("SaveSysConfigFile", "LoadSysConfigFile", file, f.TextBoxSysConfigFilename)
        End Using
        ' Clearing the stored name keeps later forms from loading this temp file.
        JalneTix.My.MySettings.Default.SysConfigFileName = ""
    End Sub

    <Fact>
    Public Sub InterfaceChoiceAndShownUnitShowTheirOwnSettings()
        Using driver As New FormDriver()
            OpenPage(driver)
            Dim f = driver.Form
            f.RadioButtonSysConfigTesterRS232.Checked = True
            Assert.True(f.ComboBoxSysConfigTesterRS232Port.Visible)
            ' A configuration keeps a port by its place in the list, which is in a fixed order.
            Dim ports = f.ComboBoxSysConfigTesterRS232Port.Items.Cast(Of String)()
            Assert.Equal(ports.OrderBy(Function(p) p), ports)
            Assert.True(f.NumericUpDownConfigTesterRS232Delay.Visible)
            Assert.False(f.NumericUpDownSysConfigTesterGPIBAddr.Visible)
            f.NumericUpDownSysConfigSwitchTotal.Value = 2
            f.NumericUpDownSysConfigSwitchGPIBAddr.Value = 9
            f.NumericUpDownSysConfigSwitchSelected.Value = 2
            ' Unit 2 was never edited, so it shows 3 rather than the 9 typed for unit 1.
            Assert.Equal(3D, f.NumericUpDownSysConfigSwitchGPIBAddr.Value)
            f.RadioButtonSysConfigSwitchRS232.Checked = True
            Assert.True(f.ComboBoxSysConfigSwitchRS232Baud.Visible)
            f.NumericUpDownSysConfigSwitchSelected.Value = 1
            ' Back on unit 1, its address 9 returns and the baud list hides, because only unit 2
            ' was switched to RS232.
            Assert.Equal(9D, f.NumericUpDownSysConfigSwitchGPIBAddr.Value)
            Assert.False(f.ComboBoxSysConfigSwitchRS232Baud.Visible)
        End Using
    End Sub

End Class
