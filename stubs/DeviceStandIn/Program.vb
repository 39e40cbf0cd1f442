' STAND-IN for the electrical safety tester and the switch matrix units, which are devices and are
' not here. It is not the maker's code. It listens on the loopback address, one TCP port per device
' slot: port baseport + 32 * board + address for a GPIB device on board 0 or 1, and baseport + 64 + k
' for the serial device /dev/ttyUSB(40 + k) that stubs/devices.sh joins to it. Each slot answers, a
' line for a line, as a tester of the given model and as a switch matrix unit of the given model
' (948 or 964).
' The tester runs each step in real time (ramp, then dwell) and computes its readings from the
' simulated device under test in the DUT file, read again at every START.
'
'   mono DeviceStandIn.exe TESTERMODEL SWITCHMODEL DUTFILE [BASEPORT]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Private TesterModel As String
    Private SwitchModel As String
    Private DutFile As String
    ' Which tester model runs which step type, as in the program.
    Private ReadOnly ModelSteps As New Dictionary(Of String, String()) From {
        {"v4", {"DCW", "ACW"}}, {"v60", {"DCW", "ACW", "DCIR"}}, {"v61", {"DCW", "ACW", "DCIR", "GB"}},
        {"v63", {"DCW", "ACW", "DCIR", "GB", "CONT"}}}

    Private Class Slot
        Public Number As Integer
        Public StepType As String = ""
        Public Settings() As Double
        Public EndOn As String
        Public Started As Stopwatch
        Public TotalTime, Level, Measurement As Double
        Public Status As String
        Public Arc As Boolean
        Public Aborted As Boolean
        Public Switches As String = ""
    End Class

    Sub Main(ByVal args() As String)
        TesterModel = args(0)
        SwitchModel = args(1)
        DutFile = args(2)
        Dim baseport As Integer = If(args.Length > 3, CInt(args(3)), 5000)
        For number As Integer = 0 To 71
            Dim listener As New TcpListener(IPAddress.Loopback, baseport + number)
            listener.Start()
            Dim slot As New Slot With {.Number = number}
            Dim accepting As New Thread(Sub()
                                            Do
                                                Dim client As TcpClient = listener.AcceptTcpClient()
                                                Dim serving As New Thread(Sub() Serve(slot, client))
                                                serving.IsBackground = True
                                                serving.Start()
                                            Loop
                                        End Sub)
            accepting.IsBackground = True
            accepting.Start()
        Next
        Console.WriteLine("Tester " & TesterModel & " and switch units " & SwitchModel & " on ports " & baseport & " to " & baseport + 71)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private Sub Serve(ByVal slot As Slot, ByVal client As TcpClient)
        Using client
            Dim reader As New StreamReader(client.GetStream())
            Dim writer As New StreamWriter(client.GetStream()) With {.AutoFlush = True, .NewLine = vbLf}
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                line = line.Trim()
                If line = "" Then Continue Do
                Dim reply As String
                SyncLock slot
                    reply = Answer(slot, line)
                End SyncLock
                Console.WriteLine("slot " & slot.Number & ": " & line & " -> " & reply)
                writer.WriteLine(reply)
            Loop
        End Using
    End Sub

    Private Function Answer(ByVal slot As Slot, ByVal line As String) As String
        Dim command As String = line.Split(" "c)(0).ToUpperInvariant()
        Dim rest As String = line.Substring(command.Length).Trim()
        Select Case command
            Case "*IDN?"
                Return TesterModel
            Case "DCW", "ACW", "DCIR", "GB", "CONT"
                If Not ModelSteps.ContainsKey(TesterModel) OrElse Array.IndexOf(ModelSteps(TesterModel), command) < 0 Then
                    Return "ERR " & command & " is not available on a " & TesterModel
                End If
                Dim fields() As String = rest.Split(","c)
                slot.StepType = command
                slot.EndOn = fields(fields.Length - 1)
                slot.Settings = Array.ConvertAll(fields, Function(f) If(IsNumeric(f), CDbl(f), 0))
                slot.Started = Nothing
                Return "OK"
            Case "START"
                If slot.StepType = "" Then Return "ERR no step is set up"
                Measure(slot)
                slot.Started = Stopwatch.StartNew()
                Return "OK"
            Case "ABORT"
                slot.Aborted = True
                Return "OK"
            Case "STATUS?"
                If slot.Started Is Nothing Then Return "ERR no step is running"
                Dim elapsed As Double = slot.Started.Elapsed.TotalSeconds
                If slot.Aborted Or elapsed >= slot.TotalTime Then Return "DONE"
                Return "RUNNING " & CInt(Math.Floor(100 * elapsed / slot.TotalTime))
            Case "RESULT?"
                If slot.Started Is Nothing Then Return "ERR no step has run"
                If slot.Aborted Then Return "ABORT,0,0,0"
                Return slot.Status & "," & slot.Level & "," & slot.Measurement & "," & If(slot.Arc, 1, 0)
            Case "SW"
                Dim count As Integer = If(SwitchModel = "964", 64, 48)
                If rest.Length <> count Or rest.Trim("01".ToCharArray()) <> "" Then Return "ERR a " & SwitchModel & " takes " & count & " switch states"
                slot.Switches = rest
                Return "OK"
            Case "SW?"
                Return slot.Switches
        End Select
        Return "ERR unknown command " & command
    End Function

    ''' <summary>
    ''' Works out the step's readings, its time and its result from the DUT file and the step.
    ''' </summary>
    Private Sub Measure(ByVal slot As Slot)
        Dim dut As New Dictionary(Of String, Double)
        For Each text As String In File.ReadAllLines(DutFile)
            Dim pair() As String = text.Split("="c)
            If Not text.StartsWith("#") And pair.Length = 2 Then dut(pair(0).Trim()) = CDbl(pair(1))
        Next
        Dim s() As Double = slot.Settings
        Dim min, max As Double
        slot.Aborted = False
        slot.Arc = False
        Select Case slot.StepType
            Case "DCW", "ACW"
                ' level, ramp time, dwell time, min, max (mA), arc detection, arc current[, frequency]
                slot.Level = s(0)
                slot.TotalTime = s(1) + s(2)
                min = s(3)
                max = s(4)
                If s(5) = 1 And dut("arc_volts") > 0 And s(0) >= dut("arc_volts") Then
                    slot.Arc = True
                    slot.Level = dut("arc_volts")
                    slot.TotalTime = If(s(0) > 0, s(1) * dut("arc_volts") / s(0), 0)
                End If
                slot.Measurement = slot.Level / (dut("insulation_megohm") * 1000)
                If slot.StepType = "ACW" Then slot.Measurement += 2 * Math.PI * s(7) * dut("capacitance_nf") * 0.000000001 * slot.Level * 1000
            Case "DCIR"
                ' level, test time, min, max (Mohm, 0: no max), end on PASS, FAIL or TIME
                slot.Level = s(0)
                slot.Measurement = dut("insulation_megohm")
                min = s(2)
                max = s(3)
                slot.TotalTime = s(1)
            Case "GB"
                ' current, test time, min, max (mohm)
                slot.Level = s(0)
                slot.Measurement = dut("ground_bond_milliohm")
                min = s(2)
                max = s(3)
                slot.TotalTime = s(1)
            Case "CONT"
                ' min, max (ohm), test time
                slot.Level = 0
                slot.Measurement = dut("continuity_ohm")
                min = s(0)
                max = s(1)
                slot.TotalTime = s(2)
        End Select
        slot.Measurement = Math.Round(slot.Measurement, 4)
        slot.Status = If(slot.Measurement < min, "<MIN", If(max > 0 And slot.Measurement > max, ">MAX", "PASS"))
        If slot.StepType = "DCIR" And ((slot.EndOn = "PASS" And slot.Status = "PASS") Or (slot.EndOn = "FAIL" And slot.Status <> "PASS")) Then
            slot.TotalTime = Math.Min(slot.TotalTime, 0.5)
        End If
    End Sub

End Module
