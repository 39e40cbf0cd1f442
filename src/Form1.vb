' Holds the main form's shared state for running insulation and ground test sequences. It covers
' the logged-on user and the user list, the tester and each switch unit with its GPIB or RS232
' connection settings, and one array per step kind. It also holds run progress and results, print
' progress, and product registration values. The tester and switch units are reached through the
' NI-488.2 Device class or .NET SerialPort objects.
Imports System.Threading
Imports System.Security
Imports System.Threading.Thread
Imports NationalInstruments
Imports NationalInstruments.NI4882
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Global declarations"
    Private is_activated As Boolean

    Private whitech As Char()
    Private lfcrch As Char()

    Private Const usernamelength As Integer = 29
    Private LoggedOnUser As UserItem
    Private Const userlistlength As Integer = 24
    Private UserList() As UserItem

    ''' <summary>
    ''' Fixed ceiling on switch units; NumSwitches holds the count actually configured.
    ''' </summary>
    Private Const maxnumswitches As Integer = 16
    Private TesterInterface As UnitInterface
    Private TesterGPIBControllerType As GPIBControllerType
    Private TesterGPIBBoard As Integer
    Private TesterGPIBAddr As Integer
    Private TesterRS232Port As Integer

    Private NumSwitches As Integer
    Private SwitchModel964 As Boolean

    ''' <summary>
    ''' Parallel per-unit arrays: the same index refers to the same switch unit in each, and its
    ''' UnitInterface value decides whether the GPIB fields or the RS232 fields describe how it is
    ''' reached.
    ''' </summary>
    Private SwitchInterface() As UnitInterface
    Private SwitchGPIBControllerType() As GPIBControllerType
    Private SwitchGPIBBoard() As Integer
    Private SwitchGPIBAddr() As Integer
    Private SwitchRS232Port() As Integer
    Private SwitchRS232Baud() As RS232Baud

    Private CurrentPrintType As PrintType
    Private PresentPrintPage As Integer
    Private PresentPrintStep As Integer
    Private PresentPrintSwitchUnit As Integer
    ''' <summary>
    ''' Ceiling on test steps; StepType records each step's kind, and the matching per-kind array
    ''' below holds that step's settings.
    ''' </summary>
    Private Const maxnumteststeps As Integer = 254
    ''' <summary>
    ''' ShownStepNum is the step on display for editing; MaxStepNum is the last step defined in the
    ''' sequence.
    ''' </summary>
    Private ShownStepNum As Integer, MaxStepNum As Integer
    'Test Sequence:
    Private StepType() As TestStepType
    'DCW
    Private DCWSteps() As DCWStep
    'ACW
    Private ACWSteps() As ACWStep
    'DCIR
    Private DCIRSteps() As DCIRStep
    'GB
    Private GBSteps() As GBStep
    'LoO
    Private LoOhmsSteps() As LoOhmsStep
    'Pause
    Private PauseSteps() As Single
    'Switch
    Private SwitchEngaged(,,) As Boolean
    Private SwitchSteps() As SwitchStep
    Private ShownSwitchStepUnit As Integer
    'Hold
    Private HoldSteps() As HoldStep

    'Sequence Start:
    Private DUTModelString As String
    Private RequireSerialNum As Boolean
    'Sequence options: reports and logging:
    Private AutoSaveFail As Boolean, AutoSavePass As Boolean
    Private AutoSaveFileName As String
    Private AutoPrintFail As Boolean, AutoPrintPass As Boolean
    Private AutoPrintDefault As Boolean
    Private PrintResultsDetail As PrintDetailLevel
    'Sequence General:
    Private NoFailARC As Boolean
    'Test Run:
    Private SequenceRunStep As Integer
    ''' <summary>
    ''' SequenceRunStep and SequenceRunState together track where a running sequence is, while
    ''' StepTimer measures elapsed time within the current step.
    ''' </summary>
    Private SequenceRunState As SequenceRunStates
    Private StepTimer As Stopwatch
    Private TimeStartedPostDelay As Long
    Private EnteredSerialNum As Boolean
    'Communication devices and parameters:
    Private TesterGPIB As NationalInstruments.NI4882.Device
    ''' <summary>
    ''' Each GPIB device is kept with an integer handle, and the switch device, handle and serial
    ''' port arrays follow the same per-unit indexing as the other Switch arrays.
    ''' </summary>
    Private TesterGPIBHandle As Integer
    Private SwitchGPIB() As NationalInstruments.NI4882.Device
    Private SwitchGPIBHandle() As Integer
    Private RS232PortNames() As String
    Private TesterRS232 As System.IO.Ports.SerialPort
    Private SwitchRS232() As System.IO.Ports.SerialPort

    'Test Run (results):
    Private TestResults() As TestResult
    Private OverallTestStatus As Integer
    Private TestDate As DateTime

    'Product Registration (manage ability to run test sequences)
    Private TimeFirstRun As Long
    Private RegistrationExpired As Boolean
    Private RegistrationKey() As Long
    Private Const UnrestrictedKey As Long = 20304050607        'Key for an unrestricted release version
    Private Const ExtendGraceKey As Long = 10101010101           'Key that extends the grace period
    Private RegisteredProduct() As Products
    Private TesterModel As Products
    Private ActualProductModel As Products
    Private TesterModelStrings() As String

#End Region

End Class
