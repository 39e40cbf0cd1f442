Imports System.IO.Ports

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
        ToolTip1.Active = Not CheckBoxDisableToolTips.Checked
        RegistrationTimer.Start()
        is_activated = True
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxDisableToolTips_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisableToolTips.CheckedChanged
        ToolTip1.Active = Not CheckBoxDisableToolTips.Checked
    End Sub

#End Region

End Class
