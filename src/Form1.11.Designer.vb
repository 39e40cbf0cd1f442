Partial Class Form1
    Inherits System.Windows.Forms.Form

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
End Class
