Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Each test runs MakeSequence with the tester or switch unit reached over another link than in
''' RunTests, or points the switch unit at a device that cannot be opened or never answers, and
''' checks how the run ends.
''' </summary>
Public Class InterfaceTests

    <Fact>
    Public Sub SequenceRunsTheSameWithTheTesterOnRS232AndSwitchesOnTheOtherAdapter()
        Using driver As New FormDriver()
            Dim f = driver.Form
            RunTests.Configure(f, 3)
            f.TabControlMain.SelectedIndex = 1
            f.RadioButtonSysConfigTesterRS232.Checked = True
            f.ComboBoxSysConfigTesterRS232Port.SelectedItem = "/dev/ttyUSB40"
            ' Switch GPIB type index 1 puts the switch unit on the other adapter, yet
            ' AssertSequenceResults must still hold.
            f.ComboBoxSysConfigSwitchGPIBType.SelectedIndex = 1
            f.TabControlMain.SelectedIndex = 2
            RunTests.MakeSequence(f)
            RunTests.Run(driver)
            RunTests.AssertSequenceResults(f)
            ' The tester that ran is the one on the serial port's slot.
            Using client As New TcpClient("127.0.0.1", 5600 + 64)
                Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True}
                writer.Write("RESULT?" & vbLf)
                Assert.Equal(">MAX,3,40,0", New StreamReader(client.GetStream()).ReadLine())
            End Using
            ' Each run closes the serial port at its end and opens it again for the next.
            f.CheckBoxContinuousRun.Checked = True
            f.ButtonRun.PerformClick()
            Dim firstrun = driver.GetField("TestDate")
            ' TestDate changes with each run, so a new value means the continuous run reopened the
            ' serial port and started again; the final Assert.Empty shows no run reported an
            ' error.
            Assert.True(driver.WaitFor(Function() Not firstrun.Equals(driver.GetField("TestDate"))), "no second run")
            ' The button reads ABORT while a run is going, so this click stops the continuous run
            ' before the form is disposed.
            f.ButtonRun.PerformClick()
            Assert.Empty(driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub DeviceThatCannotBeOpenedOrDoesNotAnswerEndsTheRunWithAMessage()
        Dim silent As New TcpListener(IPAddress.Loopback, 5600 + 96 + 7)
        silent.Start()
        Try
            Using driver As New FormDriver()
                Dim f = driver.Form
                RunTests.Configure(f, 3)
                f.TabControlMain.SelectedIndex = 1
                f.ComboBoxSysConfigSwitchGPIBType.SelectedIndex = 1
                f.NumericUpDownSysConfigSwitchGPIBBoard.Value = 3
                f.NumericUpDownSysConfigSwitchGPIBAddr.Value = 6
                f.TabControlMain.SelectedIndex = 2
                SequenceTests.AddStep(f, 5)
                f.TabControlMain.SelectedIndex = 3
                f.ButtonRun.PerformClick()
                ' Nothing listens for board 3, address 6, so opening the switch device fails and
                ' the run ends with the first message.
                Assert.True(driver.WaitFor(Function() driver.Messages.Count = 1, 10))
                Assert.Contains("no GPIB device at board 3 address 6", driver.Messages(0))
                f.TabControlMain.SelectedIndex = 1
                f.ComboBoxSysConfigSwitchGPIBType.SelectedIndex = 0
                f.NumericUpDownSysConfigSwitchGPIBAddr.Value = 7
                f.TabControlMain.SelectedIndex = 3
                f.ButtonRun.PerformClick()
                ' Address 7 reaches the silent listener, so the run waits out the read timeout and
                ' stops with the second message, leaving RUN on the button and FAIL as the result.
                Assert.True(driver.WaitFor(Function() driver.Messages.Count = 2, 10))
                Assert.StartsWith("The test sequence stopped", driver.Messages(1))
                Assert.Equal("RUN", f.ButtonRun.Text)
                Assert.Equal("FAIL", f.LabelRunPassFail.Text)
            End Using
        Finally
            silent.Stop()
        End Try
    End Sub

End Class
