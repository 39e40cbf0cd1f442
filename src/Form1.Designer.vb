<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.UserLoginPage = New System.Windows.Forms.TabPage()
        Me.ButtonLogout = New System.Windows.Forms.Button()
        Me.LabelUserListFileName = New System.Windows.Forms.Label()
        Me.TextBoxUserListFile = New System.Windows.Forms.TextBox()
        Me.LabelLoginStatus = New System.Windows.Forms.Label()
        Me.TextBoxLoginPassword = New System.Windows.Forms.TextBox()
        Me.LabelLoginPassword = New System.Windows.Forms.Label()
        Me.TextBoxLoginUserName = New System.Windows.Forms.TextBox()
        Me.LabelLoginUserName = New System.Windows.Forms.Label()
        Me.GroupBoxUserListFile = New System.Windows.Forms.GroupBox()
        Me.ButtonUserListPrint = New System.Windows.Forms.Button()
        Me.ButtonUserListFileNew = New System.Windows.Forms.Button()
        Me.ButtonUserListFileLoad = New System.Windows.Forms.Button()
        Me.LabelUserListStatus = New System.Windows.Forms.Label()
        Me.ComboBoxUserListLevel12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxUserListLevel2 = New System.Windows.Forms.ComboBox()
        Me.LabelLoginAccessLevelHeading = New System.Windows.Forms.Label()
        Me.ComboBoxUserListLevel1 = New System.Windows.Forms.ComboBox()
        Me.TextBoxUserListName12 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword12 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName11 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword11 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName10 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword10 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName9 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword9 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName8 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword8 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName7 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword7 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName6 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword6 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName5 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword5 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName4 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword4 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName3 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword3 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListName2 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword2 = New System.Windows.Forms.TextBox()
        Me.LabelLoginUserNameHeading = New System.Windows.Forms.Label()
        Me.VScrollBarUserList = New System.Windows.Forms.VScrollBar()
        Me.ButtonUserListFileSave = New System.Windows.Forms.Button()
        Me.TextBoxUserListName1 = New System.Windows.Forms.TextBox()
        Me.TextBoxUserListPassword1 = New System.Windows.Forms.TextBox()
        Me.LabelLoginPasswordHeading = New System.Windows.Forms.Label()
        Me.SystemConfigurePage = New System.Windows.Forms.TabPage()
        Me.ButtonSysConfigPrint = New System.Windows.Forms.Button()
        Me.LabelSysConfigChanged = New System.Windows.Forms.Label()
        Me.GroupBoxSysConfigTester = New System.Windows.Forms.GroupBox()
        Me.LabelSysConfigTesterModel = New System.Windows.Forms.Label()
        Me.ComboBoxSysConfigTesterModel = New System.Windows.Forms.ComboBox()
        Me.LabelSysConfigTesterRS232DelayUnits = New System.Windows.Forms.Label()
        Me.LabelSysConfigTesterRS232Delay = New System.Windows.Forms.Label()
        Me.NumericUpDownConfigTesterRS232Delay = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxSysConfigTesterGPIBType = New System.Windows.Forms.ComboBox()
        Me.LabelSysConfigTesterGPIBType = New System.Windows.Forms.Label()
        Me.LabelSysConfigTesterGPIBAddr = New System.Windows.Forms.Label()
        Me.LabelSysConfigTesterGPIBBoard = New System.Windows.Forms.Label()
        Me.NumericUpDownSysConfigTesterGPIBBoard = New System.Windows.Forms.NumericUpDown()
        Me.LabelSysConfigTesterInterface = New System.Windows.Forms.Label()
        Me.NumericUpDownSysConfigTesterGPIBAddr = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxSysConfigTesterRS232Port = New System.Windows.Forms.ComboBox()
        Me.RadioButtonSysConfigTesterGPIB = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSysConfigTesterRS232 = New System.Windows.Forms.RadioButton()
        Me.ButtonSysConfigLoad = New System.Windows.Forms.Button()
        Me.ButtonSysConfigSave = New System.Windows.Forms.Button()
        Me.LabelSysConfigFileName = New System.Windows.Forms.Label()
        Me.GroupBoxSysConfigSwitches = New System.Windows.Forms.GroupBox()
        Me.LabelSysConfigSwitchesModel = New System.Windows.Forms.Label()
        Me.ComboBoxSysConfigSwitchModel = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownSysConfigSwitchTotal = New System.Windows.Forms.NumericUpDown()
        Me.LabelSysConfigSwitchesNumber = New System.Windows.Forms.Label()
        Me.GroupBoxSysConfigSwitchInterface = New System.Windows.Forms.GroupBox()
        Me.ComboBoxSysConfigSwitchGPIBType = New System.Windows.Forms.ComboBox()
        Me.LabelSysConfigSwitchGPIBType = New System.Windows.Forms.Label()
        Me.LabelSysConfigSwitchGPIBAddr = New System.Windows.Forms.Label()
        Me.LabelSysConfigSwitchGPIBBoard = New System.Windows.Forms.Label()
        Me.NumericUpDownSysConfigSwitchGPIBBoard = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSysConfigSwitchGPIBAddr = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownSysConfigSwitchSelected = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxSysConfigSwitchRS232Baud = New System.Windows.Forms.ComboBox()
        Me.LabelSysConfigSwitchIfaceUnit = New System.Windows.Forms.Label()
        Me.ComboBoxSysConfigSwitchRS232Port = New System.Windows.Forms.ComboBox()
        Me.RadioButtonSysConfigSwitchRS232 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSysConfigSwitchGPIB = New System.Windows.Forms.RadioButton()
        Me.TextBoxSysConfigFilename = New System.Windows.Forms.TextBox()
        Me.TestSequencePage = New System.Windows.Forms.TabPage()
        Me.LabelSequenceChanged = New System.Windows.Forms.Label()
        Me.ButtonSequencePrint = New System.Windows.Forms.Button()
        Me.ButtonSequenceNew = New System.Windows.Forms.Button()
        Me.ButtonSequenceSaveFile = New System.Windows.Forms.Button()
        Me.ButtonSequenceLoadFile = New System.Windows.Forms.Button()
        Me.LabelSequenceFileName = New System.Windows.Forms.Label()
        Me.TabControlSequenceSetup = New System.Windows.Forms.TabControl()
        Me.TabPageTestSteps = New System.Windows.Forms.TabPage()
        Me.TabControlSequenceStep = New System.Windows.Forms.TabControl()
        Me.TabPageSequenceDCW = New System.Windows.Forms.TabPage()
        Me.LabelDCWNotAvailable = New System.Windows.Forms.Label()
        Me.GroupBoxStepDCWMeasurements = New System.Windows.Forms.GroupBox()
        Me.LabelDCWLeakageUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownDCWMaxLeakage = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCWLeakageTo = New System.Windows.Forms.Label()
        Me.CheckBoxDCWContinue = New System.Windows.Forms.CheckBox()
        Me.LabelDCWArcUnits = New System.Windows.Forms.Label()
        Me.CheckBoxDCWArc = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownDCWArcCurrent = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCWArc = New System.Windows.Forms.Label()
        Me.NumericUpDownDCWMinLeakage = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCWLeakage = New System.Windows.Forms.Label()
        Me.LabelStepDCWLevelUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownDCWLevel = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepDCWLevel = New System.Windows.Forms.Label()
        Me.GroupBoxStepDCWTiming = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownDCWRampRate = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownDCWRampTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCWRampTimeUnit = New System.Windows.Forms.Label()
        Me.LabelStepDCWDwell = New System.Windows.Forms.Label()
        Me.RadioButtonDCWRampTime = New System.Windows.Forms.RadioButton()
        Me.LabelStepDCWRamp = New System.Windows.Forms.Label()
        Me.LabelDCWRampRateUnit = New System.Windows.Forms.Label()
        Me.RadioButtonDCWRampRate = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownDCWDwellTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCWDwellTimeUnit = New System.Windows.Forms.Label()
        Me.TabPageSequenceACW = New System.Windows.Forms.TabPage()
        Me.LabelACWNotAvailable = New System.Windows.Forms.Label()
        Me.ComboBoxACWFrequency = New System.Windows.Forms.ComboBox()
        Me.LabelStepACWFreq = New System.Windows.Forms.Label()
        Me.GroupBoxACWMeasurements = New System.Windows.Forms.GroupBox()
        Me.LabelACWLeakageUnit = New System.Windows.Forms.Label()
        Me.NumericUpDownACWMaxLeakage1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelACWLeakage1To = New System.Windows.Forms.Label()
        Me.CheckBoxACWContinue = New System.Windows.Forms.CheckBox()
        Me.LabelACWArcUnits = New System.Windows.Forms.Label()
        Me.CheckBoxACWArc = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownACWArcCurrent = New System.Windows.Forms.NumericUpDown()
        Me.LabelACWArc = New System.Windows.Forms.Label()
        Me.NumericUpDownACWMinLeakage1 = New System.Windows.Forms.NumericUpDown()
        Me.LabelACWLeakage1 = New System.Windows.Forms.Label()
        Me.LabelStepACWLevelUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownACWLevel = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepACWLevel = New System.Windows.Forms.Label()
        Me.GroupBoxACWTiming = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownACWRampRate = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownACWRampTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelACWRampTimeUnit = New System.Windows.Forms.Label()
        Me.LabelStepACWDwell = New System.Windows.Forms.Label()
        Me.RadioButtonACWRampTime = New System.Windows.Forms.RadioButton()
        Me.LabelStepACWRamp = New System.Windows.Forms.Label()
        Me.LabelACWRampRateUnit = New System.Windows.Forms.Label()
        Me.RadioButtonACWRampRate = New System.Windows.Forms.RadioButton()
        Me.NumericUpDownACWDwellTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepACWDwellUnits = New System.Windows.Forms.Label()
        Me.TabPageSequenceDCIR = New System.Windows.Forms.TabPage()
        Me.LabelDCIRNotAvailable = New System.Windows.Forms.Label()
        Me.ComboBoxDCIRLevel = New System.Windows.Forms.ComboBox()
        Me.GroupBoxStepDCIRMeasurements = New System.Windows.Forms.GroupBox()
        Me.LabelDCIRLeakageUnit = New System.Windows.Forms.Label()
        Me.CheckBoxDCIRNoMaxLeakage = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownDCIRMaxLeakage = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCIRLeakageTo = New System.Windows.Forms.Label()
        Me.CheckBoxDCIRContinue = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownDCIRMinLeakage = New System.Windows.Forms.NumericUpDown()
        Me.LabelDCIRLeakage = New System.Windows.Forms.Label()
        Me.LabelStepDCIRLevel = New System.Windows.Forms.Label()
        Me.GroupBoxStepDCIRTiming = New System.Windows.Forms.GroupBox()
        Me.LabelStepDCIREnd = New System.Windows.Forms.Label()
        Me.ComboBoxDCIREndTest = New System.Windows.Forms.ComboBox()
        Me.LabelStepDCIRDwell = New System.Windows.Forms.Label()
        Me.NumericUpDownDCIRDwellTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepDCIRDwellUnits = New System.Windows.Forms.Label()
        Me.TabPageSequenceGB = New System.Windows.Forms.TabPage()
        Me.LabelGBNotAvailable = New System.Windows.Forms.Label()
        Me.GroupBoxStepGBMeasurements = New System.Windows.Forms.GroupBox()
        Me.LabelGBLoadUnit = New System.Windows.Forms.Label()
        Me.NumericUpDownGBMaxLoad = New System.Windows.Forms.NumericUpDown()
        Me.LabelGBLoadTo = New System.Windows.Forms.Label()
        Me.CheckBoxGBContinue = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownGBMinLoad = New System.Windows.Forms.NumericUpDown()
        Me.LabelGBLoad = New System.Windows.Forms.Label()
        Me.LabelStepGBLevelUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownGBLevel = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepGBLevel = New System.Windows.Forms.Label()
        Me.GroupBoxStepGBTiming = New System.Windows.Forms.GroupBox()
        Me.LabelStepGBDwell = New System.Windows.Forms.Label()
        Me.NumericUpDownGBDwellTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelGBDwellUnits = New System.Windows.Forms.Label()
        Me.TabPageSequenceLowOhms = New System.Windows.Forms.TabPage()
        Me.LabelLowOhmsNotAvailable = New System.Windows.Forms.Label()
        Me.GroupBoxStepLoOhmsMeasurements = New System.Windows.Forms.GroupBox()
        Me.LabelLowOhmLoadUnit = New System.Windows.Forms.Label()
        Me.NumericUpDownLoOhmsMaxLimit = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepLoOhmsLoadTo = New System.Windows.Forms.Label()
        Me.CheckBoxLoOhmsContinue = New System.Windows.Forms.CheckBox()
        Me.NumericUpDownLoOhmsMinLimit = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepLoOhmsLoad = New System.Windows.Forms.Label()
        Me.GroupBoxStepLoOhmsTiming = New System.Windows.Forms.GroupBox()
        Me.LabelStepLoOhmsTestTime = New System.Windows.Forms.Label()
        Me.NumericUpDownLoOhmsTestTime = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepLoOhmsTestTimeUnits = New System.Windows.Forms.Label()
        Me.TabPageSequenceSwitch = New System.Windows.Forms.TabPage()
        Me.LabelSwitchNotAvailable = New System.Windows.Forms.Label()
        Me.LabelStepSwitchPostDelayUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownSwitchPostDelay = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepSwitchPostDelay = New System.Windows.Forms.Label()
        Me.LabelStepSwitchPreDelayUnits = New System.Windows.Forms.Label()
        Me.NumericUpDownSwitchPreDelay = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepSwitchPreDelay = New System.Windows.Forms.Label()
        Me.GroupBoxStepSwitchStates = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownSwitchSelectedNum = New System.Windows.Forms.NumericUpDown()
        Me.ButtonSwitchAllOff = New System.Windows.Forms.Button()
        Me.LabelStepSwitchNum = New System.Windows.Forms.Label()
        Me.GroupBoxSwitchBank7 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch64 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch63 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch62 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch61 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch60 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch59 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch58 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch57 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank6 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch56 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch55 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch54 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch53 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch52 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch51 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch50 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch49 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch16 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch15 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch14 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch13 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch12 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch11 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch10 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch9 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank5 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch48 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch47 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch46 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch45 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch44 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch43 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch42 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch41 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch24 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch23 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch22 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch21 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch20 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch19 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch18 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch17 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank4 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch40 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch39 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch38 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch37 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch36 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch35 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch34 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch33 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch32 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch31 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch30 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch29 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch28 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch27 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch26 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch25 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSwitchBank0 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSwitch8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSwitch1 = New System.Windows.Forms.CheckBox()
        Me.TabPageSequencePause = New System.Windows.Forms.TabPage()
        Me.LabelStepPauseDelay = New System.Windows.Forms.Label()
        Me.NumericUpDownPauseDelay = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepPauseDelayUnits = New System.Windows.Forms.Label()
        Me.TabPageSequenceHold = New System.Windows.Forms.TabPage()
        Me.LabelStepHoldTimeout = New System.Windows.Forms.Label()
        Me.TextBoxHoldMessageLine5 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownHoldTimeout = New System.Windows.Forms.NumericUpDown()
        Me.LabelStepHoldTimeoutUnits = New System.Windows.Forms.Label()
        Me.TextBoxHoldMessageLine4 = New System.Windows.Forms.TextBox()
        Me.TextBoxHoldMessageLine3 = New System.Windows.Forms.TextBox()
        Me.TextBoxHoldMessageLine2 = New System.Windows.Forms.TextBox()
        Me.LabelStepHoldMessage = New System.Windows.Forms.Label()
        Me.TextBoxHoldMessageLine1 = New System.Windows.Forms.TextBox()
        Me.ButtonSequenceNewStep = New System.Windows.Forms.Button()
        Me.NumericUpDownSequenceStepNum = New System.Windows.Forms.NumericUpDown()
        Me.LabelSequenceTotalSteps = New System.Windows.Forms.Label()
        Me.ButtonSequenceInsertStep = New System.Windows.Forms.Button()
        Me.ButtonSequenceDeleteStep = New System.Windows.Forms.Button()
        Me.LabelSequenceStepNumber = New System.Windows.Forms.Label()
        Me.TabPageSaveReportResults = New System.Windows.Forms.TabPage()
        Me.GroupBoxSequenceReportResults = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAutoPrintDefaultPrinter = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoPrintFail = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoPrintPass = New System.Windows.Forms.CheckBox()
        Me.LabelSequencePrintDetail = New System.Windows.Forms.Label()
        Me.ComboBoxAutoPrintDetail = New System.Windows.Forms.ComboBox()
        Me.GroupBoxSequenceStart = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSequenceGeneralNoFailARC = New System.Windows.Forms.CheckBox()
        Me.GroupBoxSequenceDUTInfo = New System.Windows.Forms.GroupBox()
        Me.TextBoxDUTModelNum = New System.Windows.Forms.TextBox()
        Me.CheckBoxRequireSerNum = New System.Windows.Forms.CheckBox()
        Me.LabelSequenceDUTModel = New System.Windows.Forms.Label()
        Me.GroupBoxSequenceSaveResults = New System.Windows.Forms.GroupBox()
        Me.CheckBoxAutoSaveFail = New System.Windows.Forms.CheckBox()
        Me.CheckBoxAutoSavePass = New System.Windows.Forms.CheckBox()
        Me.ButtonAutoSaveFileName = New System.Windows.Forms.Button()
        Me.TextBoxAutoSaveFileName = New System.Windows.Forms.TextBox()
        Me.LabelSequenceAutoSaveFileName = New System.Windows.Forms.Label()
        Me.TextBoxSequenceFilename = New System.Windows.Forms.TextBox()
        Me.RunTestSequencePage = New System.Windows.Forms.TabPage()
        Me.CheckBoxContinuousRun = New System.Windows.Forms.CheckBox()
        Me.CheckBoxContinuousRunFail = New System.Windows.Forms.CheckBox()
        Me.LabelRunTestSequenceFile = New System.Windows.Forms.Label()
        Me.GroupBoxRunResults = New System.Windows.Forms.GroupBox()
        Me.LabelRunPassFail = New System.Windows.Forms.Label()
        Me.ButtonRunPrint = New System.Windows.Forms.Button()
        Me.ButtonRunSave = New System.Windows.Forms.Button()
        Me.GroupBoxRunStatus = New System.Windows.Forms.GroupBox()
        Me.LabelStepActivity = New System.Windows.Forms.Label()
        Me.TextBoxRunActivity = New System.Windows.Forms.TextBox()
        Me.OverallProgressBarRun = New System.Windows.Forms.ProgressBar()
        Me.TextBoxRunStatus = New System.Windows.Forms.TextBox()
        Me.ButtonRunContinue = New System.Windows.Forms.Button()
        Me.LabelOverallProgress = New System.Windows.Forms.Label()
        Me.StepProgressBarRun = New System.Windows.Forms.ProgressBar()
        Me.LabelStepProgress = New System.Windows.Forms.Label()
        Me.TextBoxRunDUTSerial = New System.Windows.Forms.TextBox()
        Me.LabelRunDUTSerial = New System.Windows.Forms.Label()
        Me.TextBoxRunDUTModel = New System.Windows.Forms.TextBox()
        Me.LabelRunDUTModel = New System.Windows.Forms.Label()
        Me.ButtonRun = New System.Windows.Forms.Button()
        Me.TextBoxRunTestSequenceFile = New System.Windows.Forms.TextBox()
        Me.UtilitiesPage = New System.Windows.Forms.TabPage()
        Me.GroupBoxUtilityRegistration = New System.Windows.Forms.GroupBox()
        Me.ButtonUtilityRegistrationKey = New System.Windows.Forms.Button()
        Me.TextBoxUtilityRegistrationKey = New System.Windows.Forms.TextBox()
        Me.LabelUtilityRegistrationKey = New System.Windows.Forms.Label()
        Me.LabelUtilityRegistrationStatus = New System.Windows.Forms.Label()
        Me.ResultFileFormatPage = New System.Windows.Forms.TabPage()
        Me.ButtonREsultsFormatDefault = New System.Windows.Forms.Button()
        Me.LabelResultsFileFormatChanged = New System.Windows.Forms.Label()
        Me.ButtonResultsFileLoad = New System.Windows.Forms.Button()
        Me.ButtonResultsFileSave = New System.Windows.Forms.Button()
        Me.LabelResultsFileFormatFile = New System.Windows.Forms.Label()
        Me.CheckBoxResultsOnlyAttempted = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeTestLevel = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsPadFields = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeNonMeas = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsUniqueHDRFields = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeMeasType = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeAttempted = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeHDR = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsIncludeStepType = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsStepDefinition = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsBlankFields = New System.Windows.Forms.CheckBox()
        Me.CheckBoxResultsStepNum = New System.Windows.Forms.CheckBox()
        Me.TextBoxButtonResultsFileDefName = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckBoxDisableToolTips = New System.Windows.Forms.CheckBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.RunTimer = New System.Windows.Forms.Timer(Me.components)
        Me.RegistrationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TabControlMain.SuspendLayout()
        Me.UserLoginPage.SuspendLayout()
        Me.GroupBoxUserListFile.SuspendLayout()
        Me.SystemConfigurePage.SuspendLayout()
        Me.GroupBoxSysConfigTester.SuspendLayout()
        CType(Me.NumericUpDownConfigTesterRS232Delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSysConfigTesterGPIBBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSysConfigTesterGPIBAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSysConfigSwitches.SuspendLayout()
        CType(Me.NumericUpDownSysConfigSwitchTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSysConfigSwitchInterface.SuspendLayout()
        CType(Me.NumericUpDownSysConfigSwitchGPIBBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSysConfigSwitchGPIBAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSysConfigSwitchSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TestSequencePage.SuspendLayout()
        Me.TabControlSequenceSetup.SuspendLayout()
        Me.TabPageTestSteps.SuspendLayout()
        Me.TabControlSequenceStep.SuspendLayout()
        Me.TabPageSequenceDCW.SuspendLayout()
        Me.GroupBoxStepDCWMeasurements.SuspendLayout()
        CType(Me.NumericUpDownDCWMaxLeakage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCWArcCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCWMinLeakage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCWLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStepDCWTiming.SuspendLayout()
        CType(Me.NumericUpDownDCWRampRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCWRampTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCWDwellTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceACW.SuspendLayout()
        Me.GroupBoxACWMeasurements.SuspendLayout()
        CType(Me.NumericUpDownACWMaxLeakage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownACWArcCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownACWMinLeakage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownACWLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxACWTiming.SuspendLayout()
        CType(Me.NumericUpDownACWRampRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownACWRampTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownACWDwellTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceDCIR.SuspendLayout()
        Me.GroupBoxStepDCIRMeasurements.SuspendLayout()
        CType(Me.NumericUpDownDCIRMaxLeakage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDCIRMinLeakage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStepDCIRTiming.SuspendLayout()
        CType(Me.NumericUpDownDCIRDwellTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceGB.SuspendLayout()
        Me.GroupBoxStepGBMeasurements.SuspendLayout()
        CType(Me.NumericUpDownGBMaxLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGBMinLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGBLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStepGBTiming.SuspendLayout()
        CType(Me.NumericUpDownGBDwellTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceLowOhms.SuspendLayout()
        Me.GroupBoxStepLoOhmsMeasurements.SuspendLayout()
        CType(Me.NumericUpDownLoOhmsMaxLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownLoOhmsMinLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStepLoOhmsTiming.SuspendLayout()
        CType(Me.NumericUpDownLoOhmsTestTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceSwitch.SuspendLayout()
        CType(Me.NumericUpDownSwitchPostDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSwitchPreDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxStepSwitchStates.SuspendLayout()
        CType(Me.NumericUpDownSwitchSelectedNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxSwitchBank7.SuspendLayout()
        Me.GroupBoxSwitchBank6.SuspendLayout()
        Me.GroupBoxSwitchBank1.SuspendLayout()
        Me.GroupBoxSwitchBank5.SuspendLayout()
        Me.GroupBoxSwitchBank2.SuspendLayout()
        Me.GroupBoxSwitchBank4.SuspendLayout()
        Me.GroupBoxSwitchBank3.SuspendLayout()
        Me.GroupBoxSwitchBank0.SuspendLayout()
        Me.TabPageSequencePause.SuspendLayout()
        CType(Me.NumericUpDownPauseDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSequenceHold.SuspendLayout()
        CType(Me.NumericUpDownHoldTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSequenceStepNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSaveReportResults.SuspendLayout()
        Me.GroupBoxSequenceReportResults.SuspendLayout()
        Me.GroupBoxSequenceStart.SuspendLayout()
        Me.GroupBoxSequenceDUTInfo.SuspendLayout()
        Me.GroupBoxSequenceSaveResults.SuspendLayout()
        Me.RunTestSequencePage.SuspendLayout()
        Me.GroupBoxRunResults.SuspendLayout()
        Me.GroupBoxRunStatus.SuspendLayout()
        Me.UtilitiesPage.SuspendLayout()
        Me.GroupBoxUtilityRegistration.SuspendLayout()
        Me.ResultFileFormatPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.UserLoginPage)
        Me.TabControlMain.Controls.Add(Me.SystemConfigurePage)
        Me.TabControlMain.Controls.Add(Me.TestSequencePage)
        Me.TabControlMain.Controls.Add(Me.RunTestSequencePage)
        Me.TabControlMain.Controls.Add(Me.UtilitiesPage)
        Me.TabControlMain.Controls.Add(Me.ResultFileFormatPage)
        Me.TabControlMain.HotTrack = True
        Me.TabControlMain.Location = New System.Drawing.Point(12, 17)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.ShowToolTips = True
        Me.TabControlMain.Size = New System.Drawing.Size(760, 533)
        Me.TabControlMain.TabIndex = 0
        '
        'UserLoginPage
        '
        Me.UserLoginPage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.UserLoginPage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UserLoginPage.Controls.Add(Me.ButtonLogout)
        Me.UserLoginPage.Controls.Add(Me.LabelUserListFileName)
        Me.UserLoginPage.Controls.Add(Me.TextBoxUserListFile)
        Me.UserLoginPage.Controls.Add(Me.LabelLoginStatus)
        Me.UserLoginPage.Controls.Add(Me.TextBoxLoginPassword)
        Me.UserLoginPage.Controls.Add(Me.LabelLoginPassword)
        Me.UserLoginPage.Controls.Add(Me.TextBoxLoginUserName)
        Me.UserLoginPage.Controls.Add(Me.LabelLoginUserName)
        Me.UserLoginPage.Controls.Add(Me.GroupBoxUserListFile)
        Me.UserLoginPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLoginPage.Location = New System.Drawing.Point(4, 22)
        Me.UserLoginPage.Name = "UserLoginPage"
        Me.UserLoginPage.Padding = New System.Windows.Forms.Padding(3)
        Me.UserLoginPage.Size = New System.Drawing.Size(752, 507)
        Me.UserLoginPage.TabIndex = 0
        Me.UserLoginPage.Text = "USER LOGIN"
        '
        'ButtonLogout
        '
        Me.ButtonLogout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLogout.Location = New System.Drawing.Point(532, 36)
        Me.ButtonLogout.Name = "ButtonLogout"
        Me.ButtonLogout.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLogout.TabIndex = 79
        Me.ButtonLogout.TabStop = False
        Me.ButtonLogout.Text = "Log Out"
        Me.ToolTip1.SetToolTip(Me.ButtonLogout, "Press to log out the present user")
        Me.ButtonLogout.UseVisualStyleBackColor = True
        '
        'LabelUserListFileName
        '
        Me.LabelUserListFileName.AutoSize = True
        Me.LabelUserListFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUserListFileName.Location = New System.Drawing.Point(145, 15)
        Me.LabelUserListFileName.Name = "LabelUserListFileName"
        Me.LabelUserListFileName.Size = New System.Drawing.Size(67, 13)
        Me.LabelUserListFileName.TabIndex = 62
        Me.LabelUserListFileName.Text = "User List File"
        '
        'TextBoxUserListFile
        '
        Me.TextBoxUserListFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UserListFileName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxUserListFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxUserListFile.Location = New System.Drawing.Point(240, 11)
        Me.TextBoxUserListFile.Name = "TextBoxUserListFile"
        Me.TextBoxUserListFile.ReadOnly = True
        Me.TextBoxUserListFile.Size = New System.Drawing.Size(364, 20)
        Me.TextBoxUserListFile.TabIndex = 61
        Me.TextBoxUserListFile.TabStop = False
        Me.TextBoxUserListFile.Text = My.MySettings.Default.UserListFileName
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListFile, "Filename of the file containing the list of user names, passwords and access leve" & _
                "ls" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This can only be changed by a Full Access user")
        '
        'LabelLoginStatus
        '
        Me.LabelLoginStatus.AutoSize = True
        Me.LabelLoginStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginStatus.Location = New System.Drawing.Point(532, 65)
        Me.LabelLoginStatus.Name = "LabelLoginStatus"
        Me.LabelLoginStatus.Size = New System.Drawing.Size(75, 13)
        Me.LabelLoginStatus.TabIndex = 5
        Me.LabelLoginStatus.Text = "Not Logged In"
        Me.ToolTip1.SetToolTip(Me.LabelLoginStatus, "Shows the present login status")
        '
        'TextBoxLoginPassword
        '
        Me.TextBoxLoginPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoginPassword.Location = New System.Drawing.Point(240, 62)
        Me.TextBoxLoginPassword.MaxLength = usernamelength
        Me.TextBoxLoginPassword.Name = "TextBoxLoginPassword"
        Me.TextBoxLoginPassword.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxLoginPassword.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxLoginPassword, "Type the password for the user" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entry is case sensitive")
        Me.TextBoxLoginPassword.UseSystemPasswordChar = True
        '
        'LabelLoginPassword
        '
        Me.LabelLoginPassword.AutoSize = True
        Me.LabelLoginPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginPassword.Location = New System.Drawing.Point(145, 65)
        Me.LabelLoginPassword.Name = "LabelLoginPassword"
        Me.LabelLoginPassword.Size = New System.Drawing.Size(82, 13)
        Me.LabelLoginPassword.TabIndex = 2
        Me.LabelLoginPassword.Text = "Login Password"
        '
        'TextBoxLoginUserName
        '
        Me.TextBoxLoginUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLoginUserName.Location = New System.Drawing.Point(240, 36)
        Me.TextBoxLoginUserName.MaxLength = usernamelength
        Me.TextBoxLoginUserName.Name = "TextBoxLoginUserName"
        Me.TextBoxLoginUserName.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxLoginUserName.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TextBoxLoginUserName, "Type user name to login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entered name must match existing user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entry" & _
                " is case sensitive")
        '
        'LabelLoginUserName
        '
        Me.LabelLoginUserName.AutoSize = True
        Me.LabelLoginUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginUserName.Location = New System.Drawing.Point(145, 39)
        Me.LabelLoginUserName.Name = "LabelLoginUserName"
        Me.LabelLoginUserName.Size = New System.Drawing.Size(89, 13)
        Me.LabelLoginUserName.TabIndex = 0
        Me.LabelLoginUserName.Text = "Login User Name"
        '
        'GroupBoxUserListFile
        '
        Me.GroupBoxUserListFile.BackColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBoxUserListFile.Controls.Add(Me.ButtonUserListPrint)
        Me.GroupBoxUserListFile.Controls.Add(Me.ButtonUserListFileNew)
        Me.GroupBoxUserListFile.Controls.Add(Me.ButtonUserListFileLoad)
        Me.GroupBoxUserListFile.Controls.Add(Me.LabelUserListStatus)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel12)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel11)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel10)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel9)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel8)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel7)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel6)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel5)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel4)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel3)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel2)
        Me.GroupBoxUserListFile.Controls.Add(Me.LabelLoginAccessLevelHeading)
        Me.GroupBoxUserListFile.Controls.Add(Me.ComboBoxUserListLevel1)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName12)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword12)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName11)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword11)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName10)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword10)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName9)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword9)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName8)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword8)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName7)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword7)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName6)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword6)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName5)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword5)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName4)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword4)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName3)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword3)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName2)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword2)
        Me.GroupBoxUserListFile.Controls.Add(Me.LabelLoginUserNameHeading)
        Me.GroupBoxUserListFile.Controls.Add(Me.VScrollBarUserList)
        Me.GroupBoxUserListFile.Controls.Add(Me.ButtonUserListFileSave)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListName1)
        Me.GroupBoxUserListFile.Controls.Add(Me.TextBoxUserListPassword1)
        Me.GroupBoxUserListFile.Controls.Add(Me.LabelLoginPasswordHeading)
        Me.GroupBoxUserListFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxUserListFile.Location = New System.Drawing.Point(33, 88)
        Me.GroupBoxUserListFile.Name = "GroupBoxUserListFile"
        Me.GroupBoxUserListFile.Size = New System.Drawing.Size(682, 399)
        Me.GroupBoxUserListFile.TabIndex = 80
        Me.GroupBoxUserListFile.TabStop = False
        Me.GroupBoxUserListFile.Text = "User List File"
        '
        'ButtonUserListPrint
        '
        Me.ButtonUserListPrint.Location = New System.Drawing.Point(564, 19)
        Me.ButtonUserListPrint.Name = "ButtonUserListPrint"
        Me.ButtonUserListPrint.Size = New System.Drawing.Size(48, 23)
        Me.ButtonUserListPrint.TabIndex = 101
        Me.ButtonUserListPrint.Text = "PRINT"
        Me.ToolTip1.SetToolTip(Me.ButtonUserListPrint, "Press to print the current user list" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to allow the user to s" & _
                "elect the printer")
        Me.ButtonUserListPrint.UseVisualStyleBackColor = True
        '
        'ButtonUserListFileNew
        '
        Me.ButtonUserListFileNew.AutoSize = True
        Me.ButtonUserListFileNew.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonUserListFileNew.Location = New System.Drawing.Point(26, 19)
        Me.ButtonUserListFileNew.Name = "ButtonUserListFileNew"
        Me.ButtonUserListFileNew.Size = New System.Drawing.Size(43, 23)
        Me.ButtonUserListFileNew.TabIndex = 3
        Me.ButtonUserListFileNew.TabStop = False
        Me.ButtonUserListFileNew.Text = "NEW"
        Me.ToolTip1.SetToolTip(Me.ButtonUserListFileNew, "Press to clear the user list")
        Me.ButtonUserListFileNew.UseVisualStyleBackColor = True
        '
        'ButtonUserListFileLoad
        '
        Me.ButtonUserListFileLoad.AutoSize = True
        Me.ButtonUserListFileLoad.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonUserListFileLoad.Location = New System.Drawing.Point(75, 19)
        Me.ButtonUserListFileLoad.Name = "ButtonUserListFileLoad"
        Me.ButtonUserListFileLoad.Size = New System.Drawing.Size(46, 23)
        Me.ButtonUserListFileLoad.TabIndex = 100
        Me.ButtonUserListFileLoad.TabStop = False
        Me.ButtonUserListFileLoad.Text = "LOAD"
        Me.ToolTip1.SetToolTip(Me.ButtonUserListFileLoad, "Press to load an existing user list file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to select an existi" & _
                "ng file")
        Me.ButtonUserListFileLoad.UseVisualStyleBackColor = True
        '
        'LabelUserListStatus
        '
        Me.LabelUserListStatus.AutoSize = True
        Me.LabelUserListStatus.Location = New System.Drawing.Point(178, 24)
        Me.LabelUserListStatus.Name = "LabelUserListStatus"
        Me.LabelUserListStatus.Size = New System.Drawing.Size(99, 13)
        Me.LabelUserListStatus.TabIndex = 99
        Me.LabelUserListStatus.Text = "Changes not saved"
        Me.ToolTip1.SetToolTip(Me.LabelUserListStatus, "Shown when changes have been made which have not been saved." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If changes are not" & _
                " saved then they will lost when the program closes")
        '
        'ComboBoxUserListLevel12
        '
        Me.ComboBoxUserListLevel12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel12.FormattingEnabled = True
        Me.ComboBoxUserListLevel12.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel12.Location = New System.Drawing.Point(537, 357)
        Me.ComboBoxUserListLevel12.Name = "ComboBoxUserListLevel12"
        Me.ComboBoxUserListLevel12.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel12.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel12, resources.GetString("ComboBoxUserListLevel12.ToolTip"))
        '
        'ComboBoxUserListLevel11
        '
        Me.ComboBoxUserListLevel11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel11.FormattingEnabled = True
        Me.ComboBoxUserListLevel11.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel11.Location = New System.Drawing.Point(537, 331)
        Me.ComboBoxUserListLevel11.Name = "ComboBoxUserListLevel11"
        Me.ComboBoxUserListLevel11.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel11.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel11, resources.GetString("ComboBoxUserListLevel11.ToolTip"))
        '
        'ComboBoxUserListLevel10
        '
        Me.ComboBoxUserListLevel10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel10.FormattingEnabled = True
        Me.ComboBoxUserListLevel10.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel10.Location = New System.Drawing.Point(537, 305)
        Me.ComboBoxUserListLevel10.Name = "ComboBoxUserListLevel10"
        Me.ComboBoxUserListLevel10.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel10.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel10, resources.GetString("ComboBoxUserListLevel10.ToolTip"))
        '
        'ComboBoxUserListLevel9
        '
        Me.ComboBoxUserListLevel9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel9.FormattingEnabled = True
        Me.ComboBoxUserListLevel9.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel9.Location = New System.Drawing.Point(537, 279)
        Me.ComboBoxUserListLevel9.Name = "ComboBoxUserListLevel9"
        Me.ComboBoxUserListLevel9.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel9.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel9, resources.GetString("ComboBoxUserListLevel9.ToolTip"))
        '
        'ComboBoxUserListLevel8
        '
        Me.ComboBoxUserListLevel8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel8.FormattingEnabled = True
        Me.ComboBoxUserListLevel8.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel8.Location = New System.Drawing.Point(537, 253)
        Me.ComboBoxUserListLevel8.Name = "ComboBoxUserListLevel8"
        Me.ComboBoxUserListLevel8.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel8.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel8, resources.GetString("ComboBoxUserListLevel8.ToolTip"))
        '
        'ComboBoxUserListLevel7
        '
        Me.ComboBoxUserListLevel7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel7.FormattingEnabled = True
        Me.ComboBoxUserListLevel7.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel7.Location = New System.Drawing.Point(537, 227)
        Me.ComboBoxUserListLevel7.Name = "ComboBoxUserListLevel7"
        Me.ComboBoxUserListLevel7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel7.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel7, resources.GetString("ComboBoxUserListLevel7.ToolTip"))
        '
        'ComboBoxUserListLevel6
        '
        Me.ComboBoxUserListLevel6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel6.FormattingEnabled = True
        Me.ComboBoxUserListLevel6.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel6.Location = New System.Drawing.Point(537, 201)
        Me.ComboBoxUserListLevel6.Name = "ComboBoxUserListLevel6"
        Me.ComboBoxUserListLevel6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel6.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel6, resources.GetString("ComboBoxUserListLevel6.ToolTip"))
        '
        'ComboBoxUserListLevel5
        '
        Me.ComboBoxUserListLevel5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel5.FormattingEnabled = True
        Me.ComboBoxUserListLevel5.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel5.Location = New System.Drawing.Point(537, 175)
        Me.ComboBoxUserListLevel5.Name = "ComboBoxUserListLevel5"
        Me.ComboBoxUserListLevel5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel5.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel5, resources.GetString("ComboBoxUserListLevel5.ToolTip"))
        '
        'ComboBoxUserListLevel4
        '
        Me.ComboBoxUserListLevel4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel4.FormattingEnabled = True
        Me.ComboBoxUserListLevel4.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel4.Location = New System.Drawing.Point(537, 149)
        Me.ComboBoxUserListLevel4.Name = "ComboBoxUserListLevel4"
        Me.ComboBoxUserListLevel4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel4.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel4, resources.GetString("ComboBoxUserListLevel4.ToolTip"))
        '
        'ComboBoxUserListLevel3
        '
        Me.ComboBoxUserListLevel3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel3.FormattingEnabled = True
        Me.ComboBoxUserListLevel3.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel3.Location = New System.Drawing.Point(537, 123)
        Me.ComboBoxUserListLevel3.Name = "ComboBoxUserListLevel3"
        Me.ComboBoxUserListLevel3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel3.TabIndex = 11
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelOverallProgress As System.Windows.Forms.Label
    Friend WithEvents TextBoxRunTestSequenceFile As System.Windows.Forms.TextBox
    Friend WithEvents LabelRunTestSequenceFile As System.Windows.Forms.Label
    Friend WithEvents GroupBoxRunResults As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxRunStatus As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Work in its handler blocks the form, and
    ''' ticks do not overlap unless the handler pumps messages.
    ''' </summary>
    Friend WithEvents RunTimer As System.Windows.Forms.Timer
    Friend WithEvents LabelStepActivity As System.Windows.Forms.Label
    Friend WithEvents TextBoxRunActivity As System.Windows.Forms.TextBox
    Friend WithEvents LabelSysConfigTesterGPIBAddr As System.Windows.Forms.Label
    Friend WithEvents LabelSysConfigTesterGPIBBoard As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSysConfigTesterGPIBBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSysConfigSwitchGPIBAddr As System.Windows.Forms.Label
    Friend WithEvents LabelSysConfigSwitchGPIBBoard As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSysConfigSwitchGPIBBoard As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxSysConfigTesterGPIBType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSysConfigTesterGPIBType As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSysConfigSwitchGPIBType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSysConfigSwitchGPIBType As System.Windows.Forms.Label
    Friend WithEvents GroupBoxUtilityRegistration As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonUtilityRegistrationKey As System.Windows.Forms.Button
    Friend WithEvents TextBoxUtilityRegistrationKey As System.Windows.Forms.TextBox
    Friend WithEvents LabelUtilityRegistrationKey As System.Windows.Forms.Label
    Friend WithEvents LabelUtilityRegistrationStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' This timer also ticks on the UI thread, so its handler competes with RunTimer and with user
    ''' input for the same thread.
    ''' </summary>
    Friend WithEvents RegistrationTimer As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxSequenceGeneralNoFailARC As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSysConfigTesterRS232DelayUnits As System.Windows.Forms.Label
    Friend WithEvents LabelSysConfigTesterRS232Delay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownConfigTesterRS232Delay As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSysConfigTesterModel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSysConfigTesterModel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDCWLeakageUnits As System.Windows.Forms.Label
    Friend WithEvents ComboBoxACWFrequency As System.Windows.Forms.ComboBox
    Friend WithEvents LabelACWLeakageUnit As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDCIRLevel As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDCIRLeakageUnit As System.Windows.Forms.Label
    Friend WithEvents LabelGBLoadUnit As System.Windows.Forms.Label
    Friend WithEvents LabelLowOhmLoadUnit As System.Windows.Forms.Label
    Friend WithEvents LabelDCWNotAvailable As System.Windows.Forms.Label
    Friend WithEvents LabelACWNotAvailable As System.Windows.Forms.Label
    Friend WithEvents LabelDCIRNotAvailable As System.Windows.Forms.Label
    Friend WithEvents LabelGBNotAvailable As System.Windows.Forms.Label
    Friend WithEvents LabelLowOhmsNotAvailable As System.Windows.Forms.Label
    Friend WithEvents LabelSwitchNotAvailable As System.Windows.Forms.Label
    Friend WithEvents CheckBoxContinuousRunFail As System.Windows.Forms.CheckBox
    Friend WithEvents ResultFileFormatPage As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxResultsIncludeMeasType As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsIncludeAttempted As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsIncludeHDR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsIncludeStepType As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsStepDefinition As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsBlankFields As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsStepNum As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsIncludeNonMeas As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsUniqueHDRFields As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsPadFields As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsIncludeTestLevel As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxResultsOnlyAttempted As System.Windows.Forms.CheckBox
    Friend WithEvents LabelResultsFileFormatChanged As System.Windows.Forms.Label
    Friend WithEvents ButtonResultsFileLoad As System.Windows.Forms.Button
    Friend WithEvents ButtonResultsFileSave As System.Windows.Forms.Button
    Friend WithEvents LabelResultsFileFormatFile As System.Windows.Forms.Label
    Friend WithEvents TextBoxButtonResultsFileDefName As System.Windows.Forms.TextBox
    Friend WithEvents ButtonREsultsFormatDefault As System.Windows.Forms.Button
    Friend WithEvents CheckBoxContinuousRun As System.Windows.Forms.CheckBox
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents UserLoginPage As System.Windows.Forms.TabPage
    Friend WithEvents SystemConfigurePage As System.Windows.Forms.TabPage
    Friend WithEvents TestSequencePage As System.Windows.Forms.TabPage
    Friend WithEvents RunTestSequencePage As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxLoginUserName As System.Windows.Forms.TextBox
    Friend WithEvents LabelLoginUserName As System.Windows.Forms.Label
    Friend WithEvents LabelLoginStatus As System.Windows.Forms.Label
    Friend WithEvents TextBoxLoginPassword As System.Windows.Forms.TextBox
    Friend WithEvents LabelLoginPassword As System.Windows.Forms.Label
    Friend WithEvents VScrollBarUserList As System.Windows.Forms.VScrollBar
    Friend WithEvents ButtonUserListFileSave As System.Windows.Forms.Button
    Friend WithEvents LabelUserListFileName As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserListFile As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLogout As System.Windows.Forms.Button
    Friend WithEvents GroupBoxUserListFile As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLoginUserNameHeading As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserListName1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelLoginPasswordHeading As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUserListLevel4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel2 As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLoginAccessLevelHeading As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUserListLevel1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxUserListName12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxUserListPassword2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxUserListLevel12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxUserListLevel5 As System.Windows.Forms.ComboBox
    Friend WithEvents ButtonSysConfigLoad As System.Windows.Forms.Button
    Friend WithEvents ButtonSysConfigSave As System.Windows.Forms.Button
    Friend WithEvents TextBoxSysConfigFilename As System.Windows.Forms.TextBox
    Friend WithEvents LabelSysConfigFileName As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSysConfigTester As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSysConfigTesterInterface As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSysConfigTesterGPIBAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxSysConfigTesterRS232Port As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonSysConfigTesterGPIB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSysConfigTesterRS232 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSysConfigChanged As System.Windows.Forms.Label
    Friend WithEvents LabelSequenceFileName As System.Windows.Forms.Label
    Friend WithEvents TextBoxSequenceFilename As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSequenceSaveFile As System.Windows.Forms.Button
    Friend WithEvents ButtonSequenceLoadFile As System.Windows.Forms.Button
    Friend WithEvents ButtonSequenceNew As System.Windows.Forms.Button
    Friend WithEvents LabelSequenceTotalSteps As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSequenceStepNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelSequenceStepNumber As System.Windows.Forms.Label
    Friend WithEvents ButtonSequencePrint As System.Windows.Forms.Button
    Friend WithEvents TabControlSequenceStep As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSequenceDCW As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequenceACW As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequenceDCIR As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequenceGB As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequenceLowOhms As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequencePause As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSequenceSwitch As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSequenceDeleteStep As System.Windows.Forms.Button
    Friend WithEvents ButtonSequenceInsertStep As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownDCWLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepDCWLevel As System.Windows.Forms.Label
    Friend WithEvents RadioButtonDCWRampRate As System.Windows.Forms.RadioButton
    Friend WithEvents LabelDCWRampRateUnit As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDCWRampRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonDCWRampTime As System.Windows.Forms.RadioButton
    Friend WithEvents LabelDCWRampTimeUnit As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDCWRampTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepDCWRamp As System.Windows.Forms.Label
    Friend WithEvents LabelStepDCWLevelUnits As System.Windows.Forms.Label
    Friend WithEvents LabelDCWDwellTimeUnit As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDCWDwellTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepDCWDwell As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepDCWMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxStepDCWTiming As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDCWArcUnits As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDCWArc As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownDCWArcCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDCWArc As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDCWMinLeakage As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDCWLeakage As System.Windows.Forms.Label
    Friend WithEvents ButtonSequenceNewStep As System.Windows.Forms.Button
    Friend WithEvents CheckBoxDCWContinue As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownDCWMaxLeakage As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDCWLeakageTo As System.Windows.Forms.Label
    Friend WithEvents GroupBoxACWMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownACWMaxLeakage1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelACWLeakage1To As System.Windows.Forms.Label
    Friend WithEvents CheckBoxACWContinue As System.Windows.Forms.CheckBox
    Friend WithEvents LabelACWArcUnits As System.Windows.Forms.Label
    Friend WithEvents CheckBoxACWArc As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownACWArcCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelACWArc As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownACWMinLeakage1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelACWLeakage1 As System.Windows.Forms.Label
    Friend WithEvents LabelStepACWLevelUnits As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownACWLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepACWLevel As System.Windows.Forms.Label
    Friend WithEvents GroupBoxACWTiming As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownACWRampRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownACWRampTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelACWRampTimeUnit As System.Windows.Forms.Label
    Friend WithEvents LabelStepACWDwell As System.Windows.Forms.Label
    Friend WithEvents RadioButtonACWRampTime As System.Windows.Forms.RadioButton
    Friend WithEvents LabelStepACWRamp As System.Windows.Forms.Label
    Friend WithEvents LabelACWRampRateUnit As System.Windows.Forms.Label
    Friend WithEvents RadioButtonACWRampRate As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDownACWDwellTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepACWDwellUnits As System.Windows.Forms.Label
    Friend WithEvents LabelStepACWFreq As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepDCIRMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxDCIRNoMaxLeakage As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownDCIRMaxLeakage As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDCIRLeakageTo As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDCIRContinue As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownDCIRMinLeakage As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelDCIRLeakage As System.Windows.Forms.Label
    Friend WithEvents LabelStepDCIRLevel As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepDCIRTiming As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStepDCIRDwell As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownDCIRDwellTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepDCIRDwellUnits As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDCIREndTest As System.Windows.Forms.ComboBox
    Friend WithEvents LabelStepDCIREnd As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepGBMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownGBMaxLoad As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelGBLoadTo As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGBContinue As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownGBMinLoad As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelGBLoad As System.Windows.Forms.Label
    Friend WithEvents LabelStepGBLevelUnits As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGBLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepGBLevel As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepGBTiming As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStepGBDwell As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownGBDwellTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelGBDwellUnits As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepLoOhmsMeasurements As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownLoOhmsMaxLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepLoOhmsLoadTo As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoOhmsContinue As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownLoOhmsMinLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepLoOhmsLoad As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStepLoOhmsTiming As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStepLoOhmsTestTime As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownLoOhmsTestTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepLoOhmsTestTimeUnits As System.Windows.Forms.Label
    Friend WithEvents TabPageSequenceHold As System.Windows.Forms.TabPage
    Friend WithEvents LabelStepPauseDelay As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPauseDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepPauseDelayUnits As System.Windows.Forms.Label
    Friend WithEvents LabelStepSwitchPostDelayUnits As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSwitchPostDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepSwitchPostDelay As System.Windows.Forms.Label
    Friend WithEvents LabelStepSwitchPreDelayUnits As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSwitchPreDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepSwitchPreDelay As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSysConfigSwitches As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonSysConfigPrint As System.Windows.Forms.Button
    Friend WithEvents LabelStepHoldTimeout As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownHoldTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelStepHoldTimeoutUnits As System.Windows.Forms.Label
    Friend WithEvents TextBoxRunStatus As System.Windows.Forms.TextBox
    Friend WithEvents OverallProgressBarRun As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonRun As Button
    Friend WithEvents ButtonRunPrint As Button
    Friend WithEvents ButtonRunSave As Button
    Friend WithEvents LabelStepHoldMessage As Label
    Friend WithEvents TextBoxHoldMessageLine1 As TextBox
    Friend WithEvents TextBoxRunDUTModel As TextBox
    Friend WithEvents LabelRunDUTModel As Label
    Friend WithEvents LabelSequenceDUTModel As Label
    Friend WithEvents TextBoxDUTModelNum As TextBox
    Friend WithEvents CheckBoxRequireSerNum As CheckBox
    Friend WithEvents TextBoxRunDUTSerial As TextBox
    Friend WithEvents LabelRunDUTSerial As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CheckBoxDisableToolTips As CheckBox
    Friend WithEvents LabelSysConfigSwitchesNumber As Label
    Friend WithEvents NumericUpDownSysConfigSwitchGPIBAddr As NumericUpDown
    Friend WithEvents ComboBoxSysConfigSwitchRS232Baud As ComboBox
    Friend WithEvents ComboBoxSysConfigSwitchRS232Port As ComboBox
    Friend WithEvents RadioButtonSysConfigSwitchGPIB As RadioButton
    Friend WithEvents RadioButtonSysConfigSwitchRS232 As RadioButton
    Friend WithEvents NumericUpDownSysConfigSwitchSelected As NumericUpDown
    Friend WithEvents LabelSysConfigSwitchIfaceUnit As Label
    Friend WithEvents LabelSysConfigSwitchesModel As Label
    Friend WithEvents ComboBoxSysConfigSwitchModel As ComboBox
    Friend WithEvents NumericUpDownSysConfigSwitchTotal As NumericUpDown
    Friend WithEvents GroupBoxSwitchBank0 As GroupBox
    Friend WithEvents CheckBoxSwitch5 As CheckBox
    Friend WithEvents CheckBoxSwitch4 As CheckBox
    Friend WithEvents CheckBoxSwitch3 As CheckBox
    Friend WithEvents CheckBoxSwitch2 As CheckBox
    Friend WithEvents CheckBoxSwitch1 As CheckBox
    Friend WithEvents NumericUpDownSwitchSelectedNum As NumericUpDown
    Friend WithEvents LabelStepSwitchNum As Label
    Friend WithEvents GroupBoxSwitchBank2 As GroupBox
    Friend WithEvents CheckBoxSwitch24 As CheckBox
    Friend WithEvents CheckBoxSwitch23 As CheckBox
    Friend WithEvents CheckBoxSwitch22 As CheckBox
    Friend WithEvents CheckBoxSwitch21 As CheckBox
    Friend WithEvents CheckBoxSwitch20 As CheckBox
    Friend WithEvents CheckBoxSwitch19 As CheckBox
    Friend WithEvents CheckBoxSwitch18 As CheckBox
    Friend WithEvents CheckBoxSwitch17 As CheckBox
    Friend WithEvents GroupBoxSwitchBank1 As GroupBox
    Friend WithEvents CheckBoxSwitch16 As CheckBox
    Friend WithEvents CheckBoxSwitch15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSwitchBank7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSwitch64 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch63 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch62 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch61 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch60 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch59 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch58 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch57 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSwitchBank6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSwitch56 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch55 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch54 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch53 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch52 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch50 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch49 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSwitchBank5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSwitch48 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch47 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch46 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch45 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch44 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch43 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch42 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch41 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSwitchBank4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSwitch40 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch38 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch37 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch36 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch35 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch34 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch33 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxSwitchBank3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxSwitch32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch29 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSwitch25 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSwitchAllOff As System.Windows.Forms.Button
    Friend WithEvents GroupBoxSysConfigSwitchInterface As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxStepSwitchStates As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSequenceAutoSaveFileName As System.Windows.Forms.Label
    Friend WithEvents LabelSequencePrintDetail As System.Windows.Forms.Label
    Friend WithEvents ComboBoxAutoPrintDetail As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxAutoPrintPass As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoPrintFail As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAutoSaveFileName As System.Windows.Forms.Button
    Friend WithEvents TextBoxAutoSaveFileName As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxAutoSavePass As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAutoSaveFail As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRunPassFail As System.Windows.Forms.Label
    Friend WithEvents ButtonRunContinue As System.Windows.Forms.Button
    Friend WithEvents ButtonUserListFileNew As System.Windows.Forms.Button
    Friend WithEvents ButtonUserListFileLoad As System.Windows.Forms.Button
    Friend WithEvents LabelUserListStatus As System.Windows.Forms.Label
    Friend WithEvents ButtonUserListPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TabControlSequenceSetup As System.Windows.Forms.TabControl
    Friend WithEvents TabPageTestSteps As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSaveReportResults As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxSequenceReportResults As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSequenceSaveResults As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxSequenceDUTInfo As System.Windows.Forms.GroupBox
    Friend WithEvents UtilitiesPage As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxAutoPrintDefaultPrinter As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSequenceChanged As System.Windows.Forms.Label
    Friend WithEvents TextBoxHoldMessageLine5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHoldMessageLine4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHoldMessageLine3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHoldMessageLine2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxSequenceStart As System.Windows.Forms.GroupBox
    Friend WithEvents LabelStepProgress As System.Windows.Forms.Label
    Friend WithEvents StepProgressBarRun As System.Windows.Forms.ProgressBar
End Class
