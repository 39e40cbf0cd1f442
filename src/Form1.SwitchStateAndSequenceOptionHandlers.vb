Option Strict Off
Option Explicit On
Imports NationalInstruments.NI4882
Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports System.Timers

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every CheckBoxSwitchN handler below follows the same pattern. It stores the box state at
    ''' switch index N-1 for the shown step and switch unit.
    ''' </summary>
    Private Sub CheckBoxSwitch14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch14.CheckedChanged
        ' Form1_Load sets is_activated to True as its last statement. A Checked change made before
        ' then, such as while the files named in My.Settings are loaded and shown, leaves
        ' SwitchEngaged untouched. After that point, a change made from code is stored just as a
        ' click is.
        If is_activated = True Then
            ' With MaxStepNum at zero there is no step to edit, so nothing is written into
            ' SwitchEngaged.
            If MaxStepNum <> 0 Then
                ' Form1_Load sized SwitchEngaged as (maxnumteststeps, maxnumswitches - 1, 63). The
                ' step index may run from 0 to maxnumteststeps, the unit index from 0 to
                ' maxnumswitches - 1 and the switch index from 0 to 63. A ShownStepNum or
                ' ShownSwitchStepUnit outside those ranges makes this assignment throw
                ' IndexOutOfRangeException.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 13) = CheckBoxSwitch14.Checked
                ' Runs only after the array holds the new value. Whatever it reads for the shown
                ' step already includes this change.
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 15 stands for switch index 14. With step 3 and unit 1 shown, ticking it sets
    ''' SwitchEngaged(3, 1, 14) to True, and clearing it sets that entry back to False.
    ''' </summary>
    Private Sub CheckBoxSwitch15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch15.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Only the shown step and unit are written. Step 2 and step 5 each keep their own
                ' entry at index 14, so whichever step is shown at the moment of the click is the
                ' one that changes.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 14) = CheckBoxSwitch15.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each box number N on screen maps to index N - 1 in the array: box 16 gives 16 - 1 = 15, and
    ''' the numbering runs up to box 64 at index 63.
    ''' </summary>
    Private Sub CheckBoxSwitch16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch16.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Changing ShownSwitchStepUnit points the boxes at another unit's entries. With
                ' unit 2 shown, box 16 writes SwitchEngaged(step, 2, 15), and unit 0's index 15
                ' for the same step keeps its value.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 15) = CheckBoxSwitch16.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch17.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' ShownStepNum and ShownSwitchStepUnit are read when the event fires, so the entry
                ' written depends on what is shown at that moment, not on what was shown when the
                ' box was last drawn.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 16) = CheckBoxSwitch17.Checked
                ' If SetupSwitchStateCheckBoxes assigns Checked on these boxes, WinForms raises
                ' CheckedChanged only when the value actually differs. Assigning back the value
                ' just stored therefore does not run this handler again.
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch18.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 17) = CheckBoxSwitch18.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch19.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 18) = CheckBoxSwitch19.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch20.CheckedChanged
        If is_activated = True Then
            ' When MaxStepNum is 0, the click still changes the box on screen, but SwitchEngaged
            ' keeps its old value and SetupSwitchStateCheckBoxes is not called, so the tick shown
            ' has no stored value behind it.
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 19) = CheckBoxSwitch20.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch21.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 20) = CheckBoxSwitch21.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch22.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Each step holds maxnumswitches × 64 entries. With maxnumswitches at 2, units 0
                ' and 1 give 128 switch states per step, and box 22 on unit 1 is
                ' SwitchEngaged(step, 1, 21).
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 21) = CheckBoxSwitch22.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch23.CheckedChanged
        ' The boxes carry no index of their own. The number written is fixed in each handler, so
        ' renumbering a box on the form needs the literal here changed to match.
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 22) = CheckBoxSwitch23.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch24.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' The value written is the box's new Checked state, not a toggle of the stored
                ' entry, so the entry ends equal to what the box shows whatever it held before.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 23) = CheckBoxSwitch24.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch25.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 24) = CheckBoxSwitch25.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch26.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 25) = CheckBoxSwitch26.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch27.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 26) = CheckBoxSwitch27.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch28.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 28 writes index 27. The third array bound of 63 is fixed in Form1_Load and
                ' does not follow maxnumswitches, which only sets how many units there are.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 27) = CheckBoxSwitch28.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch29.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 28) = CheckBoxSwitch29.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch30.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 30 gives 30 - 1 = 29; with step 1 and unit 0 shown, the entry written is
                ' SwitchEngaged(1, 0, 29).
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 29) = CheckBoxSwitch30.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch31.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 30) = CheckBoxSwitch31.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch32.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 31) = CheckBoxSwitch32.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch33.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 32) = CheckBoxSwitch33.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch34.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 33) = CheckBoxSwitch34.Checked
                ' Each handler names its own box, so making a new one from a copy needs the box
                ' name changed in three places: the Sub name, the Handles clause and the Checked
                ' read, along with the index.
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch35.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 34) = CheckBoxSwitch35.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch36.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 35) = CheckBoxSwitch36.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch37.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 36) = CheckBoxSwitch37.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch38.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 37) = CheckBoxSwitch38.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch39.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 38) = CheckBoxSwitch39.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch40.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 39) = CheckBoxSwitch40.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch41.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Step index 0 also exists in the array, since Form1_Load sizes the first
                ' dimension with bound maxnumteststeps, matching the per-step arrays where 0 is no
                ' step.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 40) = CheckBoxSwitch41.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch42.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 41) = CheckBoxSwitch42.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch43.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 42) = CheckBoxSwitch43.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch44.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 43) = CheckBoxSwitch44.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch45.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 44) = CheckBoxSwitch45.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch46.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 45) = CheckBoxSwitch46.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch47.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 46) = CheckBoxSwitch47.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch48.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 47) = CheckBoxSwitch48.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch49.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 48) = CheckBoxSwitch49.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch50.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 49) = CheckBoxSwitch50.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch51.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 50) = CheckBoxSwitch51.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch52.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 52 on unit 3 writes SwitchEngaged(step, 3, 51), which is in range only when
                ' maxnumswitches is at least 4.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 51) = CheckBoxSwitch52.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch53.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 52) = CheckBoxSwitch53.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch54.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 53) = CheckBoxSwitch54.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch55.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 54) = CheckBoxSwitch55.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch56.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 55) = CheckBoxSwitch56.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch57.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 57 writes index 56. With ShownStepNum equal to maxnumteststeps, the last
                ' step, the write still fits, since the first bound is maxnumteststeps itself.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 56) = CheckBoxSwitch57.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch58.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 57) = CheckBoxSwitch58.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch59.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 58) = CheckBoxSwitch59.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch60.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 60 writes index 59, the fourth from the top of the 0 to 63 range.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 59) = CheckBoxSwitch60.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch61.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 60) = CheckBoxSwitch61.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch62.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 61) = CheckBoxSwitch62.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch63.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 62) = CheckBoxSwitch63.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    Private Sub CheckBoxSwitch64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSwitch64.CheckedChanged
        If is_activated = True Then
            If MaxStepNum <> 0 Then
                ' Box 64 writes index 63, the upper bound Form1_Load gave the third dimension, so
                ' 0 to 63 holds exactly the 64 entries these boxes address; a further box would
                ' need that bound raised.
                SwitchEngaged(ShownStepNum, ShownSwitchStepUnit, 63) = CheckBoxSwitch64.Checked
                SetupSwitchStateCheckBoxes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Once is_activated is True, an assignment to Checked from code updates NoFailARC just as a
    ''' click does, because the handler cannot tell the two apart.
    ''' </summary>
    Private Sub CheckBoxSequenceGeneralNoFailARC_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSequenceGeneralNoFailARC.CheckedChanged
        If is_activated = True Then
            ' No other control's visibility hangs on this flag, unlike the auto-save and
            ' auto-print pairs below.
            NoFailARC = CheckBoxSequenceGeneralNoFailARC.Checked
        End If
    End Sub

    ''' <summary>
    ''' Fires on every keystroke. Each edit that contains a comma shows the message again.
    ''' </summary>
    Private Sub TextBoxDUTModelNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDUTModelNum.TextChanged
        ' Text set on this box from code after loading goes through the same comma check as typing
        ' and can show the message too.
        If is_activated = True Then
            'Check DUT Model since StreamWriter separates columns with commas
            If TextBoxDUTModelNum.Text.Contains(",") Then
                ' MessageBox.Show is modal, so the handler waits here until the message is closed.
                ' The comma stays in the box until the user removes it.
                MessageBox.Show("DUT cannot contain a comma character")
            Else
                ' Only runs for comma-free text. After a rejected edit, DUTModelString keeps the
                ' last accepted value even though the text box shows the comma.
                DUTModelString = TextBoxDUTModelNum.Text
                ' Typing A, B, a comma and C stores "A" then "AB" and copies each to
                ' TextBoxRunDUTModel. "AB," and "AB,C" each show the message and leave both at
                ' "AB". Deleting the comma to give "ABC" stores "ABC".
                TextBoxRunDUTModel.Text = DUTModelString
            End If
        End If
    End Sub

    Private Sub CheckBoxRequireSerNum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRequireSerNum.CheckedChanged
        If is_activated = True Then
            ' RequireSerialNum follows the box whether or not the sequence has any steps, unlike
            ' the switch boxes, which also need MaxStepNum to be nonzero.
            RequireSerialNum = CheckBoxRequireSerNum.Checked
        End If
    End Sub

    ''' <summary>
    ''' The fail and pass handlers both rebuild visibility from the two stored flags. The file name
    ''' controls stay visible while either flag is set, in whatever order they change.
    ''' </summary>
    Private Sub CheckBoxAutoSaveFail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoSaveFail.CheckedChanged
        If is_activated = True Then
            ' The flag is stored before the three visibility lines because they read the stored
            ' AutoSaveFail and AutoSavePass, not the check boxes.
            AutoSaveFail = CheckBoxAutoSaveFail.Checked
            ' Turning both flags off only hides the file name controls. AutoSaveFileName keeps its
            ' value.
            ButtonAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
            ' With fail on and pass off, the controls show. Ticking pass keeps them shown.
            ' Clearing fail still keeps them, as pass is on. Clearing pass too hides them.
            TextBoxAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
            ' The button, text box and label use one expression, so the three show or hide
            ' together in both handlers.
            LabelSequenceAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
        End If
    End Sub

    ''' <summary>
    ''' Mirrors CheckBoxAutoSaveFail_CheckedChanged. Both handlers must keep the same visibility
    ''' rule.
    ''' </summary>
    Private Sub CheckBoxAutoSavePass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoSavePass.CheckedChanged
        If is_activated = True Then
            ' Storing AutoSavePass first lets the lines below see the click just made. With the
            ' old value they would lag one click behind.
            AutoSavePass = CheckBoxAutoSavePass.Checked
            ButtonAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
            TextBoxAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
            LabelSequenceAutoSaveFileName.Visible = AutoSaveFail Or AutoSavePass
        End If
    End Sub

    ''' <summary>
    ''' Has no is_activated check. Choosing a file here updates AutoSaveFileName directly, whatever
    ''' the flag state.
    ''' </summary>
    Private Sub ButtonAutoSaveFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAutoSaveFileName.Click
        ' A new dialog is made on each click, so nothing carries over between clicks except the
        ' preset name taken from AutoSaveFileName.
        Dim SaveFileDialog1 As New SaveFileDialog
        ' The dialog opens on the current auto-save name. If that name is empty, it opens with no
        ' preset name.
        SaveFileDialog1.FileName = AutoSaveFileName
        SaveFileDialog1.Title = "Select Auto-Save Results File"
        ' A file that does not exist yet may be chosen. Only its folder has to exist, because
        ' CheckPathExists is True.
        SaveFileDialog1.CheckFileExists = False
        SaveFileDialog1.CheckPathExists = True
        ' With CreatePrompt False, the user is not asked whether to create a file that does not
        ' exist yet.
        SaveFileDialog1.CreatePrompt = False
        ' Choosing an existing file gives no overwrite warning.
        SaveFileDialog1.OverwritePrompt = False
        ' Cancel leaves both AutoSaveFileName and the text box as they were.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The name is stored here first because the TextChanged handler skips its write while
            ' is_activated is not True. This way the chosen name is kept in either case.
            AutoSaveFileName = SaveFileDialog1.FileName
            ' Setting Text raises TextChanged. When is_activated is True, that handler writes back
            ' the same name already stored above.
            TextBoxAutoSaveFileName.Text = SaveFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Typed names are stored without any check. A path that does not exist is accepted here.
    ''' </summary>
    Private Sub TextBoxAutoSaveFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAutoSaveFileName.TextChanged
        If is_activated = True Then
            ' Each keystroke stores the partial text. Typing a four-character name stores one,
            ' two, three and then four characters in turn, and only the last value stands.
            AutoSaveFileName = TextBoxAutoSaveFileName.Text
        End If
    End Sub

    ''' <summary>
    ''' The default-printer option shows only while fail or pass auto-print is on. Both handlers
    ''' rebuild it from the two stored flags.
    ''' </summary>
    Private Sub CheckBoxAutoPrintFail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoPrintFail.CheckedChanged
        If is_activated = True Then
            ' Stored before the visibility line, which reads the two stored flags rather than the
            ' boxes.
            AutoPrintFail = CheckBoxAutoPrintFail.Checked
            ' Hiding the checkbox leaves AutoPrintDefault at its last value.
            CheckBoxAutoPrintDefaultPrinter.Visible = AutoPrintFail Or AutoPrintPass
        End If
    End Sub

    Private Sub CheckBoxAutoPrintPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoPrintPass.CheckedChanged
        If is_activated = True Then
            ' Same order as the fail handler: the flag first, then the visibility line that reads
            ' it.
            AutoPrintPass = CheckBoxAutoPrintPass.Checked
            ' Clearing both auto-print flags hides the default-printer box. Ticking either one
            ' again shows it with the tick it had before it was hidden.
            CheckBoxAutoPrintDefaultPrinter.Visible = AutoPrintFail Or AutoPrintPass
        End If
    End Sub

    Private Sub CheckBoxAutoPrintDefaultPrinter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutoPrintDefaultPrinter.CheckedChanged
        If is_activated = True Then
            ' The fail and pass handlers set this box's visibility but not AutoPrintDefault, so
            ' the value changes here only.
            AutoPrintDefault = CheckBoxAutoPrintDefaultPrinter.Checked
        End If
    End Sub

    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected, and that value is stored as is.
    ''' </summary>
    Private Sub ComboBoxAutoPrintDetail_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAutoPrintDetail.SelectedIndexChanged
        ' The combo's item order must match the order of PrintDetailLevel's values. Picking the
        ' third item stores 2, the member whose value is 2.
        If is_activated = True Then
            ' Option Strict Off allows this implicit conversion from Integer to PrintDetailLevel.
            ' No range check is made against the enum.
            PrintResultsDetail = ComboBoxAutoPrintDetail.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' If the dialog is cancelled, nothing is printed and the print counters stay unchanged.
    ''' </summary>
    Private Sub ButtonSequencePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSequencePrint.Click
        ' A new PrintDialog is made on each click. Through the Document link, its printer choices
        ' come from and go back to PrintDocument1's PrinterSettings.
        Dim APD As New PrintDialog
        ' Linking the document lets the printer chosen in the dialog apply to PrintDocument1.
        APD.Document = PrintDocument1
        If APD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The print type and counters must be set before Print(), because Print() starts
            ' raising the PrintPage events at once.
            CurrentPrintType = PrintType.PrintTestSequence
            ' Pages count from 1, while steps and switch units count from 0.
            PresentPrintPage = 1
            ' These counters are set on each OK, so each print of the sequence starts from the
            ' same values whatever an earlier print left in them.
            PresentPrintStep = 0
            PresentPrintSwitchUnit = 0
            ' This is the job name shown in the print queue.
            PrintDocument1.DocumentName = "Test Sequence"
            ' Print raises BeginPrint, then PrintPage once per page while a handler sets
            ' HasMorePages to True, then EndPrint, all before it returns.
            PrintDocument1.Print()
        End If
    End Sub

End Class
