Imports System.Drawing
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Printing"

    Private Sub ButtonUserListPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserListPrint.Click
        ' Passing True always shows the print dialog. Only auto-print after a run can send
        ' straight to the default printer.
        PrintReport(PrintType.PrintUserList, "User List", True)
    End Sub

    Private Sub ButtonSysConfigPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSysConfigPrint.Click
        PrintReport(PrintType.PrintSysConfig, "System Configuration", True)
    End Sub

    Private Sub ButtonRunPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRunPrint.Click
        ' TestDate stays DateTime.MinValue until StartRun has opened the devices, so printing is
        ' refused before any run has started and while one is in progress.
        If TestDate = DateTime.MinValue Or SequenceRunState <> SequenceRunStates.Idle Then
            MessageBox.Show("A test report can only be printed after the test sequence has been completed")
        Else
            PrintReport(PrintType.PrintTestResults, "Test Results", True)
        End If
    End Sub

    ''' <summary>
    ''' Prints a document as ButtonSequencePrint_Click does: through the print dialog, or straight
    ''' to the default printer.
    ''' </summary>
    Private Sub PrintReport(ByVal printtype As PrintType, ByVal documentname As String, ByVal askprinter As Boolean)
        ' Cancelling the dialog returns before any print state is touched, so nothing prints and
        ' the page counters keep their old values.
        If askprinter Then
            Dim APD As New PrintDialog
            APD.Document = PrintDocument1
            If APD.ShowDialog <> Windows.Forms.DialogResult.OK Then Return
        Else
            ' A new PrinterSettings names the system's default printer, replacing whatever printer
            ' an earlier dialog chose.
            PrintDocument1.PrinterSettings = New PrinterSettings
        End If
        ' These must be reset before Print, because the PrintPage handler reads them to know which
        ' group the first page starts with; PresentPrintPage is the number shown in each page
        ' heading.
        CurrentPrintType = printtype
        PresentPrintPage = 1
        PresentPrintStep = 0
        PresentPrintSwitchUnit = 0
        PrintDocument1.DocumentName = documentname
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' Prints the document that CurrentPrintType names, a page at a time. Its lines come in groups
    ''' (a step, or a switch unit of a step) that a page does not split; PresentPrintStep and
    ''' PresentPrintSwitchUnit name the group that the next page starts with.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The whole document is rebuilt for every page, and then only the groups from the saved
        ' position on are drawn.
        Dim lines As New List(Of String)
        Dim groups As New List(Of Integer)
        ReportLines(lines, groups)
        ' Mono prints a page unit as a point, not as the hundredth of an inch that the page's
        ' bounds are given in, so that lines would fall off the page's edges.
        If Environment.OSVersion.Platform = PlatformID.Unix Then e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        Dim font As New Font(FontFamily.GenericMonospace, 9)
        ' A line too wide for the page goes on over the next lines of its group, indented, broken
        ' at a space where it has one.
        Dim width As Integer = CInt(Int(e.MarginBounds.Width * 100 / e.Graphics.MeasureString(New String("0"c, 100), font).Width))
        Dim k As Integer = 0
        Do While k < lines.Count
            If lines(k).Length > width Then
                ' LastIndexOf searches back from index width, so the break falls at the last space
                ' that keeps the first part within width characters. A cut of 4 or less (no space,
                ' or only the indent) cuts hard at width.
                Dim cut As Integer = lines(k).LastIndexOf(" "c, width)
                If cut <= 4 Then cut = width
                ' The continuation keeps its line's group, so both halves stay on one page. The
                ' loop reaches it next, so it is wrapped again if it is still too wide.
                lines.Insert(k + 1, "    " & lines(k).Substring(cut).TrimStart())
                groups.Insert(k + 1, groups(k))
                lines(k) = lines(k).Substring(0, cut).TrimEnd()
            End If
            k += 1
        Loop
        Dim lineheight As Single = font.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top
        e.Graphics.DrawString(PrintDocument1.DocumentName & "    Page " & PresentPrintPage, font, Brushes.Black, e.MarginBounds.Left, y)
        y += 2 * lineheight
        ' Step and switch unit are packed into one group number. With maxnumswitches = 4, step 3's
        ' unit at index 1 is group 3*5+2 = 17, and a page starting there was saved as
        ' PresentPrintStep 3 and PresentPrintSwitchUnit 2.
        Dim first As Integer = PresentPrintStep * (maxnumswitches + 1) + PresentPrintSwitchUnit
        ' The page starts at the first line whose group is at or after the saved position. If
        ' there is none, i becomes the line count and only the heading is drawn, which ends the
        ' document.
        Dim i As Integer = groups.FindIndex(Function(g) g >= first)
        If i < 0 Then i = lines.Count
        Do While i < lines.Count
            Dim groupend As Integer = i
            ' Finds where the present group ends. A group's lines are consecutive because
            ' ReportLines adds groups in rising order and wrapped continuations are inserted
            ' beside their own line.
            Do While groupend < lines.Count AndAlso groups(groupend) = groups(i)
                groupend += 1
            Loop
            ' A group that does not fit moves to the next page, except the page's first group.
            ' That one is drawn even if it overruns the bottom margin, so every page makes
            ' progress.
            If y + (groupend - i) * lineheight > e.MarginBounds.Bottom And groups(i) > first Then Exit Do
            For line As Integer = i To groupend - 1
                e.Graphics.DrawString(lines(line), font, Brushes.Black, e.MarginBounds.Left, y)
                y += lineheight
            Next
            i = groupend
        Loop
        ' The next page starts with the first group not drawn; its number is split back into step
        ' and switch unit for the next PrintPage call.
        e.HasMorePages = i < lines.Count
        If e.HasMorePages Then
            PresentPrintPage += 1
            PresentPrintStep = groups(i) \ (maxnumswitches + 1)
            PresentPrintSwitchUnit = groups(i) Mod (maxnumswitches + 1)
        End If
    End Sub

    ''' <summary>
    ''' The lines of the document that CurrentPrintType names, each with its group: step (or entry)
    ''' times (maxnumswitches + 1), plus 1 + the switch unit for a switch unit's lines.
    ''' </summary>
    Private Sub ReportLines(ByVal lines As List(Of String), ByVal groups As List(Of Integer))
        ' add takes a step or entry number and stores it times (maxnumswitches + 1), which is the
        ' group of a step's own lines. Switch-unit lines are added directly with their unit's
        ' offset.
        Dim add = Sub(group As Integer, text As String)
                      lines.Add(text)
                      groups.Add(group * (maxnumswitches + 1))
                  End Sub
        Select Case CurrentPrintType
            Case PrintType.PrintUserList
                add(0, "User list file: " & My.Settings.UserListFileName)
                add(0, "")
                ' Entry i is group i + 1, so group 0 stays for the heading. Blank user names are
                ' skipped, and the access level is shown as the level combo box's item at that
                ' index.
                For i As Integer = 0 To userlistlength - 1
                    If UserList(i).username <> "" Then add(i + 1, UserList(i).username.PadRight(usernamelength + 2) & ComboBoxUserListLevel1.Items(UserList(i).useraccess).ToString())
                Next
            Case PrintType.PrintSysConfig
                add(0, "System configuration file: " & My.Settings.SysConfigFileName)
                add(0, "")
                add(0, "Tester model " & TesterModelStrings(TesterModel) & ", " & InterfaceText(TesterInterface, TesterGPIBControllerType, TesterGPIBBoard, TesterGPIBAddr, TesterRS232Port) & If(TesterInterface = UnitInterface.RS232, ", delay " & My.Settings.SysConfigRS232Delay & " ms", ""))
                add(0, "Switch matrix units: " & NumSwitches & ", model " & If(SwitchModel964, "964", "948"))
                ' Each switch unit is its own group, numbered unit + 1 under step 0.
                For unit As Integer = 0 To NumSwitches - 1
                    add(unit + 1, "  Unit " & unit + 1 & ": " & InterfaceText(SwitchInterface(unit), SwitchGPIBControllerType(unit), SwitchGPIBBoard(unit), SwitchGPIBAddr(unit), SwitchRS232Port(unit)) & If(SwitchInterface(unit) = UnitInterface.RS232, ", " & ComboBoxSysConfigSwitchRS232Baud.Items(SwitchRS232Baud(unit)).ToString(), ""))
                Next
            Case PrintType.PrintTestSequence
                add(0, "Test sequence file: " & My.Settings.TestSequenceFile)
                add(0, "DUT model #: " & DUTModelString & If(RequireSerialNum, ", serial # required", ""))
                add(0, "Auto-save: " & If(AutoSaveFail, "on FAIL ", "") & If(AutoSavePass, "on PASS ", "") & AutoSaveFileName)
                add(0, "Auto-print: " & If(AutoPrintFail, "on FAIL ", "") & If(AutoPrintPass, "on PASS ", "") & If(AutoPrintDefault, "to the default printer ", "") & ComboBoxAutoPrintDetail.Text)
                add(0, "Arcing " & If(NoFailARC, "does not FAIL a step", "FAILs a step") & ";  " & MaxStepNum & " steps")
                ' The blank line and the settings line share step n's group, so the blank
                ' separator is never left alone at the foot of a page.
                For n As Integer = 1 To MaxStepNum
                    add(n, "")
                    add(n, "Step " & n & ": " & StepSettingsText(n))
                    If StepType(n) = TestStepType.Switch Then
                        For unit As Integer = 0 To NumSwitches - 1
                            Dim states As String = ""
                            ' The report always lists 64 switches per unit, as eight blocks of
                            ' eight 0/1 digits separated by spaces, whatever the switch model.
                            For switchnum As Integer = 0 To 63
                                states &= If(switchnum Mod 8 = 0, " ", "") & If(SwitchEngaged(n, unit, switchnum), "1", "0")
                            Next
                            lines.Add("  Unit " & unit + 1 & " switches 1-64:" & states)
                            ' Each unit's line is its own group after its step's group, so a page
                            ' may break between the units of one step.
                            groups.Add(n * (maxnumswitches + 1) + unit + 1)
                        Next
                    End If
                Next
            Case PrintType.PrintTestResults
                add(0, "Test date: " & TestDate.ToString("yyyy-MM-dd HH:mm:ss") & "    Sequence: " & My.Settings.TestSequenceFile)
                If DUTModelString <> "" Then add(0, "DUT model #: " & DUTModelString)
                If Trim(TextBoxRunDUTSerial.Text) <> "" Then add(0, "DUT serial #: " & Trim(TextBoxRunDUTSerial.Text))
                add(0, "Result: " & If(OverallTestStatus = StatusPass, "PASS", "FAIL"))
                ' Brief detail prints only the heading lines. Any other level adds a line per
                ' step, and Full also adds each step's settings under it.
                If PrintResultsDetail <> PrintDetailLevel.Brief Then
                    For n As Integer = 1 To MaxStepNum
                        Dim result As TestResult = TestResults(n)
                        Dim text As String = "Step " & n & " " & StepTypeNames(StepType(n)) & ": " & If(result.Attempted, result.Status, "NOT ATTEMPTED")
                        ' Level and measurement are shown only for attempted steps of a measuring
                        ' type, DCW through CONT in StepTypeNames order.
                        If result.Attempted And StepType(n) <= TestStepType.LoOhms Then text &= ", level " & result.TestLevel & " " & StepLevelUnits(StepType(n)) & ", measured " & result.Measurement & " " & StepMeasurementUnits(StepType(n))
                        add(n, text)
                        If PrintResultsDetail = PrintDetailLevel.Full Then add(n, "    " & StepSettingsText(n))
                    Next
                End If
        End Select
    End Sub

    Private Function InterfaceText(ByVal iface As UnitInterface, ByVal controller As GPIBControllerType, ByVal board As Integer, ByVal addr As Integer, ByVal port As Integer) As String
        ' A port index outside RS232PortNames prints as (no port) rather than failing. GPIB units
        ' show their controller type, board and address.
        If iface = UnitInterface.RS232 Then Return "RS232 " & If(port >= 0 And port < RS232PortNames.Length, RS232PortNames(port), "(no port)")
        Return "GPIB " & controller.ToString() & " controller " & board & " address " & addr
    End Function

    ''' <summary>
    ''' A step's type and settings in words.
    ''' </summary>
    Private Function StepSettingsText(ByVal n As Integer) As String
        ' Settings chosen from combo boxes (ACW frequency, DCIR level and end condition) are
        ' stored as item indexes and printed as the items' text.
        Select Case StepType(n)
            Case TestStepType.DCW
                With DCWSteps(n)
                    Return "DCW " & .Level & " V, ramp " & .RampTime & " s (" & .RampRate & " V/s), dwell " & .DwellTime & " s, leakage " & .MinLeakage & " to " & .MaxLeakage & " mA" & If(.ArcDetect, ", arc " & .ArcCurrent & " mA", "") & If(.ContinueOnFail, ", continue on failure", "")
                End With
            Case TestStepType.ACW
                With ACWSteps(n)
                    Return "ACW " & .Level & " V " & ComboBoxACWFrequency.Items(.Frequency).ToString() & ", ramp " & .RampTime & " s (" & .RampRate & " V/s), dwell " & .DwellTime & " s, leakage " & .MinLeakage & " to " & .MaxLeakage & " mA" & If(.ArcDetect, ", arc " & .ArcCurrent & " mA", "") & If(.ContinueOnFail, ", continue on failure", "")
                End With
            Case TestStepType.DCIR
                With DCIRSteps(n)
                    Return "DCIR " & ComboBoxDCIRLevel.Items(.Level).ToString() & ", end on " & ComboBoxDCIREndTest.Items(.EndTest).ToString() & ", test time " & .DwellTime & " s, leakage " & .MinLeakage & " to " & If(.NoMaxLeakage, "no max", .MaxLeakage & " Mohm") & If(.ContinueOnFail, ", continue on failure", "")
                End With
            Case TestStepType.GB
                With GBSteps(n)
                    Return "GB " & .Level & " A, test time " & .DwellTime & " s, load " & .MinLoad & " to " & .MaxLoad & " mohm" & If(.ContinueOnFail, ", continue on failure", "")
                End With
            Case TestStepType.LoOhms
                With LoOhmsSteps(n)
                    Return "CONT load " & .MinLimit & " to " & .MaxLimit & " ohm, test time " & .TestTime & " s" & If(.ContinueOnFail, ", continue on failure", "")
                End With
            Case TestStepType.Switch
                Return "SWITCH pre-switch delay " & SwitchSteps(n).PreDelay & " s, post-switch delay " & SwitchSteps(n).PostDelay & " s"
            Case TestStepType.Pause
                Return "PAUSE " & PauseSteps(n) & " s"
            ' Any type not matched above is printed as a HOLD. Trim removes only the outer spaces,
            ' so empty middle message lines leave runs of spaces.
            Case Else
                With HoldSteps(n)
                    Return "HOLD timeout " & .Timeout & " s, message: " & Trim(Join({.MessageLine1, .MessageLine2, .MessageLine3, .MessageLine4, .MessageLine5}, " "))
                End With
        End Select
    End Function

#End Region

End Class
