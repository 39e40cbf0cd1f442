Partial Class Form1
    Inherits System.Windows.Forms.Form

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
End Class
