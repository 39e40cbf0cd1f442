Partial Class Form1
    Inherits System.Windows.Forms.Form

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
