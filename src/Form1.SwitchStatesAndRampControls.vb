' Keeps the step-editing controls in line with the shown step's data. It refreshes the 64 switch
' check boxes from SwitchEngaged, and for DCW and ACW steps it derives one of ramp rate and ramp
' time from the other and the step Level. All three routines read ShownStepNum, and the check box
' routine also reads ShownSwitchStepUnit, so both must point at the step and unit to display
' before any call. Edit rights come from LoggedOnUser.useraccess: a RunOnly user gets every
' control here disabled, while other users can edit the switch boxes and the one ramp quantity
' being defined. The ramp routines write the derived value into the step array as well as into its
' control, so the data and the display agree after each call.
Option Explicit On
Option Strict On
Imports NationalInstruments
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "GUI Stuff"

    ''' <summary>
    ''' CheckBoxSwitchN always reads switch index N-1 of the shown step and unit, so the indexes run
    ''' from 0 to 63: CheckBoxSwitch1 reads index 0 and CheckBoxSwitch64 reads index 63. Each box
    ''' gets Enabled before Checked, and Checked is still set on a disabled box, because Enabled
    ''' only blocks the user's clicks, not assignment from code.
    ''' </summary>
    Private Sub SetupSwitchStateCheckBoxes()
        'Subroutine for setting up and maintaining the Checkboxes defining the state of the 64 Switches
        CheckBoxSwitch1.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        ' Setting Checked raises CheckedChanged only when the value actually changes, so any
        ' handler on these boxes can run in the middle of this refresh, with ShownStepNum and
        ' ShownSwitchStepUnit already pointing at the step being shown.
        CheckBoxSwitch1.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 0)
        CheckBoxSwitch2.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch2.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 1)
        CheckBoxSwitch3.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch3.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 2)
        CheckBoxSwitch4.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch4.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 3)
        CheckBoxSwitch5.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch5.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 4)
        CheckBoxSwitch6.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch6.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 5)
        CheckBoxSwitch7.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch7.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 6)
        CheckBoxSwitch8.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch8.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 7)
        CheckBoxSwitch9.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch9.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 8)
        CheckBoxSwitch10.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch10.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 9)
        CheckBoxSwitch11.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch11.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 10)
        CheckBoxSwitch12.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch12.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 11)
        CheckBoxSwitch13.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch13.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 12)
        CheckBoxSwitch14.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch14.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 13)
        CheckBoxSwitch15.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch15.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 14)
        CheckBoxSwitch16.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch16.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 15)
        CheckBoxSwitch17.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch17.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 16)
        CheckBoxSwitch18.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch18.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 17)
        CheckBoxSwitch19.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch19.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 18)
        CheckBoxSwitch20.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch20.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 19)
        CheckBoxSwitch21.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch21.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 20)
        CheckBoxSwitch22.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch22.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 21)
        CheckBoxSwitch23.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch23.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 22)
        CheckBoxSwitch24.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch24.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 23)
        CheckBoxSwitch25.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch25.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 24)
        CheckBoxSwitch26.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch26.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 25)
        CheckBoxSwitch27.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch27.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 26)
        CheckBoxSwitch28.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch28.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 27)
        CheckBoxSwitch29.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch29.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 28)
        CheckBoxSwitch30.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch30.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 29)
        CheckBoxSwitch31.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch31.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 30)
        CheckBoxSwitch32.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch32.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 31)
        CheckBoxSwitch33.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch33.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 32)
        CheckBoxSwitch34.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch34.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 33)
        CheckBoxSwitch35.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch35.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 34)
        CheckBoxSwitch36.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch36.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 35)
        CheckBoxSwitch37.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch37.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 36)
        CheckBoxSwitch38.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch38.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 37)
        CheckBoxSwitch39.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch39.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 38)
        CheckBoxSwitch40.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch40.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 39)
        CheckBoxSwitch41.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch41.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 40)
        CheckBoxSwitch42.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch42.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 41)
        CheckBoxSwitch43.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch43.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 42)
        CheckBoxSwitch44.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch44.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 43)
        CheckBoxSwitch45.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch45.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 44)
        CheckBoxSwitch46.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch46.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 45)
        CheckBoxSwitch47.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch47.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 46)
        CheckBoxSwitch48.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch48.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 47)
        CheckBoxSwitch49.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch49.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 48)
        CheckBoxSwitch50.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch50.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 49)
        CheckBoxSwitch51.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch51.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 50)
        CheckBoxSwitch52.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch52.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 51)
        CheckBoxSwitch53.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch53.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 52)
        CheckBoxSwitch54.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch54.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 53)
        CheckBoxSwitch55.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch55.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 54)
        CheckBoxSwitch56.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch56.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 55)
        CheckBoxSwitch57.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch57.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 56)
        CheckBoxSwitch58.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch58.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 57)
        CheckBoxSwitch59.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch59.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 58)
        CheckBoxSwitch60.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch60.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 59)
        CheckBoxSwitch61.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch61.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 60)
        CheckBoxSwitch62.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch62.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 61)
        CheckBoxSwitch63.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        CheckBoxSwitch63.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 62)
        CheckBoxSwitch64.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
        ' The last box reads index 63. Adding a switch means a new box, a new Enabled and Checked
        ' pair here, and a SwitchEngaged that accepts index 64.
        CheckBoxSwitch64.Checked = SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 63)

    End Sub

    ''' <summary>
    ''' DefineRampTime chooses which quantity is the input. The other is derived as Level divided by
    ''' the input, capped, and then written to both the step and its control. Example: Level 5000
    ''' with RampTime 10 gives RampRate 500.
    ''' </summary>
    Private Sub UpdateDCWRampTimeAndRate()
        'Subroutine for correctly updating and maintaining the relationship between ramp rate and ramp time
        If DCWSteps(ShownStepNum).DefineRampTime = True Then
            ' Level/100000 is the ramp time below which the derived rate would pass 100000.
            ' Example: Level 5000 gives a threshold of 0.05, so any RampTime of 0.05 or less skips
            ' the division. A RampTime of 0, for a non-negative Level, takes the else branch and
            ' never divides by zero.
            If DCWSteps(ShownStepNum).RampTime > (DCWSteps(ShownStepNum).Level / 100000) Then
                ' RampTime is above the threshold here, so the quotient stays below 100000. For
                ' example, Level 5000 over RampTime 0.1 gives 50000.
                DCWSteps(ShownStepNum).RampRate = DCWSteps(ShownStepNum).Level / DCWSteps(ShownStepNum).RampTime
            Else
                ' 100000 is the rate ceiling and matches the divisor in the threshold above.
                ' Change both together, along with the rate control's range.
                DCWSteps(ShownStepNum).RampRate = 100000
            End If
            ' NumericUpDown.Value throws ArgumentOutOfRangeException for a value outside the
            ' control's Minimum and Maximum. The rate control must therefore accept 100000 and
            ' every derived rate below it.
            NumericUpDownDCWRampRate.Value = CType(DCWSteps(ShownStepNum).RampRate, Decimal)
            ' Only the defining quantity can be edited, and only by a user above RunOnly. The
            ' derived control is locked because this routine recomputes it from Level and the
            ' input on every call.
            NumericUpDownDCWRampTime.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
            ' The derived rate is still shown with its computed value, so the user sees the
            ' consequence of the time they entered.
            NumericUpDownDCWRampRate.Enabled = False
        Else
            ' This mirrors the time branch, with the time control's Maximum of 999.9 seconds as
            ' the ceiling. A rate at or below Level/999.9 would derive a longer ramp time, so the
            ' time is pinned there instead. Example: Level 5000 with RampRate 500 gives RampTime
            ' 10. A RampRate of 0, for a non-negative Level, sets RampTime to 999.9 without dividing.
            If DCWSteps(ShownStepNum).RampRate > (DCWSteps(ShownStepNum).Level / 999.9F) Then
                ' RampRate is above Level/999.9 here, so the quotient stays below 999.9. For a
                ' positive Level, RampRate is also above zero, so the divisor is never zero.
                DCWSteps(ShownStepNum).RampTime = DCWSteps(ShownStepNum).Level / DCWSteps(ShownStepNum).RampRate
            Else
                ' 999.9 is the time ceiling and matches the divisor in the threshold above.
                ' Change both together, with the time control's Maximum.
                DCWSteps(ShownStepNum).RampTime = 999.9F
            End If
            ' The same range rule applies here. The time control accepts 999.9 and every
            ' derived time, which the ceiling keeps at or below it.
            NumericUpDownDCWRampTime.Value = CType(DCWSteps(ShownStepNum).RampTime, Decimal)
            ' Mirror of the time branch, with the roles swapped: rate is now the input, so it is
            ' editable by users above RunOnly.
            NumericUpDownDCWRampRate.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
            ' Time is derived in this branch and stays locked, so only one of the two controls is
            ' ever open for editing.
            NumericUpDownDCWRampTime.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' This keeps the same rules, thresholds and limits as UpdateDCWRampTimeAndRate, applied
    ''' to ACWSteps and the ACW controls. Keep the two routines in step when changing either.
    ''' </summary>
    Private Sub UpdateACWRampTimeAndRate()
        'Subroutine for correctly updating and maintaining the relationship between ramp rate and ramp time
        If ACWSteps(ShownStepNum).DefineRampTime = True Then
            ' Example: Level 3000 gives a threshold of 0.03, so RampTime 10 gives RampRate 300,
            ' while a RampTime of 0.02 gives the 100000 ceiling.
            If ACWSteps(ShownStepNum).RampTime > (ACWSteps(ShownStepNum).Level / 100000) Then
                ACWSteps(ShownStepNum).RampRate = ACWSteps(ShownStepNum).Level / ACWSteps(ShownStepNum).RampTime
            Else
                ' This ceiling must match the divisor in the ACW threshold, exactly as in the DCW
                ' routine.
                ACWSteps(ShownStepNum).RampRate = 100000
            End If
            ' The ACW rate control must accept 100000 and every derived rate, or setting Value
            ' throws ArgumentOutOfRangeException.
            NumericUpDownACWRampRate.Value = CType(ACWSteps(ShownStepNum).RampRate, Decimal)
            ' The same rule applies as for DCW: the time is the input and is editable for users
            ' above RunOnly.
            NumericUpDownACWRampTime.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
            ' The rate is derived here and stays locked, while still showing its computed value.
            NumericUpDownACWRampRate.Enabled = False
        Else
            ' Example: Level 3000 with RampRate 300 gives RampTime 10, while a RampRate of
            ' Level/999.9 or less gives 999.9, the ACW time control's Maximum.
            If ACWSteps(ShownStepNum).RampRate > (ACWSteps(ShownStepNum).Level / 999.9F) Then
                ' The quotient stays below 999.9 because RampRate exceeds Level/999.9 in this
                ' branch.
                ACWSteps(ShownStepNum).RampTime = ACWSteps(ShownStepNum).Level / ACWSteps(ShownStepNum).RampRate
            Else
                ' This time ceiling and the divisor in the threshold above belong together, as in
                ' the DCW routine.
                ACWSteps(ShownStepNum).RampTime = 999.9F
            End If
            ' The ACW time control's range covers 999.9 and every derived time, which the
            ' ceiling keeps at or below it.
            NumericUpDownACWRampTime.Value = CType(ACWSteps(ShownStepNum).RampTime, Decimal)
            ' Rate is the input in this branch, so it is editable for users above RunOnly.
            NumericUpDownACWRampRate.Enabled = LoggedOnUser.useraccess <> AccessLevels.RunOnly
            ' Time is derived here, so it is locked, leaving only the rate control open for
            ' editing.
            NumericUpDownACWRampTime.Enabled = False
        End If
    End Sub

#End Region

End Class
