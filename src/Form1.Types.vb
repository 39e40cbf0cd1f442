Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Types"
    ' The order of each Enum's members follows the items of the combo box (or the tabs) that shows it.

    Private Structure UserItem
        ''' <summary>
        ''' An empty username marks a free slot: saving, the login check and the row editor all
        ''' treat entries without a name as empty.
        ''' </summary>
        Dim username As String
        Dim password As String
        ''' <summary>
        ''' A New UserItem has useraccess Full, the value 0, so ApplyUserAccess tests for a name
        ''' before granting anything.
        ''' </summary>
        Dim useraccess As AccessLevels
    End Structure

    ''' <summary>
    ''' These are saved as integers in the user list file and used as the item index of the level
    ''' combo boxes, so reordering the members changes what saved files and the login status mean.
    ''' </summary>
    Private Enum AccessLevels
        Full
        Normal
        RunOnly
    End Enum

    ''' <summary>
    ''' GPIB is 0, so a default value reads as GPIB; the system configuration file stores 0 or 1.
    ''' </summary>
    Private Enum UnitInterface
        GPIB
        RS232
    End Enum

    Private Enum GPIBControllerType
        NI
        OTHER
    End Enum

    ''' <summary>
    ''' Stored by position, 0 to 3, not by rate, in each SWITCH line of the configuration file.
    ''' </summary>
    Private Enum RS232Baud
        Baud9600
        Baud19200
        Baud57600
        Baud115200
    End Enum

    ''' <summary>
    ''' Cast straight from the tester model combo box's index and saved as that integer, so v4 is 0
    ''' and Any is 5.
    ''' </summary>
    Private Enum Products
        v4
        v60
        v61
        v63
        None
        Any
    End Enum

    Private Enum TestStepType
        DCW
        ACW
        DCIR
        GB
        LoOhms
        Switch
        Pause
        Hold
    End Enum

    Private Enum PrintType
        PrintTestSequence
        PrintUserList
        PrintSysConfig
        PrintTestResults
    End Enum

    Private Enum PrintDetailLevel
        Brief
        Normal
        Full
    End Enum

    Private Enum ACWFrequencies
        Hz50
        Hz60
    End Enum

    Private Enum DCIRLevels
        V50
        V100
        V500
        V1000
    End Enum

    Private Enum DCIREndTests
        EndOnPass
        EndOnFail
        EndOnTime
    End Enum

    ''' <summary>
    ''' Idle is 0, so a variable of this type starts out Idle.
    ''' </summary>
    Private Enum SequenceRunStates
        Idle
        StartStep
        TesterRunning
        Pausing
        SwitchPreDelay
        SwitchPostDelay
        Holding
        HoldContinued
    End Enum

    Private Structure DCWStep
        Dim Level As Single
        Dim RampTime As Single
        Dim RampRate As Single
        Dim DefineRampTime As Boolean
        Dim DwellTime As Single
        Dim MinLeakage As Single
        Dim MaxLeakage As Single
        Dim ArcDetect As Boolean
        Dim ArcCurrent As Single
        Dim ContinueOnFail As Boolean
    End Structure

    Private Structure ACWStep
        Dim Level As Single
        Dim RampTime As Single
        Dim RampRate As Single
        Dim DefineRampTime As Boolean
        Dim DwellTime As Single
        Dim MinLeakage As Single
        Dim MaxLeakage As Single
        Dim ArcDetect As Boolean
        Dim ArcCurrent As Single
        Dim ContinueOnFail As Boolean
        Dim Frequency As ACWFrequencies
    End Structure

    Private Structure DCIRStep
        Dim Level As DCIRLevels
        Dim EndTest As DCIREndTests
        Dim DwellTime As Single
        Dim MinLeakage As Single
        Dim MaxLeakage As Single
        Dim NoMaxLeakage As Boolean
        Dim ContinueOnFail As Boolean
    End Structure

    Private Structure GBStep
        Dim Level As Single
        Dim DwellTime As Single
        Dim MinLoad As Single
        Dim MaxLoad As Single
        Dim ContinueOnFail As Boolean
    End Structure

    Private Structure LoOhmsStep
        Dim MinLimit As Single
        Dim MaxLimit As Single
        Dim TestTime As Single
        Dim ContinueOnFail As Boolean
    End Structure

    Private Structure SwitchStep
        Dim PreDelay As Single
        Dim PostDelay As Single
    End Structure

    Private Structure HoldStep
        Dim Timeout As Single
        Dim MessageLine1 As String
        Dim MessageLine2 As String
        Dim MessageLine3 As String
        Dim MessageLine4 As String
        Dim MessageLine5 As String
    End Structure

    ''' <summary>
    ''' Status is PASS, FAIL, or what failed (>MAX, &lt;MIN, ARC, TIMEOUT, ABORT, ERROR).
    ''' </summary>
    Private Structure TestResult
        Dim Attempted As Boolean
        Dim Passed As Boolean
        Dim TestLevel As Single
        Dim Measurement As Single
        Dim Status As String
    End Structure

#End Region

End Class
