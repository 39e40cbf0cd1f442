Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "System configuration"

    ''' <summary>
    ''' Keeps what the page shows: the tester, the number and model of switch units, and the
    ''' interface of the switch unit that NumericUpDownSysConfigSwitchSelected shows.
    ''' </summary>
    Private Sub SysConfig_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSysConfigTesterModel.SelectedIndexChanged, RadioButtonSysConfigTesterGPIB.CheckedChanged, RadioButtonSysConfigTesterRS232.CheckedChanged, ComboBoxSysConfigTesterGPIBType.SelectedIndexChanged, NumericUpDownSysConfigTesterGPIBBoard.ValueChanged, NumericUpDownSysConfigTesterGPIBAddr.ValueChanged, ComboBoxSysConfigTesterRS232Port.SelectedIndexChanged, NumericUpDownSysConfigSwitchTotal.ValueChanged, ComboBoxSysConfigSwitchModel.SelectedIndexChanged, RadioButtonSysConfigSwitchGPIB.CheckedChanged, RadioButtonSysConfigSwitchRS232.CheckedChanged, ComboBoxSysConfigSwitchGPIBType.SelectedIndexChanged, NumericUpDownSysConfigSwitchGPIBBoard.ValueChanged, NumericUpDownSysConfigSwitchGPIBAddr.ValueChanged, ComboBoxSysConfigSwitchRS232Port.SelectedIndexChanged, ComboBoxSysConfigSwitchRS232Baud.SelectedIndexChanged
        ' Any of the handled controls stores the whole page, not just itself, so is_activated must
        ' be False whenever code sets them; otherwise each control ShowSysConfig sets would write
        ' the not-yet-updated others back over the stored fields.
        If is_activated = True Then
            TesterModel = CType(ComboBoxSysConfigTesterModel.SelectedIndex, Products)
            TesterInterface = If(RadioButtonSysConfigTesterRS232.Checked, UnitInterface.RS232, UnitInterface.GPIB)
            TesterGPIBControllerType = CType(ComboBoxSysConfigTesterGPIBType.SelectedIndex, GPIBControllerType)
            TesterGPIBBoard = CInt(NumericUpDownSysConfigTesterGPIBBoard.Value)
            TesterGPIBAddr = CInt(NumericUpDownSysConfigTesterGPIBAddr.Value)
            TesterRS232Port = ComboBoxSysConfigTesterRS232Port.SelectedIndex
            NumSwitches = CInt(NumericUpDownSysConfigSwitchTotal.Value)
            ' True only for combo item 1; ShowSysConfig maps back the same way, so item 0 is the
            ' other model.
            SwitchModel964 = ComboBoxSysConfigSwitchModel.SelectedIndex = 1
            ' The selector counts units from 1 and the per-unit arrays from 0, so showing unit 3
            ' writes index 2. Only that one unit's entries are written; the other units keep
            ' theirs.
            Dim unit As Integer = CInt(NumericUpDownSysConfigSwitchSelected.Value) - 1
            SwitchInterface(unit) = If(RadioButtonSysConfigSwitchRS232.Checked, UnitInterface.RS232, UnitInterface.GPIB)
            SwitchGPIBControllerType(unit) = CType(ComboBoxSysConfigSwitchGPIBType.SelectedIndex, GPIBControllerType)
            SwitchGPIBBoard(unit) = CInt(NumericUpDownSysConfigSwitchGPIBBoard.Value)
            SwitchGPIBAddr(unit) = CInt(NumericUpDownSysConfigSwitchGPIBAddr.Value)
            SwitchRS232Port(unit) = ComboBoxSysConfigSwitchRS232Port.SelectedIndex
            SwitchRS232Baud(unit) = CType(ComboBoxSysConfigSwitchRS232Baud.SelectedIndex, RS232Baud)
            LabelSysConfigChanged.Visible = True
            ' Shown again because a new interface choice changes which controls are visible and a
            ' new switch total changes the selector's range.
            ShowSysConfig()
        End If
    End Sub

    ''' <summary>
    ''' Choosing another unit only redisplays and stores nothing: if SysConfig_Changed handled this
    ''' control, it would copy the unit just left into the unit just chosen, since the controls
    ''' still show the old unit at that moment.
    ''' </summary>
    Private Sub NumericUpDownSysConfigSwitchSelected_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownSysConfigSwitchSelected.ValueChanged
        If is_activated = True Then ShowSysConfig()
    End Sub

    ''' <summary>
    ''' Shows the configuration on the page, only the chosen interface's controls, and the step
    ''' availability that follows from it on TEST SEQUENCE.
    ''' </summary>
    Private Sub ShowSysConfig()
        ' The previous state is restored at the end rather than set to True, so a call made while
        ' the flag is already False leaves it False.
        Dim wasactivated As Boolean = is_activated
        is_activated = False
        ComboBoxSysConfigTesterModel.SelectedIndex = TesterModel
        RadioButtonSysConfigTesterGPIB.Checked = TesterInterface = UnitInterface.GPIB
        RadioButtonSysConfigTesterRS232.Checked = TesterInterface = UnitInterface.RS232
        ComboBoxSysConfigTesterGPIBType.SelectedIndex = TesterGPIBControllerType
        NumericUpDownSysConfigTesterGPIBBoard.Value = TesterGPIBBoard
        NumericUpDownSysConfigTesterGPIBAddr.Value = TesterGPIBAddr
        ' A stored port index beyond the ports now listed shows no selection: with three port
        ' names, index 5 shows -1.
        ComboBoxSysConfigTesterRS232Port.SelectedIndex = If(TesterRS232Port < RS232PortNames.Length, TesterRS232Port, -1)
        For Each c As Control In New Control() {ComboBoxSysConfigTesterGPIBType, LabelSysConfigTesterGPIBType, NumericUpDownSysConfigTesterGPIBBoard, LabelSysConfigTesterGPIBBoard, NumericUpDownSysConfigTesterGPIBAddr, LabelSysConfigTesterGPIBAddr}
            c.Visible = TesterInterface = UnitInterface.GPIB
        Next
        For Each c As Control In New Control() {ComboBoxSysConfigTesterRS232Port, NumericUpDownConfigTesterRS232Delay, LabelSysConfigTesterRS232Delay, LabelSysConfigTesterRS232DelayUnits}
            c.Visible = TesterInterface = UnitInterface.RS232
        Next
        NumericUpDownSysConfigSwitchTotal.Value = NumSwitches
        ComboBoxSysConfigSwitchModel.SelectedIndex = If(SwitchModel964, 1, 0)
        ' Setting Maximum below the current Value makes the NumericUpDown lower its Value, so this
        ' must come before unit is read. Dropping the total from 4 to 2 while unit 4 is shown
        ' moves the selector to 2, and unit becomes 1. A maximum of at least 1 keeps index 0
        ' readable when there are no switches.
        NumericUpDownSysConfigSwitchSelected.Maximum = Math.Max(NumSwitches, 1)
        ' The other selector gets the same range, so both follow NumSwitches.
        NumericUpDownSwitchSelectedNum.Maximum = Math.Max(NumSwitches, 1)
        ' With no units the per-unit settings are hidden, though index 0 is still loaded into them
        ' below.
        GroupBoxSysConfigSwitchInterface.Visible = NumSwitches > 0
        Dim unit As Integer = CInt(NumericUpDownSysConfigSwitchSelected.Value) - 1
        RadioButtonSysConfigSwitchGPIB.Checked = SwitchInterface(unit) = UnitInterface.GPIB
        RadioButtonSysConfigSwitchRS232.Checked = SwitchInterface(unit) = UnitInterface.RS232
        ComboBoxSysConfigSwitchGPIBType.SelectedIndex = SwitchGPIBControllerType(unit)
        NumericUpDownSysConfigSwitchGPIBBoard.Value = SwitchGPIBBoard(unit)
        NumericUpDownSysConfigSwitchGPIBAddr.Value = SwitchGPIBAddr(unit)
        ComboBoxSysConfigSwitchRS232Port.SelectedIndex = If(SwitchRS232Port(unit) < RS232PortNames.Length, SwitchRS232Port(unit), -1)
        ComboBoxSysConfigSwitchRS232Baud.SelectedIndex = SwitchRS232Baud(unit)
        For Each c As Control In New Control() {ComboBoxSysConfigSwitchGPIBType, LabelSysConfigSwitchGPIBType, NumericUpDownSysConfigSwitchGPIBBoard, LabelSysConfigSwitchGPIBBoard, NumericUpDownSysConfigSwitchGPIBAddr, LabelSysConfigSwitchGPIBAddr}
            c.Visible = SwitchInterface(unit) = UnitInterface.GPIB
        Next
        ComboBoxSysConfigSwitchRS232Port.Visible = SwitchInterface(unit) = UnitInterface.RS232
        ComboBoxSysConfigSwitchRS232Baud.Visible = SwitchInterface(unit) = UnitInterface.RS232
        ' This runs before the flag is restored, so it too runs with is_activated False.
        ShowStepAvailability()
        is_activated = wasactivated
    End Sub

    Private Sub ButtonSysConfigLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSysConfigLoad.Click
        ' Clicks are ignored while is_activated is False, and nothing is loaded when AskFileName
        ' returns an empty name.
        If is_activated = True Then
            Dim filename As String = AskFileName(New OpenFileDialog, "Load System Configuration", My.Settings.SysConfigFileName)
            If filename <> "" Then LoadSysConfigFile(filename)
        End If
    End Sub

    Private Sub ButtonSysConfigSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSysConfigSave.Click
        If is_activated = True Then
            Dim filename As String = AskFileName(New SaveFileDialog, "Save System Configuration", My.Settings.SysConfigFileName)
            If filename <> "" Then SaveSysConfigFile(filename)
        End If
    End Sub

    ''' <summary>
    ''' A TESTER line, a SWITCHES line and a SWITCH line for each of the maxnumswitches units.
    ''' </summary>
    Private Sub SaveSysConfigFile(ByVal filename As String)
        Using writer As New StreamWriter(filename)
            ' Enums are written as their integer values, in the order LoadSysConfigFile reads them
            ' back. For example, a v61 tester on GPIB with an NI controller, board 0, address 8
            ' and port 0 gives TESTER,2,0,0,0,8,0.
            writer.WriteLine("TESTER," & CInt(TesterModel) & "," & CInt(TesterInterface) & "," & CInt(TesterGPIBControllerType) & "," & TesterGPIBBoard & "," & TesterGPIBAddr & "," & TesterRS232Port)
            ' A Boolean joined to a string gives True or False, which CBool reads back on load.
            writer.WriteLine("SWITCHES," & NumSwitches & "," & SwitchModel964)
            ' All maxnumswitches units are written, not only the first NumSwitches, so the
            ' settings of units beyond the current total survive a save and load.
            For unit As Integer = 0 To maxnumswitches - 1
                writer.WriteLine("SWITCH," & unit & "," & CInt(SwitchInterface(unit)) & "," & CInt(SwitchGPIBControllerType(unit)) & "," & SwitchGPIBBoard(unit) & "," & SwitchGPIBAddr(unit) & "," & SwitchRS232Port(unit) & "," & CInt(SwitchRS232Baud(unit)))
            Next
        End Using
        ' This is remembered as the name the next Load or Save dialog starts from; hiding the
        ' label marks the page as matching the file.
        My.Settings.SysConfigFileName = filename
        LabelSysConfigChanged.Visible = False
    End Sub

    Private Sub LoadSysConfigFile(ByVal filename As String)
        ' Records are applied in file order, keyed by their first field. A kind not listed is
        ' skipped, and a repeated kind or unit number overwrites the earlier one. CType of a
        ' numeric string to an enum goes through its integer value, so a TESTER field 1 of 2
        ' becomes v61.
        For Each f As String() In ReadCommaFile(filename)
            Select Case f(0)
                Case "TESTER"
                    TesterModel = CType(f(1), Products)
                    TesterInterface = CType(f(2), UnitInterface)
                    TesterGPIBControllerType = CType(f(3), GPIBControllerType)
                    TesterGPIBBoard = CInt(f(4))
                    TesterGPIBAddr = CInt(f(5))
                    TesterRS232Port = CInt(f(6))
                Case "SWITCHES"
                    NumSwitches = CInt(f(1))
                    SwitchModel964 = CBool(f(2))
                Case "SWITCH"
                    ' The unit number from the file indexes the arrays directly, with 0 as the
                    ' first unit, as SaveSysConfigFile writes it.
                    Dim unit As Integer = CInt(f(1))
                    SwitchInterface(unit) = CType(f(2), UnitInterface)
                    SwitchGPIBControllerType(unit) = CType(f(3), GPIBControllerType)
                    SwitchGPIBBoard(unit) = CInt(f(4))
                    SwitchGPIBAddr(unit) = CInt(f(5))
                    SwitchRS232Port(unit) = CInt(f(6))
                    SwitchRS232Baud(unit) = CType(f(7), RS232Baud)
            End Select
        Next
        My.Settings.SysConfigFileName = filename
        ' The fields are set directly, so nothing shows until this redraw; the change events it
        ' raises find is_activated False and store nothing.
        ShowSysConfig()
        LabelSysConfigChanged.Visible = False
    End Sub

#End Region

End Class
