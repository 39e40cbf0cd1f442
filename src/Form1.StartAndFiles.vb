Imports System.IO
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Start and close"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReDim UserList(userlistlength - 1)
        ' The per-unit arrays are sized together, 0 to maxnumswitches - 1.
        ReDim SwitchInterface(maxnumswitches - 1)
        ReDim SwitchGPIBControllerType(maxnumswitches - 1)
        ReDim SwitchGPIBBoard(maxnumswitches - 1)
        ReDim SwitchGPIBAddr(maxnumswitches - 1)
        ReDim SwitchRS232Port(maxnumswitches - 1)
        ReDim SwitchRS232Baud(maxnumswitches - 1)
        ReDim SwitchGPIB(maxnumswitches - 1)
        ReDim SwitchGPIBHandle(maxnumswitches - 1)
        ReDim SwitchRS232(maxnumswitches - 1)
        ' The per-step arrays are indexed by step number, 1 to maxnumteststeps (0 is no step).
        ReDim StepType(maxnumteststeps)
        ReDim DCWSteps(maxnumteststeps)
        ReDim ACWSteps(maxnumteststeps)
        ReDim DCIRSteps(maxnumteststeps)
        ReDim GBSteps(maxnumteststeps)
        ReDim LoOhmsSteps(maxnumteststeps)
        ReDim PauseSteps(maxnumteststeps)
        ReDim SwitchSteps(maxnumteststeps)
        ReDim HoldSteps(maxnumteststeps)
        ReDim SwitchEngaged(maxnumteststeps, maxnumswitches - 1, 63)
        ReDim TestResults(maxnumteststeps)
        TesterModelStrings = [Enum].GetNames(GetType(Products))
        RS232PortNames = SerialPort.GetPortNames()
        ' The system gives the ports in no fixed order, and a configuration keeps a port by its
        ' place in this list.
        Array.Sort(RS232PortNames)
        ComboBoxSysConfigTesterRS232Port.Items.AddRange(RS232PortNames)
        ComboBoxSysConfigSwitchRS232Port.Items.AddRange(RS232PortNames)
        ' A new configuration: the tester at GPIB address 1, switch unit N at address N + 1.
        TesterGPIBAddr = 1
        For unit As Integer = 0 To maxnumswitches - 1
            SwitchGPIBAddr(unit) = unit + 2
        Next
        ' The files that My.Settings names are loaded when they exist.
        If File.Exists(My.Settings.UserListFileName) Then LoadUserListFile(My.Settings.UserListFileName)
        LabelUserListStatus.Visible = False
        If File.Exists(My.Settings.SysConfigFileName) Then LoadSysConfigFile(My.Settings.SysConfigFileName) Else ShowSysConfig()
        LabelSysConfigChanged.Visible = False
        ' Step 0 is no step: it keeps the designer's settings, which a new step starts with.
        RadioButtonDCWRampTime.Checked = True
        RadioButtonACWRampTime.Checked = True
        KeepStep()
        If File.Exists(My.Settings.TestSequenceFile) Then LoadSequenceFile(My.Settings.TestSequenceFile) Else ShowSequence()
        LabelSequenceChanged.Visible = False
        ResultsFormatDefaults = Array.ConvertAll(ResultsFormatBoxes(), Function(box) box.Checked)
        If File.Exists(My.Settings.ResultsFormatFile) Then LoadResultsFormatFile(My.Settings.ResultsFormatFile)
        LabelResultsFileFormatChanged.Visible = False
        LabelRunPassFail.Visible = False
        ButtonRunContinue.Enabled = False
        ApplyUserAccess()
        AddHandler My.Settings.PropertyChanged, AddressOf MySettings_PropertyChanged
        LoadRegistration()
        RegistrationTimer_Tick(sender, e)
        RegistrationTimer.Start()
        is_activated = True
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler My.Settings.PropertyChanged, AddressOf MySettings_PropertyChanged
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Under Mono a binding reads its setting only when its control is made, so the boxes bound to
    ''' a file's setting read it again whenever a setting changes.
    ''' </summary>
    Private Sub MySettings_PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs)
        For Each box As TextBox In {TextBoxUserListFile, TextBoxSysConfigFilename, TextBoxSequenceFilename, TextBoxRunTestSequenceFile, TextBoxButtonResultsFileDefName}
            box.DataBindings("Text").ReadValue()
        Next
    End Sub

    Private Sub CheckBoxDisableToolTips_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisableToolTips.CheckedChanged
        ToolTip1.Active = Not CheckBoxDisableToolTips.Checked
    End Sub

#End Region

#Region "Files"
    ' Every file of the program is comma-separated text: written with StreamWriter, a line per
    ' record, and read back with TextFieldParser.

    ''' <summary>
    ''' Quotes a text field, so that a comma or a quote in it survives TextFieldParser.
    ''' </summary>
    Private Function Quoted(ByVal text As String) As String
        Return """" & Replace(text & "", """", """""") & """"
    End Function

    Private Function ReadCommaFile(ByVal filename As String) As List(Of String())
        Dim records As New List(Of String())
        Using parser As New TextFieldParser(filename)
            parser.SetDelimiters(",")
            ' A text field keeps its own spaces, as a password or message was typed.
            parser.TrimWhiteSpace = False
            Do Until parser.EndOfData
                records.Add(parser.ReadFields())
            Loop
        End Using
        Return records
    End Function

    ''' <summary>
    ''' Asks for a file to load or save with a dialog, starting at the given name. Returns "" when
    ''' the user cancels.
    ''' </summary>
    Private Function AskFileName(ByVal dialog As FileDialog, ByVal title As String, ByVal filename As String) As String
        dialog.Title = title
        dialog.FileName = filename
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then Return dialog.FileName
        Return ""
    End Function

#End Region

End Class
