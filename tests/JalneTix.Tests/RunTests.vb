Imports System.IO
Imports System.Net.Sockets

Public Class RunTests

    ''' <summary>Logs in, configures a tester of the model and one 964 switch unit, opens TEST SEQUENCE.</summary>
    Friend Shared Sub Configure(f As JalneTix.Form1, model As Integer)
        UserTests.LogIn(f, "first", "")
        f.TabControlMain.SelectedIndex = 1
        ' The model index picks the tester: index 3 is the v63, as the printed configuration and
        ' the model-mismatch message show.
        f.ComboBoxSysConfigTesterModel.SelectedIndex = model
        f.NumericUpDownSysConfigSwitchTotal.Value = 1
        f.ComboBoxSysConfigSwitchModel.SelectedIndex = 1
        f.TabControlMain.SelectedIndex = 2
    End Sub

    Friend Shared Sub Run(driver As FormDriver)
        ' Waits on the pass/fail label, which is visible once a run has ended; the wait fails
        ' after the default 20 seconds.
        driver.Form.TabControlMain.SelectedIndex = 3
        driver.Form.ButtonRun.PerformClick()
        Assert.True(driver.WaitFor(Function() driver.Form.LabelRunPassFail.Visible), "the run did not end")
    End Sub

    ''' <summary>A DCW step that passes, a GB step that fails and continues, a Switch step, a Pause step.</summary>
    Friend Shared Sub MakeSequence(f As JalneTix.Form1)
        SequenceTests.AddStep(f, 0)
        ' A max load of 10 mohm, below the 40 mohm measured, makes GB fail, and continue lets the
        ' run go on to the switch and pause steps.
        SequenceTests.AddStep(f, 3) : f.NumericUpDownGBMaxLoad.Value = 10 : f.CheckBoxGBContinue.Checked = True
        SequenceTests.AddStep(f, 5) : f.CheckBoxSwitch1.Checked = True : f.CheckBoxSwitch64.Checked = True
        SequenceTests.AddStep(f, 6) : f.NumericUpDownPauseDelay.Value = 0.2D
    End Sub

    Friend Shared Function StandInSwitches(address As Integer) As String
        Using client As New TcpClient("127.0.0.1", 5600 + address)
            Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True}
            writer.Write("SW?" & vbLf)
            Return New StreamReader(client.GetStream()).ReadLine()
        End Using
    End Function

    ''' <summary>The results of the MakeSequence run: FAIL overall, and the switch states on unit 1 (address 2).</summary>
    Friend Shared Sub AssertSequenceResults(f As JalneTix.Form1)
        Assert.Equal("FAIL", f.LabelRunPassFail.Text)
        Dim lines = f.TextBoxRunStatus.Lines
        Assert.StartsWith("Step 1 DCW: PASS  100 V  0.0005 mA", lines(0))
        Assert.StartsWith("Step 2 GB: >MAX  3 A  40 mohm", lines(1))
        Assert.Equal("Step 3 SWITCH: PASS", lines(2))
        Assert.Equal("Step 4 PAUSE: PASS", lines(3))
        ' Unit 1 at address 2 must have switches 1 and 64 closed: a 1, 62 zeros and a 1, 64 digits
        ' in all.
        Assert.Equal("1" & New String("0"c, 62) & "1", StandInSwitches(2))
    End Sub

    <Fact>
    Public Sub SequenceRunsOnTheTesterAndSwitchUnits()
        Using driver As New FormDriver()
            Dim f = driver.Form
            Configure(f, 3)
            MakeSequence(f)
            Run(driver)
            AssertSequenceResults(f)
            ' The overall progress bar ends at the step count, 4.
            Assert.Equal(4, f.OverallProgressBarRun.Value)
        End Using
    End Sub

    <Fact>
    Public Sub RunEndsOnFailureAbortHoldAndRefusals()
        Using driver As New FormDriver()
            Dim f = driver.Form
            Configure(f, 3)
            ' A failing step without "continue" ends the run.
            SequenceTests.AddStep(f, 3) : f.NumericUpDownGBMaxLoad.Value = 10
            SequenceTests.AddStep(f, 6)
            Run(driver)
            Assert.Equal("FAIL", f.LabelRunPassFail.Text)
            Assert.Single(f.TextBoxRunStatus.Lines.Where(Function(l) l <> ""))
            ' ABORT ends it.
            f.TabControlMain.SelectedIndex = 2
            f.NumericUpDownSequenceStepNum.Value = 1
            ' Step 1 becomes a DCW step with a 30 s dwell, long enough for the ABORT click to land
            ' while it runs.
            f.TabControlSequenceStep.SelectedIndex = 0 : f.NumericUpDownDCWDwellTime.Value = 30
            f.TabControlMain.SelectedIndex = 3
            f.ButtonRun.PerformClick()
            ' The wait needs both ABORT on the button and RUNNING in the activity box, so the
            ' click below aborts a step in progress.
            Assert.True(driver.WaitFor(Function() f.ButtonRun.Text = "ABORT" And f.TextBoxRunActivity.Text.Contains("RUNNING")))
            f.ButtonRun.PerformClick()
            Assert.Equal("RUN", f.ButtonRun.Text)
            Assert.StartsWith("Step 1 DCW: ABORT", f.TextBoxRunStatus.Lines(0))
            ' A hold waits for CONTINUE, and fails at its timeout.
            f.TabControlMain.SelectedIndex = 2
            ' Deleting step 1 leaves the pause step as step 1, which then becomes a hold with a 1
            ' s timeout.
            f.ButtonSequenceDeleteStep.PerformClick()
            f.TabControlSequenceStep.SelectedIndex = 7 : f.NumericUpDownHoldTimeout.Value = 1
            f.TextBoxHoldMessageLine1.Text = "Press CONTINUE"
            f.TabControlMain.SelectedIndex = 3
            f.ButtonRun.PerformClick()
            Assert.True(driver.WaitFor(Function() f.ButtonRunContinue.Enabled))
            Assert.Equal("Press CONTINUE", f.TextBoxRunActivity.Text)
            f.ButtonRunContinue.PerformClick()
            Assert.True(driver.WaitFor(Function() f.LabelRunPassFail.Visible))
            Assert.Equal("PASS", f.LabelRunPassFail.Text)
            ' Without CONTINUE the 1 s timeout passes and the hold fails as TIMEOUT.
            Run(driver)
            Assert.Equal("Step 1 HOLD: TIMEOUT", f.TextBoxRunStatus.Lines(0))
            ' RUN is refused without a required serial #.
            f.TabControlMain.SelectedIndex = 2
            f.TabControlSequenceSetup.SelectedIndex = 1
            ' With a serial # required and none typed, RUN is refused with a message.
            f.CheckBoxRequireSerNum.Checked = True
            f.TabControlMain.SelectedIndex = 3
            f.ButtonRun.PerformClick()
            Assert.True(driver.WaitFor(Function() driver.Messages.Count = 1))
            Assert.Contains("serial #", driver.Messages(0))
            ' A tester of another model than the configured one stops the run.
            f.TextBoxRunDUTSerial.Text = "SN1"
            f.TabControlMain.SelectedIndex = 1
            f.ComboBoxSysConfigTesterModel.SelectedIndex = 2
            f.TabControlMain.SelectedIndex = 3
            f.ButtonRun.PerformClick()
            Assert.True(driver.WaitFor(Function() driver.Messages.Count = 2))
            Assert.Contains("the tester is a v63, not the configured v61", driver.Messages(1))
        End Using
    End Sub

End Class
