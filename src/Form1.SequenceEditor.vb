Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Test sequence editor"

    ''' <summary>
    ''' Which tester model runs which tester step type (DCW, ACW, DCIR, GB, CONT), one row a model in
    ''' the order of Products. Pause, Switch and User Hold steps need no tester.
    ''' </summary>
    Private ReadOnly ModelRunsStep(,) As Boolean = {
        {True, True, False, False, False},
        {True, True, True, False, False},
        {True, True, True, True, False},
        {True, True, True, True, True},
        {False, False, False, False, False},
        {True, True, True, True, True}}

    ''' <summary>
    ''' Step types ordered after LoOhms in TestStepType return True without reading the table, so
    ''' only the first five step types ever index its columns; the model's value picks the row. For
    ''' example, a model whose row is all False still gets True for any type after LoOhms.
    ''' </summary>
    Private Function TesterRunsStep(ByVal model As Products, ByVal steptype As TestStepType) As Boolean
        Return steptype > TestStepType.LoOhms OrElse ModelRunsStep(model, steptype)
    End Function

    ''' <summary>
    ''' Each "not available" label is shown when the current TesterModel cannot run that step type.
    ''' The switch label depends only on NumSwitches being zero, not on the tester model.
    ''' </summary>
    Private Sub ShowStepAvailability()
        LabelDCWNotAvailable.Visible = Not TesterRunsStep(TesterModel, TestStepType.DCW)
        LabelACWNotAvailable.Visible = Not TesterRunsStep(TesterModel, TestStepType.ACW)
        LabelDCIRNotAvailable.Visible = Not TesterRunsStep(TesterModel, TestStepType.DCIR)
        LabelGBNotAvailable.Visible = Not TesterRunsStep(TesterModel, TestStepType.GB)
        LabelLowOhmsNotAvailable.Visible = Not TesterRunsStep(TesterModel, TestStepType.LoOhms)
        LabelSwitchNotAvailable.Visible = NumSwitches = 0
    End Sub

    ''' <summary>
    ''' Keeps the shown step's settings, of every step type's tab, from the controls.
    ''' </summary>
    Private Sub KeepStep()
        ' The records of all step types for ShownStepNum are written, not only the one matching
        ' the step's type. A later change of the step's tab therefore finds that tab's values
        ' already kept. With on an array element assigns to the element itself.
        With DCWSteps(ShownStepNum)
            .Level = NumericUpDownDCWLevel.Value
            .DefineRampTime = RadioButtonDCWRampTime.Checked
            .RampTime = NumericUpDownDCWRampTime.Value
            .RampRate = NumericUpDownDCWRampRate.Value
            .DwellTime = NumericUpDownDCWDwellTime.Value
            .MinLeakage = NumericUpDownDCWMinLeakage.Value
            .MaxLeakage = NumericUpDownDCWMaxLeakage.Value
            .ArcDetect = CheckBoxDCWArc.Checked
            .ArcCurrent = NumericUpDownDCWArcCurrent.Value
            .ContinueOnFail = CheckBoxDCWContinue.Checked
        End With
        With ACWSteps(ShownStepNum)
            .Level = NumericUpDownACWLevel.Value
            .DefineRampTime = RadioButtonACWRampTime.Checked
            .RampTime = NumericUpDownACWRampTime.Value
            .RampRate = NumericUpDownACWRampRate.Value
            .DwellTime = NumericUpDownACWDwellTime.Value
            .MinLeakage = NumericUpDownACWMinLeakage1.Value
            .MaxLeakage = NumericUpDownACWMaxLeakage1.Value
            .ArcDetect = CheckBoxACWArc.Checked
            .ArcCurrent = NumericUpDownACWArcCurrent.Value
            .ContinueOnFail = CheckBoxACWContinue.Checked
            ' SelectedIndex is -1 when no entry is chosen; Math.Max turns that into 0, the first
            ' entry, so ShowStep can put the value back as an index.
            .Frequency = Math.Max(ComboBoxACWFrequency.SelectedIndex, 0)
        End With
        With DCIRSteps(ShownStepNum)
            ' Level and EndTest keep the combo box index rather than a value, with -1 raised to 0
            ' as for the ACW frequency.
            .Level = Math.Max(ComboBoxDCIRLevel.SelectedIndex, 0)
            .EndTest = Math.Max(ComboBoxDCIREndTest.SelectedIndex, 0)
            .DwellTime = NumericUpDownDCIRDwellTime.Value
            .MinLeakage = NumericUpDownDCIRMinLeakage.Value
            .MaxLeakage = NumericUpDownDCIRMaxLeakage.Value
            .NoMaxLeakage = CheckBoxDCIRNoMaxLeakage.Checked
            .ContinueOnFail = CheckBoxDCIRContinue.Checked
        End With
        With GBSteps(ShownStepNum)
            .Level = NumericUpDownGBLevel.Value
            .DwellTime = NumericUpDownGBDwellTime.Value
            .MinLoad = NumericUpDownGBMinLoad.Value
            .MaxLoad = NumericUpDownGBMaxLoad.Value
            .ContinueOnFail = CheckBoxGBContinue.Checked
        End With
        With LoOhmsSteps(ShownStepNum)
            .MinLimit = NumericUpDownLoOhmsMinLimit.Value
            .MaxLimit = NumericUpDownLoOhmsMaxLimit.Value
            .TestTime = NumericUpDownLoOhmsTestTime.Value
            .ContinueOnFail = CheckBoxLoOhmsContinue.Checked
        End With
        ' A pause step is a single value per step, not a record.
        PauseSteps(ShownStepNum) = NumericUpDownPauseDelay.Value
        SwitchSteps(ShownStepNum).PreDelay = NumericUpDownSwitchPreDelay.Value
        SwitchSteps(ShownStepNum).PostDelay = NumericUpDownSwitchPostDelay.Value
        With HoldSteps(ShownStepNum)
            .Timeout = NumericUpDownHoldTimeout.Value
            .MessageLine1 = TextBoxHoldMessageLine1.Text
            .MessageLine2 = TextBoxHoldMessageLine2.Text
            .MessageLine3 = TextBoxHoldMessageLine3.Text
            .MessageLine4 = TextBoxHoldMessageLine4.Text
            .MessageLine5 = TextBoxHoldMessageLine5.Text
        End With
        ' The max leakage box follows the "no max" check box here too. That check box is one of
        ' the controls handled by StepSetting_Changed, so a tick takes effect at once.
        NumericUpDownDCIRMaxLeakage.Enabled = Not CheckBoxDCIRNoMaxLeakage.Checked
        ' The ramp updates run after the records are written, in the same order as at the end of
        ' ShowStep.
        UpdateDCWRampTimeAndRate()
        UpdateACWRampTimeAndRate()
    End Sub

    ''' <summary>
    ''' Shows step ShownStepNum: the tab of its type and its values in that tab's controls.
    ''' </summary>
    Private Sub ShowStep()
        ' is_activated is cleared so that setting the controls below does not fire
        ' StepSetting_Changed. That handler would otherwise keep half-loaded control values into
        ' the step and mark the sequence changed. The old value, not True, is restored at the end,
        ' so a call from ShowSequence stays inactive until ShowSequence restores it.
        Dim wasactivated As Boolean = is_activated
        is_activated = False
        LabelSequenceTotalSteps.Text = "of " & MaxStepNum
        ' With no steps, both Minimum and Maximum are 0, so ShownStepNum 0 is a valid Value. With
        ' steps, the range is 1 to MaxStepNum; for example, 3 steps give 1..3.
        NumericUpDownSequenceStepNum.Minimum = Math.Min(MaxStepNum, 1)
        NumericUpDownSequenceStepNum.Maximum = MaxStepNum
        ' Set while inactive, so NumericUpDownSequenceStepNum_ValueChanged does not call ShowStep
        ' again.
        NumericUpDownSequenceStepNum.Value = ShownStepNum
        ' The tab index and the step type number are used interchangeably, here and in
        ' TabControlSequenceStep_SelectedIndexChanged, so the tab pages must stay in TestStepType
        ' order.
        TabControlSequenceStep.SelectedIndex = StepType(ShownStepNum)
        ' Every type's record is loaded, not just the selected one, so each hidden tab already
        ' shows this step's values, mirroring KeepStep.
        With DCWSteps(ShownStepNum)
            NumericUpDownDCWLevel.Value = .Level
            RadioButtonDCWRampTime.Checked = .DefineRampTime
            RadioButtonDCWRampRate.Checked = Not .DefineRampTime
            NumericUpDownDCWRampTime.Value = .RampTime
            NumericUpDownDCWRampRate.Value = .RampRate
            NumericUpDownDCWDwellTime.Value = .DwellTime
            NumericUpDownDCWMinLeakage.Value = .MinLeakage
            NumericUpDownDCWMaxLeakage.Value = .MaxLeakage
            CheckBoxDCWArc.Checked = .ArcDetect
            NumericUpDownDCWArcCurrent.Value = .ArcCurrent
            CheckBoxDCWContinue.Checked = .ContinueOnFail
        End With
        With ACWSteps(ShownStepNum)
            NumericUpDownACWLevel.Value = .Level
            RadioButtonACWRampTime.Checked = .DefineRampTime
            RadioButtonACWRampRate.Checked = Not .DefineRampTime
            NumericUpDownACWRampTime.Value = .RampTime
            NumericUpDownACWRampRate.Value = .RampRate
            NumericUpDownACWDwellTime.Value = .DwellTime
            NumericUpDownACWMinLeakage1.Value = .MinLeakage
            NumericUpDownACWMaxLeakage1.Value = .MaxLeakage
            CheckBoxACWArc.Checked = .ArcDetect
            NumericUpDownACWArcCurrent.Value = .ArcCurrent
            CheckBoxACWContinue.Checked = .ContinueOnFail
            ' KeepStep never stores a value below 0 here, so the index is one the combo box had
            ' when it was kept.
            ComboBoxACWFrequency.SelectedIndex = .Frequency
        End With
        With DCIRSteps(ShownStepNum)
            ComboBoxDCIRLevel.SelectedIndex = .Level
            ComboBoxDCIREndTest.SelectedIndex = .EndTest
            NumericUpDownDCIRDwellTime.Value = .DwellTime
            NumericUpDownDCIRMinLeakage.Value = .MinLeakage
            NumericUpDownDCIRMaxLeakage.Value = .MaxLeakage
            CheckBoxDCIRNoMaxLeakage.Checked = .NoMaxLeakage
            CheckBoxDCIRContinue.Checked = .ContinueOnFail
        End With
        With GBSteps(ShownStepNum)
            NumericUpDownGBLevel.Value = .Level
            NumericUpDownGBDwellTime.Value = .DwellTime
            NumericUpDownGBMinLoad.Value = .MinLoad
            NumericUpDownGBMaxLoad.Value = .MaxLoad
            CheckBoxGBContinue.Checked = .ContinueOnFail
        End With
        With LoOhmsSteps(ShownStepNum)
            NumericUpDownLoOhmsMinLimit.Value = .MinLimit
            NumericUpDownLoOhmsMaxLimit.Value = .MaxLimit
            NumericUpDownLoOhmsTestTime.Value = .TestTime
            CheckBoxLoOhmsContinue.Checked = .ContinueOnFail
        End With
        NumericUpDownPauseDelay.Value = PauseSteps(ShownStepNum)
        NumericUpDownSwitchPreDelay.Value = SwitchSteps(ShownStepNum).PreDelay
        NumericUpDownSwitchPostDelay.Value = SwitchSteps(ShownStepNum).PostDelay
        With HoldSteps(ShownStepNum)
            NumericUpDownHoldTimeout.Value = .Timeout
            TextBoxHoldMessageLine1.Text = .MessageLine1
            TextBoxHoldMessageLine2.Text = .MessageLine2
            TextBoxHoldMessageLine3.Text = .MessageLine3
            TextBoxHoldMessageLine4.Text = .MessageLine4
            TextBoxHoldMessageLine5.Text = .MessageLine5
        End With
        ' Applies the same rule as KeepStep, because CheckedChanged is ignored while inactive.
        NumericUpDownDCIRMaxLeakage.Enabled = Not CheckBoxDCIRNoMaxLeakage.Checked
        UpdateDCWRampTimeAndRate()
        UpdateACWRampTimeAndRate()
        ' Called while inactive, so the CheckBoxSwitchN handlers do not write the displayed states
        ' back into SwitchEngaged.
        SetupSwitchStateCheckBoxes()
        is_activated = wasactivated
    End Sub

    ''' <summary>
    ''' One handler serves every step setting control. KeepStep copies all of them, not just the
    ''' sender, so which control fired does not matter. With no steps, ShownStepNum is 0, the
    ''' template slot, so the MaxStepNum check keeps edits out of step 0.
    ''' </summary>
    Private Sub StepSetting_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownDCWLevel.ValueChanged, RadioButtonDCWRampTime.CheckedChanged, RadioButtonDCWRampRate.CheckedChanged, NumericUpDownDCWRampTime.ValueChanged, NumericUpDownDCWRampRate.ValueChanged, NumericUpDownDCWDwellTime.ValueChanged, NumericUpDownDCWMinLeakage.ValueChanged, NumericUpDownDCWMaxLeakage.ValueChanged, CheckBoxDCWArc.CheckedChanged, NumericUpDownDCWArcCurrent.ValueChanged, CheckBoxDCWContinue.CheckedChanged, NumericUpDownACWLevel.ValueChanged, RadioButtonACWRampTime.CheckedChanged, RadioButtonACWRampRate.CheckedChanged, NumericUpDownACWRampTime.ValueChanged, NumericUpDownACWRampRate.ValueChanged, NumericUpDownACWDwellTime.ValueChanged, NumericUpDownACWMinLeakage1.ValueChanged, NumericUpDownACWMaxLeakage1.ValueChanged, CheckBoxACWArc.CheckedChanged, NumericUpDownACWArcCurrent.ValueChanged, CheckBoxACWContinue.CheckedChanged, ComboBoxACWFrequency.SelectedIndexChanged, ComboBoxDCIRLevel.SelectedIndexChanged, ComboBoxDCIREndTest.SelectedIndexChanged, NumericUpDownDCIRDwellTime.ValueChanged, NumericUpDownDCIRMinLeakage.ValueChanged, NumericUpDownDCIRMaxLeakage.ValueChanged, CheckBoxDCIRNoMaxLeakage.CheckedChanged, CheckBoxDCIRContinue.CheckedChanged, NumericUpDownGBLevel.ValueChanged, NumericUpDownGBDwellTime.ValueChanged, NumericUpDownGBMinLoad.ValueChanged, NumericUpDownGBMaxLoad.ValueChanged, CheckBoxGBContinue.CheckedChanged, NumericUpDownLoOhmsMinLimit.ValueChanged, NumericUpDownLoOhmsMaxLimit.ValueChanged, NumericUpDownLoOhmsTestTime.ValueChanged, CheckBoxLoOhmsContinue.CheckedChanged, NumericUpDownPauseDelay.ValueChanged, NumericUpDownSwitchPreDelay.ValueChanged, NumericUpDownSwitchPostDelay.ValueChanged, NumericUpDownHoldTimeout.ValueChanged, TextBoxHoldMessageLine1.TextChanged, TextBoxHoldMessageLine2.TextChanged, TextBoxHoldMessageLine3.TextChanged, TextBoxHoldMessageLine4.TextChanged, TextBoxHoldMessageLine5.TextChanged
        If is_activated = True And MaxStepNum <> 0 Then
            ' is_activated is cleared during KeepStep, so control changes it causes, such as the
            ' Enabled update and the ramp updates, cannot re-enter this handler.
            is_activated = False
            KeepStep()
            is_activated = True
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only the changed label is set here; the control values are not copied into DUTModelString or
    ''' the other general fields. There is no MaxStepNum check, so an empty sequence still shows as
    ''' changed.
    ''' </summary>
    Private Sub GeneralSetting_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDUTModelNum.TextChanged, CheckBoxRequireSerNum.CheckedChanged, CheckBoxAutoSaveFail.CheckedChanged, CheckBoxAutoSavePass.CheckedChanged, TextBoxAutoSaveFileName.TextChanged, CheckBoxAutoPrintFail.CheckedChanged, CheckBoxAutoPrintPass.CheckedChanged, CheckBoxAutoPrintDefaultPrinter.CheckedChanged, ComboBoxAutoPrintDetail.SelectedIndexChanged, CheckBoxSequenceGeneralNoFailARC.CheckedChanged
        If is_activated = True Then LabelSequenceChanged.Visible = True
    End Sub

    ''' <summary>
    ''' This handler only flags the change; each numbered check box also has its own handler, which
    ''' writes the state into SwitchEngaged.
    ''' </summary>
    Private Sub SwitchState_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch1.CheckedChanged, CheckBoxSwitch2.CheckedChanged, CheckBoxSwitch3.CheckedChanged, CheckBoxSwitch4.CheckedChanged, CheckBoxSwitch5.CheckedChanged, CheckBoxSwitch6.CheckedChanged, CheckBoxSwitch7.CheckedChanged, CheckBoxSwitch8.CheckedChanged, CheckBoxSwitch9.CheckedChanged, CheckBoxSwitch10.CheckedChanged, CheckBoxSwitch11.CheckedChanged, CheckBoxSwitch12.CheckedChanged, CheckBoxSwitch13.CheckedChanged, CheckBoxSwitch14.CheckedChanged, CheckBoxSwitch15.CheckedChanged, CheckBoxSwitch16.CheckedChanged, CheckBoxSwitch17.CheckedChanged, CheckBoxSwitch18.CheckedChanged, CheckBoxSwitch19.CheckedChanged, CheckBoxSwitch20.CheckedChanged, CheckBoxSwitch21.CheckedChanged, CheckBoxSwitch22.CheckedChanged, CheckBoxSwitch23.CheckedChanged, CheckBoxSwitch24.CheckedChanged, CheckBoxSwitch25.CheckedChanged, CheckBoxSwitch26.CheckedChanged, CheckBoxSwitch27.CheckedChanged, CheckBoxSwitch28.CheckedChanged, CheckBoxSwitch29.CheckedChanged, CheckBoxSwitch30.CheckedChanged, CheckBoxSwitch31.CheckedChanged, CheckBoxSwitch32.CheckedChanged, CheckBoxSwitch33.CheckedChanged, CheckBoxSwitch34.CheckedChanged, CheckBoxSwitch35.CheckedChanged, CheckBoxSwitch36.CheckedChanged, CheckBoxSwitch37.CheckedChanged, CheckBoxSwitch38.CheckedChanged, CheckBoxSwitch39.CheckedChanged, CheckBoxSwitch40.CheckedChanged, CheckBoxSwitch41.CheckedChanged, CheckBoxSwitch42.CheckedChanged, CheckBoxSwitch43.CheckedChanged, CheckBoxSwitch44.CheckedChanged, CheckBoxSwitch45.CheckedChanged, CheckBoxSwitch46.CheckedChanged, CheckBoxSwitch47.CheckedChanged, CheckBoxSwitch48.CheckedChanged, CheckBoxSwitch49.CheckedChanged, CheckBoxSwitch50.CheckedChanged, CheckBoxSwitch51.CheckedChanged, CheckBoxSwitch52.CheckedChanged, CheckBoxSwitch53.CheckedChanged, CheckBoxSwitch54.CheckedChanged, CheckBoxSwitch55.CheckedChanged, CheckBoxSwitch56.CheckedChanged, CheckBoxSwitch57.CheckedChanged, CheckBoxSwitch58.CheckedChanged, CheckBoxSwitch59.CheckedChanged, CheckBoxSwitch60.CheckedChanged, CheckBoxSwitch61.CheckedChanged, CheckBoxSwitch62.CheckedChanged, CheckBoxSwitch63.CheckedChanged, CheckBoxSwitch64.CheckedChanged
        If is_activated = True And MaxStepNum <> 0 Then LabelSequenceChanged.Visible = True
    End Sub

    ''' <summary>
    ''' ShowStep sets this control while inactive, so this handler does not loop back into itself.
    ''' </summary>
    Private Sub NumericUpDownSequenceStepNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSequenceStepNum.ValueChanged
        If is_activated = True Then
            ' The Decimal value of the control becomes the step index.
            ShownStepNum = NumericUpDownSequenceStepNum.Value
            ShowStep()
        End If
    End Sub

    ''' <summary>
    ''' Changing the tab changes the step's type. KeepStep already keeps every type's record, so the
    ''' new type's values are whatever that record holds for this step.
    ''' </summary>
    Private Sub TabControlSequenceStep_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlSequenceStep.SelectedIndexChanged
        If is_activated = True And MaxStepNum <> 0 Then
            StepType(ShownStepNum) = TabControlSequenceStep.SelectedIndex
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    Private Sub NumericUpDownSwitchSelectedNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSwitchSelectedNum.ValueChanged
        ' The control counts switch units from 1 while the arrays count from 0; for example, unit
        ' 1 selects index 0. The index is updated even while inactive, so a value set during setup
        ' is still tracked.
        ShownSwitchStepUnit = NumericUpDownSwitchSelectedNum.Value - 1
        If is_activated = True Then
            ' Cleared so the check box handlers do not write the states being displayed back into
            ' SwitchEngaged.
            is_activated = False
            SetupSwitchStateCheckBoxes()
            is_activated = True
        End If
    End Sub

    Private Sub ButtonSwitchAllOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSwitchAllOff.Click
        If is_activated = True And MaxStepNum <> 0 Then
            ' Only the 64 switches of the shown unit are cleared; other units of the same step
            ' keep their states.
            For switchnum As Integer = 0 To 63
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, switchnum) = False
            Next
            ' Refreshes the check boxes from the cleared states.
            SetupSwitchStateCheckBoxes()
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Check box N writes switch index N−1 of the shown unit of the shown step, then refreshes the
    ''' boxes; the handlers that follow repeat this pattern with their own index.
    ''' </summary>
    Private Sub CheckBoxSwitch1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch1.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Switch 1 is index 0.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 0) = CheckBoxSwitch1.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch2.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 1) = CheckBoxSwitch2.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch3.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 2) = CheckBoxSwitch3.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch4.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 3) = CheckBoxSwitch4.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch5.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 4) = CheckBoxSwitch5.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch6.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 5) = CheckBoxSwitch6.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch7.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 6) = CheckBoxSwitch7.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch8.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 7) = CheckBoxSwitch8.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch9.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 8) = CheckBoxSwitch9.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch10.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 9) = CheckBoxSwitch10.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch11.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 10) = CheckBoxSwitch11.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch12.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 11) = CheckBoxSwitch12.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch13.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 12) = CheckBoxSwitch13.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies every array indexed by step number, so that a step's data moves as one.
    ''' Step 0 is no step: it keeps the settings that a new step starts with.
    ''' </summary>
    Private Sub CopyStep(ByVal fromstep As Integer, ByVal tostep As Integer)
        ' The type number moves along with all eight per-type records, so the step keeps its
        ' values for every tab and not only for its current type.
        StepType(tostep) = StepType(fromstep)
        DCWSteps(tostep) = DCWSteps(fromstep)
        ACWSteps(tostep) = ACWSteps(fromstep)
        DCIRSteps(tostep) = DCIRSteps(fromstep)
        GBSteps(tostep) = GBSteps(fromstep)
        LoOhmsSteps(tostep) = LoOhmsSteps(fromstep)
        PauseSteps(tostep) = PauseSteps(fromstep)
        SwitchSteps(tostep) = SwitchSteps(fromstep)
        HoldSteps(tostep) = HoldSteps(fromstep)
        ' All maxnumswitches units are copied, 64 switches each, whether or not the source step is
        ' a switch step.
        For unit As Integer = 0 To maxnumswitches - 1
            For switchnum As Integer = 0 To 63
                SwitchEngaged(tostep, unit, switchnum) = SwitchEngaged(fromstep, unit, switchnum)
            Next
        Next
    End Sub

    ''' <summary>
    ''' A new sequence resets the step count and the general settings. Step records beyond
    ''' MaxStepNum are left as they are, but they are not shown, and any new step is first filled
    ''' from step 0.
    ''' </summary>
    Private Sub ButtonSequenceNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceNew.Click
        If is_activated = True Then
            MaxStepNum = 0
            ShownStepNum = 0
            DUTModelString = ""
            RequireSerialNum = False
            AutoSaveFail = False
            AutoSavePass = False
            AutoSaveFileName = ""
            AutoPrintFail = False
            AutoPrintPass = False
            AutoPrintDefault = False
            PrintResultsDetail = PrintDetailLevel.Brief
            NoFailARC = False
            ' Clears the remembered sequence file path, which AskFileName receives as its starting
            ' file name.
            My.Settings.TestSequenceFile = ""
            ' ShowSequence runs while active, but it clears is_activated itself, so only the line
            ' below marks the change.
            ShowSequence()
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    Private Sub ButtonSequenceNewStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceNewStep.Click
        ' Appends at the end, up to maxnumteststeps. For example, with 3 steps, step 4 takes step
        ' 0's settings and is shown.
        If is_activated = True And MaxStepNum < maxnumteststeps Then
            MaxStepNum = MaxStepNum + 1
            CopyStep(0, MaxStepNum)
            ShownStepNum = MaxStepNum
            ShowStep()
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    Private Sub ButtonSequenceInsertStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceInsertStep.Click
        If is_activated = True And MaxStepNum < maxnumteststeps Then
            ' With no steps, ShownStepNum is 0, so insertion happens at step 1.
            ShownStepNum = Math.Max(ShownStepNum, 1)
            ' Steps are moved up one place from the last down to the shown step; going top-down
            ' means no step is overwritten before it is copied. For example, with 4 steps and step
            ' 2 shown, steps 4→5, 3→4 and 2→3 are copied, then step 2 takes step 0's settings.
            ' With no steps, the loop runs from 0 to 1 with Step -1 and does nothing.
            For stepnum As Integer = MaxStepNum To ShownStepNum Step -1
                CopyStep(stepnum, stepnum + 1)
            Next
            MaxStepNum = MaxStepNum + 1
            ' The inserted step becomes the shown step because ShownStepNum is unchanged.
            CopyStep(0, ShownStepNum)
            ShowStep()
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    Private Sub ButtonSequenceDeleteStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceDeleteStep.Click
        If is_activated = True And MaxStepNum <> 0 Then
            ' Later steps move down one place over the shown step; for example, with 4 steps and
            ' step 2 shown, steps 3→2 and 4→3 are copied. The old last slot keeps its data but
            ' lies beyond MaxStepNum.
            For stepnum As Integer = ShownStepNum To MaxStepNum - 1
                CopyStep(stepnum + 1, stepnum)
            Next
            MaxStepNum = MaxStepNum - 1
            ' Deleting the last step shows the new last one, and deleting the only step shows step
            ' 0 with no steps.
            ShownStepNum = Math.Min(ShownStepNum, MaxStepNum)
            ShowStep()
            LabelSequenceChanged.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the General Settings and the shown step.
    ''' </summary>
    Private Sub ShowSequence()
        ' Cleared so that filling the general controls does not fire GeneralSetting_Changed and
        ' mark the sequence changed.
        Dim wasactivated As Boolean = is_activated
        is_activated = False
        TextBoxDUTModelNum.Text = DUTModelString
        ' The same model string is also shown in a second text box.
        TextBoxRunDUTModel.Text = DUTModelString
        CheckBoxRequireSerNum.Checked = RequireSerialNum
        CheckBoxAutoSaveFail.Checked = AutoSaveFail
        CheckBoxAutoSavePass.Checked = AutoSavePass
        TextBoxAutoSaveFileName.Text = AutoSaveFileName
        ' The file name controls are visible only when auto save on fail or on pass is set.
        ButtonAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
        TextBoxAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
        LabelSequenceAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
        CheckBoxAutoPrintFail.Checked = AutoPrintFail
        CheckBoxAutoPrintPass.Checked = AutoPrintPass
        CheckBoxAutoPrintDefaultPrinter.Checked = AutoPrintDefault
        ' The default printer choice is shown only when auto print on fail or on pass is set.
        CheckBoxAutoPrintDefaultPrinter.Visible = AutoPrintFail Or AutoPrintPass
        ' The PrintDetailLevel value is used directly as the combo box index.
        ComboBoxAutoPrintDetail.SelectedIndex = PrintResultsDetail
        CheckBoxSequenceGeneralNoFailARC.Checked = NoFailARC
        ' ShowStep saves and restores is_activated itself, which is still False here.
        ShowStep()
        is_activated = wasactivated
    End Sub

    Private Sub ButtonSequenceLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceLoadFile.Click
        If is_activated = True Then
            ' An empty name leaves the sequence as it is.
            Dim filename As String = AskFileName(New OpenFileDialog, "Load Test Sequence", My.Settings.TestSequenceFile)
            If filename <> "" Then LoadSequenceFile(filename)
        End If
    End Sub

    Private Sub ButtonSequenceSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequenceSaveFile.Click
        If is_activated = True Then
            ' As with loading, an empty name saves nothing.
            Dim filename As String = AskFileName(New SaveFileDialog, "Save Test Sequence", My.Settings.TestSequenceFile)
            If filename <> "" Then SaveSequenceFile(filename)
        End If
    End Sub

    ''' <summary>
    ''' A GENERAL line, a STEP line for each step with its type's settings, and a SWITCHES line for
    ''' each switch unit of each switch step (its 64 states as 0 and 1).
    ''' </summary>
    Private Sub SaveSequenceFile(ByVal filename As String)
        ' Fields are joined with commas in the order that LoadSequenceFile reads them by index,
        ' f(0) being the line tag.
        Using writer As New StreamWriter(filename)
            ' The GENERAL fields are read back as f(1) to f(10). Booleans go out as the text
            ' produced by string concatenation, and the print detail goes out as its number.
            writer.WriteLine("GENERAL," & Quoted(DUTModelString) & "," & RequireSerialNum & "," & AutoSaveFail & "," & AutoSavePass & "," & Quoted(AutoSaveFileName) & "," & AutoPrintFail & "," & AutoPrintPass & "," & AutoPrintDefault & "," & CInt(PrintResultsDetail) & "," & NoFailARC)
            For stepnum As Integer = 1 To MaxStepNum
                ' Each STEP line holds the step number and type number, then fields that depend on
                ' the type; loading reads the type's fields from f(3) onward.
                Dim line As String = "STEP," & stepnum & "," & CInt(StepType(stepnum)) & ","
                Select Case StepType(stepnum)
                    Case TestStepType.DCW
                        With DCWSteps(stepnum)
                            ' This order (Level, RampTime, RampRate, DefineRampTime, …) differs
                            ' from the field order in KeepStep; it must match f(3) to f(12) in
                            ' LoadSequenceFile.
                            line &= .Level & "," & .RampTime & "," & .RampRate & "," & .DefineRampTime & "," & .DwellTime & "," & .MinLeakage & "," & .MaxLeakage & "," & .ArcDetect & "," & .ArcCurrent & "," & .ContinueOnFail
                        End With
                    Case TestStepType.ACW
                        With ACWSteps(stepnum)
                            ' The same as DCW, with the frequency index appended as f(13).
                            line &= .Level & "," & .RampTime & "," & .RampRate & "," & .DefineRampTime & "," & .DwellTime & "," & .MinLeakage & "," & .MaxLeakage & "," & .ArcDetect & "," & .ArcCurrent & "," & .ContinueOnFail & "," & CInt(.Frequency)
                        End With
                    Case TestStepType.DCIR
                        With DCIRSteps(stepnum)
                            ' Level and EndTest are written as numbers.
                            line &= CInt(.Level) & "," & CInt(.EndTest) & "," & .DwellTime & "," & .MinLeakage & "," & .MaxLeakage & "," & .NoMaxLeakage & "," & .ContinueOnFail
                        End With
                    Case TestStepType.GB
                        With GBSteps(stepnum)
                            line &= .Level & "," & .DwellTime & "," & .MinLoad & "," & .MaxLoad & "," & .ContinueOnFail
                        End With
                    Case TestStepType.LoOhms
                        With LoOhmsSteps(stepnum)
                            line &= .MinLimit & "," & .MaxLimit & "," & .TestTime & "," & .ContinueOnFail
                        End With
                    Case TestStepType.Switch
                        line &= SwitchSteps(stepnum).PreDelay & "," & SwitchSteps(stepnum).PostDelay
                    Case TestStepType.Pause
                        line &= PauseSteps(stepnum)
                    Case TestStepType.Hold
                        With HoldSteps(stepnum)
                            line &= .Timeout & "," & Quoted(.MessageLine1) & "," & Quoted(.MessageLine2) & "," & Quoted(.MessageLine3) & "," & Quoted(.MessageLine4) & "," & Quoted(.MessageLine5)
                        End With
                End Select
                writer.WriteLine(line)
                ' SWITCHES lines follow their own STEP line. A unit with no engaged switch is not
                ' written, so on load it keeps the states it got from step 0 through CopyStep.
                If StepType(stepnum) = TestStepType.Switch Then
                    For unit As Integer = 0 To maxnumswitches - 1
                        Dim states As String = ""
                        For switchnum As Integer = 0 To 63
                            ' Character N of the string is switch index N; for example, "1000…0"
                            ' means only switch 1 is engaged.
                            states &= If(SwitchEngaged(stepnum, unit, switchnum), "1", "0")
                        Next
                        If states.Contains("1") Then writer.WriteLine("SWITCHES," & stepnum & "," & unit & "," & states)
                    Next
                End If
            Next
        End Using
        ' After a save, the path is remembered and the changed label is hidden.
        My.Settings.TestSequenceFile = filename
        LabelSequenceChanged.Visible = False
    End Sub

    Private Sub LoadSequenceFile(ByVal filename As String)
        ' The count is rebuilt from the STEP lines; general fields keep their previous values if
        ' the file has no GENERAL line.
        MaxStepNum = 0
        For Each f As String() In ReadCommaFile(filename)
            ' Lines with other tags match no case and are skipped.
            Select Case f(0)
                Case "GENERAL"
                    DUTModelString = f(1)
                    ' String fields are converted implicitly to each target's type, for example
                    ' "True" to Boolean. A field that does not convert throws, leaving whatever
                    ' was read so far.
                    RequireSerialNum = f(2)
                    AutoSaveFail = f(3)
                    AutoSavePass = f(4)
                    AutoSaveFileName = f(5)
                    AutoPrintFail = f(6)
                    AutoPrintPass = f(7)
                    AutoPrintDefault = f(8)
                    PrintResultsDetail = f(9)
                    NoFailARC = f(10)
                Case "STEP"
                    ' Each STEP line sets the count to its own step number, so the last STEP line
                    ' decides MaxStepNum; SaveSequenceFile writes them as 1 to MaxStepNum in
                    ' order.
                    MaxStepNum = f(1)
                    ' The step starts as a copy of step 0, so the records of other types, and any
                    ' switch units without a SWITCHES line, take step 0's values.
                    CopyStep(0, MaxStepNum)
                    StepType(MaxStepNum) = f(2)
                    Select Case StepType(MaxStepNum)
                        Case TestStepType.DCW
                            ' The field indices here must match the write order in
                            ' SaveSequenceFile.
                            DCWSteps(MaxStepNum) = New DCWStep With {.Level = f(3), .RampTime = f(4), .RampRate = f(5), .DefineRampTime = f(6), .DwellTime = f(7), .MinLeakage = f(8), .MaxLeakage = f(9), .ArcDetect = f(10), .ArcCurrent = f(11), .ContinueOnFail = f(12)}
                        Case TestStepType.ACW
                            ACWSteps(MaxStepNum) = New ACWStep With {.Level = f(3), .RampTime = f(4), .RampRate = f(5), .DefineRampTime = f(6), .DwellTime = f(7), .MinLeakage = f(8), .MaxLeakage = f(9), .ArcDetect = f(10), .ArcCurrent = f(11), .ContinueOnFail = f(12), .Frequency = f(13)}
                        Case TestStepType.DCIR
                            DCIRSteps(MaxStepNum) = New DCIRStep With {.Level = f(3), .EndTest = f(4), .DwellTime = f(5), .MinLeakage = f(6), .MaxLeakage = f(7), .NoMaxLeakage = f(8), .ContinueOnFail = f(9)}
                        Case TestStepType.GB
                            GBSteps(MaxStepNum) = New GBStep With {.Level = f(3), .DwellTime = f(4), .MinLoad = f(5), .MaxLoad = f(6), .ContinueOnFail = f(7)}
                        Case TestStepType.LoOhms
                            LoOhmsSteps(MaxStepNum) = New LoOhmsStep With {.MinLimit = f(3), .MaxLimit = f(4), .TestTime = f(5), .ContinueOnFail = f(6)}
                        Case TestStepType.Switch
                            SwitchSteps(MaxStepNum) = New SwitchStep With {.PreDelay = f(3), .PostDelay = f(4)}
                        Case TestStepType.Pause
                            PauseSteps(MaxStepNum) = f(3)
                        Case TestStepType.Hold
                            HoldSteps(MaxStepNum) = New HoldStep With {.Timeout = f(3), .MessageLine1 = f(4), .MessageLine2 = f(5), .MessageLine3 = f(6), .MessageLine4 = f(7), .MessageLine5 = f(8)}
                    End Select
                Case "SWITCHES"
                    For switchnum As Integer = 0 To 63
                        ' f(1) is the step, f(2) the unit and f(3) the 64-character state string,
                        ' where "1" means engaged. A shorter string throws once the index passes
                        ' its end.
                        SwitchEngaged(f(1), f(2), switchnum) = f(3).Chars(switchnum) = "1"c
                    Next
            End Select
        Next
        ' Shows step 1, or step 0 when the file has no steps.
        ShownStepNum = Math.Min(MaxStepNum, 1)
        My.Settings.TestSequenceFile = filename
        ShowSequence()
        ' A freshly loaded sequence matches its file, so the changed label is hidden after
        ' ShowSequence.
        LabelSequenceChanged.Visible = False
    End Sub

#End Region

End Class
