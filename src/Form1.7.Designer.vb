Partial Class Form1
    Inherits System.Windows.Forms.Form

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
End Class
