Imports System.IO.Ports
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Running a test sequence"

    ''' <summary>
    ''' The name of each step type in results, reports and on the run page, in TestStepType order.
    ''' </summary>
    Private ReadOnly StepTypeNames() As String = {"DCW", "ACW", "DCIR", "GB", "CONT", "SWITCH", "PAUSE", "HOLD"}
    ''' <summary>
    ''' Units by step type, indexed like StepTypeNames; blank for types that have no level or
    ''' measurement.
    ''' </summary>
    Private ReadOnly StepLevelUnits() As String = {"V", "V", "V", "A", "", "", "", ""}
    Private ReadOnly StepMeasurementUnits() As String = {"mA", "mA", "Mohm", "mohm", "ohm", "", "", ""}
    ''' <summary>
    ''' These are the values OverallTestStatus takes. A run starts at StatusPass, and any failing
    ''' step sets StatusFail for the rest of that run.
    ''' </summary>
    Private Const StatusPass As Integer = 1
    Private Const StatusFail As Integer = 2

    Private Sub TextBoxRunDUTSerial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRunDUTSerial.TextChanged
        ' A serial of only spaces does not count as entered.
        EnteredSerialNum = Trim(TextBoxRunDUTSerial.Text) <> ""
    End Sub

    ''' <summary>
    ''' The two ways of running continuously exclude each other.
    ''' </summary>
    Private Sub CheckBoxContinuousRunFail_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxContinuousRunFail.CheckedChanged, CheckBoxContinuousRun.CheckedChanged
        If CType(sender, CheckBox).Checked Then
            ' Checking one box unchecks the other. That uncheck re-enters this handler, which does
            ' nothing for an unchecked sender.
            CheckBoxContinuousRun.Checked = sender Is CheckBoxContinuousRun
            CheckBoxContinuousRunFail.Checked = sender Is CheckBoxContinuousRunFail
        End If
    End Sub

    ''' <summary>
    ''' RUN starts the sequence, ABORT stops it.
    ''' </summary>
    Private Sub ButtonRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRun.Click
        ' While a run is in progress the same button aborts. The tester is told to stop only if it
        ' is running a step, and EndStep records ABORT and ends the run without a continuous
        ' restart.
        If SequenceRunState <> SequenceRunStates.Idle Then
            If SequenceRunState = SequenceRunStates.TesterRunning Then TesterQuery("ABORT")
            EndStep(False, 0, 0, "ABORT")
        ElseIf LoggedOnUser.username = "" Then
            MessageBox.Show("No user is logged in")
        ElseIf MaxStepNum = 0 Then
            MessageBox.Show("The test sequence has no step")
        ElseIf RequireSerialNum And Not EnteredSerialNum Then
            MessageBox.Show("Enter the DUT serial # before running this test sequence")
        ElseIf RegistrationExpired And Not ProductRegistered(ActualProductModel) Then
            MessageBox.Show("The grace period has expired: register the software to run test sequences")
        Else
            StartRun()
        End If
    End Sub

    ''' <summary>
    ''' Opens the devices, reads the tester's identity and starts RunTimer on the first step.
    ''' </summary>
    Private Sub StartRun()
        ' A new array drops the previous run's results. Steps are indexed from 1.
        ReDim TestResults(maxnumteststeps)
        TextBoxRunStatus.Text = ""
        LabelRunPassFail.Visible = False
        OverallProgressBarRun.Maximum = MaxStepNum
        OverallProgressBarRun.Value = 0
        Try
            OpenDevices()
            If TesterModel <> Products.None Then
                ' The *IDN? reply must be a Products name. Any other reply makes Enum.Parse throw,
                ' and the start fails in the catch below.
                ActualProductModel = [Enum].Parse(GetType(Products), TesterQuery("*IDN?"))
                ' Products.Any accepts whatever model answers. With TesterModel None no tester is
                ' configured, and no identity is asked.
                If TesterModel <> Products.Any And ActualProductModel <> TesterModel Then
                    Throw New Exception("the tester is a " & TesterModelStrings(ActualProductModel) & ", not the configured " & TesterModelStrings(TesterModel))
                End If
            End If
        Catch ex As Exception
            ' Devices opened before the failure are closed again, and the run state stays Idle.
            CloseDevices()
            MessageBox.Show("The test sequence cannot run: " & ex.Message)
            Return
        End Try
        ' TestDate is set only after the devices opened, which is how the print and save buttons
        ' tell that a run has begun.
        TestDate = Now
        OverallTestStatus = StatusPass
        SequenceRunStep = 1
        SequenceRunState = SequenceRunStates.StartStep
        ButtonRun.Text = "ABORT"
        ' RunTimer does the rest of the run, one state step per tick.
        RunTimer.Start()
    End Sub

    ''' <summary>
    ''' Each tick does one short piece of the present step and returns, so that the form stays live.
    ''' </summary>
    Private Sub RunTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunTimer.Tick
        Dim n As Integer = SequenceRunStep
        Try
            Select Case SequenceRunState
                Case SequenceRunStates.StartStep
                    ' Each step gets its own stopwatch, which times its waits and the switch
                    ' post-delay.
                    StepTimer = Stopwatch.StartNew()
                    TestResults(n).Attempted = True
                    StepProgressBarRun.Value = 0
                    TextBoxRunActivity.Text = "Step " & n & " " & StepTypeNames(StepType(n))
                    Select Case StepType(n)
                        Case TestStepType.Pause
                            SequenceRunState = SequenceRunStates.Pausing
                        Case TestStepType.Switch
                            SequenceRunState = SequenceRunStates.SwitchPreDelay
                        Case TestStepType.Hold
                            With HoldSteps(n)
                                TextBoxRunActivity.Text = Trim(Join({.MessageLine1, .MessageLine2, .MessageLine3, .MessageLine4, .MessageLine5}, " "))
                            End With
                            ButtonRunContinue.Enabled = True
                            SequenceRunState = SequenceRunStates.Holding
                        Case Else
                            ' Measuring steps send their settings first. The tester must answer OK
                            ' before START is sent; otherwise the step ends as ERROR with the
                            ' reply.
                            Dim reply As String = TesterQuery(TesterStepCommand(n))
                            If reply <> "OK" Then
                                EndStep(False, 0, 0, "ERROR " & reply)
                            Else
                                TesterQuery("START")
                                SequenceRunState = SequenceRunStates.TesterRunning
                            End If
                    End Select
                Case SequenceRunStates.TesterRunning
                    Dim reply As String = TesterQuery("STATUS?")
                    If reply = "DONE" Then
                        ' status, level reached, measurement, arc detected
                        Dim result() As String = TesterQuery("RESULT?").Split(","c)
                        ' An arc fails the step unless the sequence says arcing does not fail, and
                        ' the step's status then becomes ARC. Example: PASS,1500,0.8,1 with arcing
                        ' set to fail gives EndStep(False, 1500, 0.8, ARC).
                        Dim arcfail As Boolean = result(3) = "1" And Not NoFailARC
                        EndStep(result(0) = "PASS" And Not arcfail, CSng(result(1)), CSng(result(2)), If(arcfail, "ARC", result(0)))
                    Else
                        ' Any reply other than DONE must carry the progress percent as its second
                        ' space-separated word.
                        StepProgressBarRun.Value = CInt(reply.Split(" "c)(1))
                        TextBoxRunActivity.Text = "Step " & n & " " & StepTypeNames(StepType(n)) & ": " & reply
                    End If
                Case SequenceRunStates.Pausing
                    If StepWaited(PauseSteps(n)) Then EndStep(True, 0, 0, "PASS")
                Case SequenceRunStates.SwitchPreDelay
                    If StepWaited(SwitchSteps(n).PreDelay) Then
                        For unit As Integer = 0 To NumSwitches - 1
                            Dim states As New StringBuilder("SW ")
                            ' Each unit gets SW followed by one 0/1 digit per switch: 64 digits
                            ' for the 964 model and 48 otherwise.
                            For switchnum As Integer = 0 To If(SwitchModel964, 63, 47)
                                states.Append(If(SwitchEngaged(n, unit, switchnum), "1", "0"))
                            Next
                            Dim reply As String = SwitchQuery(unit, states.ToString())
                            If reply <> "OK" Then
                                ' The first unit that does not answer OK ends the step, and the
                                ' Return leaves the remaining units unsent.
                                EndStep(False, 0, 0, "ERROR " & reply)
                                Return
                            End If
                        Next
                        ' The post-delay is timed from this point on the step's own stopwatch,
                        ' because the pre-delay and the sends have already used part of its time.
                        TimeStartedPostDelay = StepTimer.ElapsedMilliseconds
                        SequenceRunState = SequenceRunStates.SwitchPostDelay
                    End If
                Case SequenceRunStates.SwitchPostDelay
                    ' PostDelay is in seconds and the stopwatch in milliseconds. Example: a 0.5 s
                    ' post-delay ends 500 ms after the switches were sent.
                    If StepTimer.ElapsedMilliseconds - TimeStartedPostDelay >= SwitchSteps(n).PostDelay * 1000 Then EndStep(True, 0, 0, "PASS")
                Case SequenceRunStates.Holding
                    ' Not continued within its timeout, the hold fails the sequence.
                    If StepWaited(HoldSteps(n).Timeout) Then EndStep(False, 0, 0, "TIMEOUT")
                Case SequenceRunStates.HoldContinued
                    ' This state is set by the Continue button, so the hold passes on the next
                    ' tick.
                    EndStep(True, 0, 0, "PASS")
            End Select
        Catch ex As Exception
            ' A run that has ended (an auto-save or auto-print that failed) keeps its results.
            If SequenceRunState <> SequenceRunStates.Idle Then EndStep(False, 0, 0, "ERROR")
            MessageBox.Show("The test sequence stopped: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows how much of a wait has passed, and whether all of it has.
    ''' </summary>
    Private Function StepWaited(ByVal seconds As Single) As Boolean
        ' Shows the percent of the wait that has passed, capped at 100. A wait of zero or less
        ' shows 100 and is over at once. Example: 1 s into a 2.5 s pause shows 40.
        StepProgressBarRun.Value = If(seconds > 0, Math.Min(100, CInt(StepTimer.Elapsed.TotalSeconds * 100 / seconds)), 100)
        Return StepTimer.Elapsed.TotalSeconds >= seconds
    End Function

    Private Sub ButtonRunContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRunContinue.Click
        ' Only a hold in progress can be continued; clicks at other times do nothing.
        If SequenceRunState = SequenceRunStates.Holding Then SequenceRunState = SequenceRunStates.HoldContinued
    End Sub

    ''' <summary>
    ''' The tester's command for a step: its type and settings.
    ''' </summary>
    Private Function TesterStepCommand(ByVal n As Integer) As String
        Select Case StepType(n)
            Case TestStepType.DCW
                With DCWSteps(n)
                    ' Arc detection is sent as 1 or 0, and the arc current is always sent.
                    Return "DCW " & .Level & "," & .RampTime & "," & .DwellTime & "," & .MinLeakage & "," & .MaxLeakage & "," & If(.ArcDetect, 1, 0) & "," & .ArcCurrent
                End With
            Case TestStepType.ACW
                With ACWSteps(n)
                    Return "ACW " & .Level & "," & .RampTime & "," & .DwellTime & "," & .MinLeakage & "," & .MaxLeakage & "," & If(.ArcDetect, 1, 0) & "," & .ArcCurrent & "," & Val(ComboBoxACWFrequency.Items(.Frequency))
                End With
            Case TestStepType.DCIR
                With DCIRSteps(n)
                    ' The DCIR level goes as the number at the start of its combo item. No maximum
                    ' is sent as 0, and the end condition as the item's text.
                    Return "DCIR " & Val(ComboBoxDCIRLevel.Items(.Level)) & "," & .DwellTime & "," & .MinLeakage & "," & If(.NoMaxLeakage, 0, .MaxLeakage) & "," & ComboBoxDCIREndTest.Items(.EndTest)
                End With
            Case TestStepType.GB
                With GBSteps(n)
                    Return "GB " & .Level & "," & .DwellTime & "," & .MinLoad & "," & .MaxLoad
                End With
            ' Only called for measuring steps, so the remaining type is CONT.
            Case Else
                With LoOhmsSteps(n)
                    Return "CONT " & .MinLimit & "," & .MaxLimit & "," & .TestTime
                End With
        End Select
    End Function

    Private Function StepContinuesOnFail(ByVal n As Integer) As Boolean
        Select Case StepType(n)
            Case TestStepType.DCW
                Return DCWSteps(n).ContinueOnFail
            Case TestStepType.ACW
                Return ACWSteps(n).ContinueOnFail
            Case TestStepType.DCIR
                Return DCIRSteps(n).ContinueOnFail
            Case TestStepType.GB
                Return GBSteps(n).ContinueOnFail
            Case TestStepType.LoOhms
                Return LoOhmsSteps(n).ContinueOnFail
        End Select
        ' Non-measuring steps never continue after failing, so a timed-out HOLD ends the run.
        Return False
    End Function

    ''' <summary>
    ''' Keeps the present step's result and goes on to the next step, or ends the run after the last
    ''' step, after an ABORT, or after a failing step that does not continue the sequence.
    ''' </summary>
    Private Sub EndStep(ByVal passed As Boolean, ByVal level As Single, ByVal measurement As Single, ByVal status As String)
        Dim n As Integer = SequenceRunStep
        ' A new record replaces the one that StartStep marked as attempted.
        TestResults(n) = New TestResult With {.Attempted = True, .Passed = passed, .TestLevel = level, .Measurement = measurement, .Status = status}
        TextBoxRunStatus.AppendText("Step " & n & " " & StepTypeNames(StepType(n)) & ": " & status & If(StepType(n) <= TestStepType.LoOhms, "  " & level & " " & StepLevelUnits(StepType(n)) & "  " & measurement & " " & StepMeasurementUnits(StepType(n)), "") & vbCrLf)
        OverallProgressBarRun.Value = n
        StepProgressBarRun.Value = 100
        ButtonRunContinue.Enabled = False
        If Not passed Then OverallTestStatus = StatusFail
        ' The run ends on ABORT, on a failure that does not continue, or after the last step.
        ' Otherwise the next tick starts step n + 1.
        If status = "ABORT" Or (Not passed And Not StepContinuesOnFail(n)) Or n = MaxStepNum Then
            EndRun(status = "ABORT")
        Else
            SequenceRunStep = n + 1
            SequenceRunState = SequenceRunStates.StartStep
        End If
    End Sub

    Private Sub EndRun(ByVal aborted As Boolean)
        ' The timer stops first so that no tick runs against closed devices.
        RunTimer.Stop()
        SequenceRunState = SequenceRunStates.Idle
        CloseDevices()
        ButtonRun.Text = "RUN"
        TextBoxRunActivity.Text = "Sequence complete"
        LabelRunPassFail.Text = If(OverallTestStatus = StatusPass, "PASS", "FAIL")
        LabelRunPassFail.BackColor = If(OverallTestStatus = StatusPass, System.Drawing.Color.Lime, System.Drawing.Color.Red)
        LabelRunPassFail.Visible = True
        ' Auto-save and auto-print run after the state is Idle, so an exception they throw is not
        ' recorded as a step error by RunTimer_Tick's handler.
        AutoSaveAndPrintResults()
        ' Continuous Run restarts after every run. The fail variant restarts only while runs pass,
        ' so it stops on the first failure. An aborted run never restarts.
        If Not aborted And (CheckBoxContinuousRun.Checked Or (CheckBoxContinuousRunFail.Checked And OverallTestStatus = StatusPass)) Then StartRun()
    End Sub

#End Region

#Region "Talking to the tester and the switch matrix units"
    ' One place per device: each command is a line of text, and each gets a line in answer.

    Private Declare Function ibdev Lib "gpib-32.dll" (ByVal board As Integer, ByVal pad As Integer, ByVal sad As Integer, ByVal tmo As Integer, ByVal eot As Integer, ByVal eos As Integer) As Integer
    ''' <summary>
    ''' ibwrt writes and ibrd reads through a descriptor from ibdev, and ibonl with 0 takes the
    ''' device offline. These serve the non-NI controller type.
    ''' </summary>
    Private Declare Function ibwrt Lib "gpib-32.dll" (ByVal ud As Integer, ByVal buffer As String, ByVal count As Integer) As Integer
    Private Declare Function ibrd Lib "gpib-32.dll" (ByVal ud As Integer, ByVal buffer As StringBuilder, ByVal count As Integer) As Integer
    Private Declare Function ibonl Lib "gpib-32.dll" (ByVal ud As Integer, ByVal online As Integer) As Integer
    ''' <summary>
    ''' The bit tested in the status that ibwrt and ibrd return.
    ''' </summary>
    Private Const GPIBError As Integer = &H8000
    Private Const GPIBTimeout3s As Integer = 12
    ''' <summary>
    ''' Indexed by SwitchRS232Baud. The tester's port is always opened at 9600.
    ''' </summary>
    Private ReadOnly RS232BaudRates() As Integer = {9600, 19200, 57600, 115200}

    Private Sub OpenDevices()
        If TesterModel <> Products.None Then
            If TesterInterface = UnitInterface.RS232 Then
                ' Devices are opened again on every start. An error here propagates to StartRun,
                ' which closes whatever was already opened.
                TesterRS232 = OpenRS232(TesterRS232, TesterRS232Port, 9600)
            ElseIf TesterGPIBControllerType = GPIBControllerType.NI Then
                TesterGPIB = New NationalInstruments.NI4882.Device(TesterGPIBBoard, CByte(TesterGPIBAddr))
            Else
                TesterGPIBHandle = OpenGPIBHandle(TesterGPIBBoard, TesterGPIBAddr)
            End If
        End If
        For unit As Integer = 0 To NumSwitches - 1
            If SwitchInterface(unit) = UnitInterface.RS232 Then
                SwitchRS232(unit) = OpenRS232(SwitchRS232(unit), SwitchRS232Port(unit), RS232BaudRates(SwitchRS232Baud(unit)))
            ElseIf SwitchGPIBControllerType(unit) = GPIBControllerType.NI Then
                SwitchGPIB(unit) = New NationalInstruments.NI4882.Device(SwitchGPIBBoard(unit), CByte(SwitchGPIBAddr(unit)))
            Else
                SwitchGPIBHandle(unit) = OpenGPIBHandle(SwitchGPIBBoard(unit), SwitchGPIBAddr(unit))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes the port a device had before opening its configured one: a port is open in one
    ''' SerialPort only.
    ''' </summary>
    Private Function OpenRS232(ByVal oldport As SerialPort, ByVal portnum As Integer, ByVal baud As Integer) As SerialPort
        If oldport IsNot Nothing Then oldport.Close()
        ' A port index outside RS232PortNames means no port is configured.
        If portnum < 0 Or portnum >= RS232PortNames.Length Then Throw New Exception("no RS232 port is configured")
        Dim port As New SerialPort(RS232PortNames(portnum), baud)
        ' With 3-second timeouts, a device that does not answer makes ReadLine throw, which ends
        ' the step as ERROR.
        port.ReadTimeout = 3000
        port.WriteTimeout = 3000
        port.Open()
        Return port
    End Function

    Private Function OpenGPIBHandle(ByVal board As Integer, ByVal addr As Integer) As Integer
        ' A negative descriptor from ibdev means no device was found at that board and address.
        Dim handle As Integer = ibdev(board, addr, 0, GPIBTimeout3s, 1, 0)
        If handle < 0 Then Throw New Exception("no GPIB device at board " & board & " address " & addr)
        Return handle
    End Function

    Private Sub CloseDevices()
        If TesterRS232 IsNot Nothing Then TesterRS232.Close()
        If TesterGPIB IsNot Nothing Then TesterGPIB.Dispose()
        TesterGPIB = Nothing
        If TesterGPIBHandle > 0 Then ibonl(TesterGPIBHandle, 0)
        ' Handles are reset to 0 so that a second CloseDevices does not take them offline again.
        TesterGPIBHandle = 0
        ' The loop runs over maxnumswitches, not NumSwitches, so units left open under an earlier,
        ' larger configuration are closed too.
        For unit As Integer = 0 To maxnumswitches - 1
            If SwitchRS232(unit) IsNot Nothing Then SwitchRS232(unit).Close()
            If SwitchGPIB(unit) IsNot Nothing Then SwitchGPIB(unit).Dispose()
            SwitchGPIB(unit) = Nothing
            If SwitchGPIBHandle(unit) > 0 Then ibonl(SwitchGPIBHandle(unit), 0)
            SwitchGPIBHandle(unit) = 0
        Next
    End Sub

    Private Function TesterQuery(ByVal command As String) As String
        If TesterInterface = UnitInterface.RS232 Then
            TesterRS232.WriteLine(command)
            ' The tester gets the configured delay between command and reply on RS232, while
            ' switch units are read at once.
            Threading.Thread.Sleep(My.Settings.SysConfigRS232Delay)
            ' Trim drops the carriage return and any spaces around the reply.
            Return TesterRS232.ReadLine().Trim()
        End If
        Return GPIBQuery(TesterGPIB, TesterGPIBHandle, command)
    End Function

    Private Function SwitchQuery(ByVal unit As Integer, ByVal command As String) As String
        If SwitchInterface(unit) = UnitInterface.RS232 Then
            SwitchRS232(unit).WriteLine(command)
            Return SwitchRS232(unit).ReadLine().Trim()
        End If
        Return GPIBQuery(SwitchGPIB(unit), SwitchGPIBHandle(unit), command)
    End Function

    ''' <summary>
    ''' A query through an NI device, or through a GPIB-32 handle for the OTHER adapter type.
    ''' </summary>
    Private Function GPIBQuery(ByVal device As NationalInstruments.NI4882.Device, ByVal handle As Integer, ByVal command As String) As String
        ' An NI device, when one was opened, is used in preference to the handle.
        If device IsNot Nothing Then
            device.Write(command & vbLf)
            Return device.ReadString().Trim()
        End If
        ' The count includes the appended line feed.
        If (ibwrt(handle, command & vbLf, command.Length + 1) And GPIBError) <> 0 Then Throw New Exception("GPIB write failed")
        Dim reply As New StringBuilder(256)
        If (ibrd(handle, reply, 256) And GPIBError) <> 0 Then Throw New Exception("the GPIB device does not answer")
        ' Reads at most 256 characters and keeps only the text before the first line feed.
        Return reply.ToString().Split(ChrW(10))(0).Trim()
    End Function

#End Region

End Class
