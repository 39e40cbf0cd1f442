Partial Class Form1
    Inherits System.Windows.Forms.Form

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
End Class
