Imports System.IO

''' <summary>
''' Checks the sequence editor: every step type saved and loaded, insert and delete, ramp values
''' derived from each other, and step types that the configuration cannot run.
''' </summary>
Public Class SequenceTests

    ''' <summary>
    ''' Adds a step and picks its type by tab: 0 DCW, 1 ACW, 2 DCIR, 3 GB, 4 LoOhms, 5 Switch, 6
    ''' Pause and 7 Hold, as the controls on each tab and the run lines show.
    ''' </summary>
    Friend Shared Sub AddStep(f As JalneTix.Form1, tab As Integer)
        f.ButtonSequenceNewStep.PerformClick()
        f.TabControlSequenceStep.SelectedIndex = tab
    End Sub

    ''' <summary>
    ''' Logs in, picks tester model index 5, sets the number of switch units (two unless given) and
    ''' opens the sequence editor.
    ''' </summary>
    Friend Shared Sub OpenEditor(driver As FormDriver, Optional switchunits As Integer = 2)
        UserTests.LogIn(driver.Form, "first", "")
        driver.Form.TabControlMain.SelectedIndex = 1
        driver.Form.ComboBoxSysConfigTesterModel.SelectedIndex = 5
        driver.Form.NumericUpDownSysConfigSwitchTotal.Value = switchunits
        driver.Form.TabControlMain.SelectedIndex = 2
    End Sub

    <Fact>
    Public Sub SequenceOfEveryStepTypeSavedAndLoadedIsTheSame()
        Dim file = Path.GetTempFileName()
        Using driver As New FormDriver()
            OpenEditor(driver)
            Dim f = driver.Form
            f.TextBoxDUTModelNum.Text = "MODEL-9"
            f.CheckBoxRequireSerNum.Checked = True
            ' A ramp time of 3 s at 1500 V gives a ramp rate of 1500 / 3 = 500 V/s, which is
            ' checked after loading.
            AddStep(f, 0) : f.NumericUpDownDCWLevel.Value = 1500 : f.NumericUpDownDCWRampTime.Value = 3 : f.CheckBoxDCWArc.Checked = True
            AddStep(f, 1) : f.NumericUpDownACWLevel.Value = 1200 : f.ComboBoxACWFrequency.SelectedIndex = 1 : f.NumericUpDownACWMaxLeakage1.Value = 2.5D
            AddStep(f, 2) : f.ComboBoxDCIRLevel.SelectedIndex = 3 : f.ComboBoxDCIREndTest.SelectedIndex = 2 : f.CheckBoxDCIRNoMaxLeakage.Checked = True
            AddStep(f, 3) : f.NumericUpDownGBLevel.Value = 25 : f.NumericUpDownGBMaxLoad.Value = 100 : f.CheckBoxGBContinue.Checked = True
            AddStep(f, 4) : f.NumericUpDownLoOhmsMaxLimit.Value = 1.2D
            AddStep(f, 5) : f.NumericUpDownSwitchPreDelay.Value = 0.5D
            ' Switches 1 and 64 go on unit 1; after unit 2 is selected, switch 30 goes on that
            ' unit, so each unit keeps its own states.
            f.CheckBoxSwitch1.Checked = True : f.CheckBoxSwitch64.Checked = True
            f.NumericUpDownSwitchSelectedNum.Value = 2 : f.CheckBoxSwitch30.Checked = True
            AddStep(f, 6) : f.NumericUpDownPauseDelay.Value = 2
            AddStep(f, 7) : f.NumericUpDownHoldTimeout.Value = 30
            f.TextBoxHoldMessageLine1.Text = "Connect the DUT, then"
            ' Quotes inside a message line must survive the file.
            f.TextBoxHoldMessageLine2.Text = "press ""CONTINUE"""
            f.TextBoxHoldMessageLine3.Text = "3" : f.TextBoxHoldMessageLine4.Text = "4" : f.TextBoxHoldMessageLine5.Text = "5"
            ' The changed label shows until a save, which hides it.
            Assert.True(f.LabelSequenceChanged.Visible)
            driver.CallPrivate("SaveSequenceFile", file)
            Assert.False(f.LabelSequenceChanged.Visible)
        End Using
        ' A new form starts with the saved sequence, because the setting cleared at the end names
        ' this file.
        Using driver As New FormDriver()
            OpenEditor(driver)
            Dim f = driver.Form
            Assert.Equal("of 8", f.LabelSequenceTotalSteps.Text)
            ' The DUT model typed in the editor shows on the run tab too.
            Assert.Equal("MODEL-9", f.TextBoxRunDUTModel.Text)
            Assert.True(f.CheckBoxRequireSerNum.Checked)
            Assert.Equal(0, f.TabControlSequenceStep.SelectedIndex)
            Assert.Equal(1500D, f.NumericUpDownDCWLevel.Value)
            Assert.Equal(500D, f.NumericUpDownDCWRampRate.Value)
            Assert.True(f.CheckBoxDCWArc.Checked)
            f.NumericUpDownSequenceStepNum.Value = 2
            ' Frequency index 1 and DCIR indexes 3 and 2 read back as 60Hz, 1000V and TIME.
            Assert.Equal("60Hz", f.ComboBoxACWFrequency.Text)
            Assert.Equal(2.5D, f.NumericUpDownACWMaxLeakage1.Value)
            f.NumericUpDownSequenceStepNum.Value = 3
            Assert.Equal("1000V", f.ComboBoxDCIRLevel.Text)
            Assert.Equal("TIME", f.ComboBoxDCIREndTest.Text)
            ' With no max leakage checked, the max leakage box stays disabled after loading.
            Assert.False(f.NumericUpDownDCIRMaxLeakage.Enabled)
            f.NumericUpDownSequenceStepNum.Value = 4
            Assert.Equal(25D, f.NumericUpDownGBLevel.Value)
            Assert.True(f.CheckBoxGBContinue.Checked)
            f.NumericUpDownSequenceStepNum.Value = 5
            Assert.Equal(1.2D, f.NumericUpDownLoOhmsMaxLimit.Value)
            f.NumericUpDownSequenceStepNum.Value = 6
            Assert.Equal(5, f.TabControlSequenceStep.SelectedIndex)
            Assert.Equal(0.5D, f.NumericUpDownSwitchPreDelay.Value)
            ' Unit 1 holds switches 1 and 64 without 30, and unit 2 holds 30 without 1.
            f.NumericUpDownSwitchSelectedNum.Value = 1
            Assert.True(f.CheckBoxSwitch1.Checked And f.CheckBoxSwitch64.Checked And Not f.CheckBoxSwitch30.Checked)
            f.NumericUpDownSwitchSelectedNum.Value = 2
            Assert.True(f.CheckBoxSwitch30.Checked And Not f.CheckBoxSwitch1.Checked)
            f.NumericUpDownSequenceStepNum.Value = 7
            Assert.Equal(2D, f.NumericUpDownPauseDelay.Value)
            f.NumericUpDownSequenceStepNum.Value = 8
            Assert.Equal(30D, f.NumericUpDownHoldTimeout.Value)
            Assert.Equal("Connect the DUT, then", f.TextBoxHoldMessageLine1.Text)
            Assert.Equal("press ""CONTINUE""", f.TextBoxHoldMessageLine2.Text)
            Assert.Equal("5", f.TextBoxHoldMessageLine5.Text)
            Assert.False(f.LabelSequenceChanged.Visible)
            f.TabControlMain.SelectedIndex = 3
            f.TabControlMain.SelectedIndex = 2
            ' Both the editor's and the run tab's file boxes follow each save and load.
            driver.AssertFileBoxesFollow("SaveSequenceFile", "LoadSequenceFile", file, f.TextBoxSequenceFilename, f.TextBoxRunTestSequenceFile)
            ' A new sequence empties both file boxes.
            f.ButtonSequenceNew.PerformClick()
            Assert.Equal("", f.TextBoxSequenceFilename.Text & f.TextBoxRunTestSequenceFile.Text)
        End Using
        ' Clearing the setting keeps later forms from starting with this file.
        JalneTix.My.MySettings.Default.TestSequenceFile = ""
    End Sub

    <Fact>
    Public Sub InsertAndDeleteKeepEachStepsOwnData()
        Using driver As New FormDriver()
            OpenEditor(driver)
            Dim f = driver.Form
            ' Three steps are made: a 1 s pause, a switch step with switch 5, and a 3 s pause.
            AddStep(f, 6) : f.NumericUpDownPauseDelay.Value = 1
            AddStep(f, 5) : f.CheckBoxSwitch5.Checked = True
            AddStep(f, 6) : f.NumericUpDownPauseDelay.Value = 3
            f.NumericUpDownSequenceStepNum.Value = 2
            ' Inserting at step 2 adds a DCW step there and moves the switch step to 3, with its
            ' switch 5 kept.
            f.ButtonSequenceInsertStep.PerformClick()
            Assert.Equal("of 4", f.LabelSequenceTotalSteps.Text)
            Assert.Equal(0, f.TabControlSequenceStep.SelectedIndex)
            f.NumericUpDownSequenceStepNum.Value = 3
            Assert.Equal(5, f.TabControlSequenceStep.SelectedIndex)
            Assert.True(f.CheckBoxSwitch5.Checked)
            f.NumericUpDownSequenceStepNum.Value = 1
            ' Deleting step 1 twice removes the first pause and the inserted DCW, leaving the
            ' switch step as step 1 and the 3 s pause as step 2.
            f.ButtonSequenceDeleteStep.PerformClick()
            f.ButtonSequenceDeleteStep.PerformClick()
            Assert.Equal("of 2", f.LabelSequenceTotalSteps.Text)
            Assert.Equal(5, f.TabControlSequenceStep.SelectedIndex)
            Assert.True(f.CheckBoxSwitch5.Checked)
            f.NumericUpDownSequenceStepNum.Value = 2
            Assert.Equal(3D, f.NumericUpDownPauseDelay.Value)
        End Using
    End Sub

    <Fact>
    Public Sub RampTimeAndRateDeriveEachOther()
        Using driver As New FormDriver()
            OpenEditor(driver)
            Dim f = driver.Form
            AddStep(f, 0)
            f.NumericUpDownDCWLevel.Value = 5000
            f.NumericUpDownDCWRampTime.Value = 2
            ' 5000 V over 2 s is 2500 V/s, and the rate box stays disabled while the time is the
            ' value typed.
            Assert.Equal(2500D, f.NumericUpDownDCWRampRate.Value)
            Assert.False(f.NumericUpDownDCWRampRate.Enabled)
            f.RadioButtonDCWRampRate.Checked = True
            f.NumericUpDownDCWRampRate.Value = 500
            ' With the rate chosen instead, 5000 V at 500 V/s takes 10 s.
            Assert.Equal(10D, f.NumericUpDownDCWRampTime.Value)
            f.NumericUpDownDCWRampRate.Value = 0
            ' A rate of 0 sets the ramp time to 999.9 s.
            Assert.Equal(999.9D, f.NumericUpDownDCWRampTime.Value)
            AddStep(f, 1)
            f.NumericUpDownACWLevel.Value = 3000
            f.NumericUpDownACWRampTime.Value = 3
            ' ACW derives the rate the same way: 3000 V over 3 s is 1000 V/s.
            Assert.Equal(1000D, f.NumericUpDownACWRampRate.Value)
        End Using
    End Sub

    <Fact>
    Public Sub StepTypeTheModelCannotRunShowsItsLabel()
        Using driver As New FormDriver()
            ' With tester model index 0 and no switch units, the DCIR and switch tabs show their
            ' not-available labels while DCW does not.
            OpenEditor(driver, 0)
            Dim f = driver.Form
            f.TabControlMain.SelectedIndex = 1
            f.ComboBoxSysConfigTesterModel.SelectedIndex = 0
            f.TabControlMain.SelectedIndex = 2
            ' Picking a step type tab after the model change must still show the label that fits
            ' the new model.
            f.TabControlSequenceStep.SelectedIndex = 2
            Assert.True(f.LabelDCIRNotAvailable.Visible)
            f.TabControlSequenceStep.SelectedIndex = 0
            Assert.False(f.LabelDCWNotAvailable.Visible)
            f.TabControlSequenceStep.SelectedIndex = 5
            Assert.True(f.LabelSwitchNotAvailable.Visible)
        End Using
    End Sub

End Class
