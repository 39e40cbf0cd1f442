Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel3, resources.GetString("ComboBoxUserListLevel3.ToolTip"))
        Me.ComboBoxUserListLevel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel2.FormattingEnabled = True
        Me.ComboBoxUserListLevel2.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel2.Location = New System.Drawing.Point(537, 97)
        Me.ComboBoxUserListLevel2.Name = "ComboBoxUserListLevel2"
        Me.ComboBoxUserListLevel2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel2.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel2, resources.GetString("ComboBoxUserListLevel2.ToolTip"))
        Me.LabelLoginAccessLevelHeading.AutoSize = True
        Me.LabelLoginAccessLevelHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginAccessLevelHeading.Location = New System.Drawing.Point(562, 55)
        Me.LabelLoginAccessLevelHeading.Name = "LabelLoginAccessLevelHeading"
        Me.LabelLoginAccessLevelHeading.Size = New System.Drawing.Size(71, 13)
        Me.LabelLoginAccessLevelHeading.TabIndex = 87
        Me.LabelLoginAccessLevelHeading.Text = "Access Level"
        Me.ComboBoxUserListLevel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUserListLevel1.FormattingEnabled = True
        Me.ComboBoxUserListLevel1.Items.AddRange(New Object() {"FULL USER", "NORMAL USER", "RUN ONLY USER"})
        Me.ComboBoxUserListLevel1.Location = New System.Drawing.Point(537, 71)
        Me.ComboBoxUserListLevel1.Name = "ComboBoxUserListLevel1"
        Me.ComboBoxUserListLevel1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxUserListLevel1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBoxUserListLevel1, resources.GetString("ComboBoxUserListLevel1.ToolTip"))
        Me.TextBoxUserListName12.Location = New System.Drawing.Point(59, 357)
        Me.TextBoxUserListName12.MaxLength = usernamelength
        Me.TextBoxUserListName12.Name = "TextBoxUserListName12"
        Me.TextBoxUserListName12.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName12.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName12, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword12.Location = New System.Drawing.Point(298, 357)
        Me.TextBoxUserListPassword12.MaxLength = usernamelength
        Me.TextBoxUserListPassword12.Name = "TextBoxUserListPassword12"
        Me.TextBoxUserListPassword12.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword12.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword12, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName11.Location = New System.Drawing.Point(59, 331)
        Me.TextBoxUserListName11.MaxLength = usernamelength
        Me.TextBoxUserListName11.Name = "TextBoxUserListName11"
        Me.TextBoxUserListName11.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName11.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName11, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword11.Location = New System.Drawing.Point(298, 331)
        Me.TextBoxUserListPassword11.MaxLength = usernamelength
        Me.TextBoxUserListPassword11.Name = "TextBoxUserListPassword11"
        Me.TextBoxUserListPassword11.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword11.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword11, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName10.Location = New System.Drawing.Point(59, 305)
        Me.TextBoxUserListName10.MaxLength = usernamelength
        Me.TextBoxUserListName10.Name = "TextBoxUserListName10"
        Me.TextBoxUserListName10.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName10.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName10, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword10.Location = New System.Drawing.Point(298, 305)
        Me.TextBoxUserListPassword10.MaxLength = usernamelength
        Me.TextBoxUserListPassword10.Name = "TextBoxUserListPassword10"
        Me.TextBoxUserListPassword10.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword10.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword10, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName9.Location = New System.Drawing.Point(59, 279)
        Me.TextBoxUserListName9.MaxLength = usernamelength
        Me.TextBoxUserListName9.Name = "TextBoxUserListName9"
        Me.TextBoxUserListName9.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName9.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName9, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword9.Location = New System.Drawing.Point(298, 279)
        Me.TextBoxUserListPassword9.MaxLength = usernamelength
        Me.TextBoxUserListPassword9.Name = "TextBoxUserListPassword9"
        Me.TextBoxUserListPassword9.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword9.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword9, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName8.Location = New System.Drawing.Point(59, 253)
        Me.TextBoxUserListName8.MaxLength = usernamelength
        Me.TextBoxUserListName8.Name = "TextBoxUserListName8"
        Me.TextBoxUserListName8.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName8.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName8, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword8.Location = New System.Drawing.Point(298, 253)
        Me.TextBoxUserListPassword8.MaxLength = usernamelength
        Me.TextBoxUserListPassword8.Name = "TextBoxUserListPassword8"
        Me.TextBoxUserListPassword8.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword8.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword8, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName7.Location = New System.Drawing.Point(59, 227)
        Me.TextBoxUserListName7.MaxLength = usernamelength
        Me.TextBoxUserListName7.Name = "TextBoxUserListName7"
        Me.TextBoxUserListName7.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName7.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName7, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword7.Location = New System.Drawing.Point(298, 227)
        Me.TextBoxUserListPassword7.MaxLength = usernamelength
        Me.TextBoxUserListPassword7.Name = "TextBoxUserListPassword7"
        Me.TextBoxUserListPassword7.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword7.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword7, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName6.Location = New System.Drawing.Point(59, 201)
        Me.TextBoxUserListName6.MaxLength = usernamelength
        Me.TextBoxUserListName6.Name = "TextBoxUserListName6"
        Me.TextBoxUserListName6.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName6.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName6, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword6.Location = New System.Drawing.Point(298, 201)
        Me.TextBoxUserListPassword6.MaxLength = usernamelength
        Me.TextBoxUserListPassword6.Name = "TextBoxUserListPassword6"
        Me.TextBoxUserListPassword6.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword6.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword6, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName5.Location = New System.Drawing.Point(59, 175)
        Me.TextBoxUserListName5.MaxLength = usernamelength
        Me.TextBoxUserListName5.Name = "TextBoxUserListName5"
        Me.TextBoxUserListName5.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName5.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName5, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword5.Location = New System.Drawing.Point(298, 175)
        Me.TextBoxUserListPassword5.MaxLength = usernamelength
        Me.TextBoxUserListPassword5.Name = "TextBoxUserListPassword5"
        Me.TextBoxUserListPassword5.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword5.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword5, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName4.Location = New System.Drawing.Point(59, 149)
        Me.TextBoxUserListName4.MaxLength = usernamelength
        Me.TextBoxUserListName4.Name = "TextBoxUserListName4"
        Me.TextBoxUserListName4.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName4.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName4, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword4.Location = New System.Drawing.Point(298, 149)
        Me.TextBoxUserListPassword4.MaxLength = usernamelength
        Me.TextBoxUserListPassword4.Name = "TextBoxUserListPassword4"
        Me.TextBoxUserListPassword4.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword4.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword4, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName3.Location = New System.Drawing.Point(59, 123)
        Me.TextBoxUserListName3.MaxLength = usernamelength
        Me.TextBoxUserListName3.Name = "TextBoxUserListName3"
        Me.TextBoxUserListName3.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName3.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName3, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword3.Location = New System.Drawing.Point(298, 123)
        Me.TextBoxUserListPassword3.MaxLength = usernamelength
        Me.TextBoxUserListPassword3.Name = "TextBoxUserListPassword3"
        Me.TextBoxUserListPassword3.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword3.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword3, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TextBoxUserListName2.Location = New System.Drawing.Point(59, 97)
        Me.TextBoxUserListName2.MaxLength = usernamelength
        Me.TextBoxUserListName2.Name = "TextBoxUserListName2"
        Me.TextBoxUserListName2.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName2.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName2, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword2.Location = New System.Drawing.Point(298, 97)
        Me.TextBoxUserListPassword2.MaxLength = usernamelength
        Me.TextBoxUserListPassword2.Name = "TextBoxUserListPassword2"
        Me.TextBoxUserListPassword2.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword2, "Password for this user name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LabelLoginUserNameHeading.AutoSize = True
        Me.LabelLoginUserNameHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginUserNameHeading.Location = New System.Drawing.Point(131, 55)
        Me.LabelLoginUserNameHeading.Name = "LabelLoginUserNameHeading"
        Me.LabelLoginUserNameHeading.Size = New System.Drawing.Size(89, 13)
        Me.LabelLoginUserNameHeading.TabIndex = 12
        Me.LabelLoginUserNameHeading.Text = "Login User Name"
        Me.VScrollBarUserList.LargeChange = 12
        Me.VScrollBarUserList.Location = New System.Drawing.Point(26, 71)
        Me.VScrollBarUserList.Maximum = 23
        Me.VScrollBarUserList.Name = "VScrollBarUserList"
        Me.VScrollBarUserList.Size = New System.Drawing.Size(17, 306)
        Me.VScrollBarUserList.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.VScrollBarUserList, "Allows the user to scroll through the entire list of user names, passwords and ac" & _
                "cess levels" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A maximum of 24 names/passwords may be defined")
        Me.ButtonUserListFileSave.AutoSize = True
        Me.ButtonUserListFileSave.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ButtonUserListFileSave.Location = New System.Drawing.Point(127, 19)
        Me.ButtonUserListFileSave.Name = "ButtonUserListFileSave"
        Me.ButtonUserListFileSave.Size = New System.Drawing.Size(45, 23)
        Me.ButtonUserListFileSave.TabIndex = 63
        Me.ButtonUserListFileSave.TabStop = False
        Me.ButtonUserListFileSave.Text = "SAVE"
        Me.ToolTip1.SetToolTip(Me.ButtonUserListFileSave, "Press to save the user list file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to select a fi" & _
                "lename" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the file exists it will be overwritten" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The user can use an" & _
                "y filename and extension")
        Me.ButtonUserListFileSave.UseVisualStyleBackColor = True
        Me.TextBoxUserListName1.Location = New System.Drawing.Point(59, 71)
        Me.TextBoxUserListName1.MaxLength = usernamelength
        Me.TextBoxUserListName1.Name = "TextBoxUserListName1"
        Me.TextBoxUserListName1.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListName1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListName1, "User name to be used for login" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter a blank name to remove " & _
                "a user")
        Me.TextBoxUserListPassword1.Location = New System.Drawing.Point(298, 71)
        Me.TextBoxUserListPassword1.MaxLength = usernamelength
        Me.TextBoxUserListPassword1.Name = "TextBoxUserListPassword1"
        Me.TextBoxUserListPassword1.Size = New System.Drawing.Size(233, 20)
        Me.TextBoxUserListPassword1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TextBoxUserListPassword1, "Password for this user name")
        Me.LabelLoginPasswordHeading.AutoSize = True
        Me.LabelLoginPasswordHeading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLoginPasswordHeading.Location = New System.Drawing.Point(388, 55)
        Me.LabelLoginPasswordHeading.Name = "LabelLoginPasswordHeading"
        Me.LabelLoginPasswordHeading.Size = New System.Drawing.Size(53, 13)
        Me.LabelLoginPasswordHeading.TabIndex = 13
        Me.LabelLoginPasswordHeading.Text = "Password"
        Me.SystemConfigurePage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.SystemConfigurePage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SystemConfigurePage.Controls.Add(Me.ButtonSysConfigPrint)
        Me.SystemConfigurePage.Controls.Add(Me.LabelSysConfigChanged)
        Me.SystemConfigurePage.Controls.Add(Me.GroupBoxSysConfigTester)
        Me.SystemConfigurePage.Controls.Add(Me.ButtonSysConfigLoad)
        Me.SystemConfigurePage.Controls.Add(Me.ButtonSysConfigSave)
        Me.SystemConfigurePage.Controls.Add(Me.LabelSysConfigFileName)
        Me.SystemConfigurePage.Controls.Add(Me.GroupBoxSysConfigSwitches)
        Me.SystemConfigurePage.Controls.Add(Me.TextBoxSysConfigFilename)
        Me.SystemConfigurePage.Location = New System.Drawing.Point(4, 22)
        Me.SystemConfigurePage.Name = "SystemConfigurePage"
        Me.SystemConfigurePage.Padding = New System.Windows.Forms.Padding(3)
        Me.SystemConfigurePage.Size = New System.Drawing.Size(752, 507)
        Me.SystemConfigurePage.TabIndex = 1
        Me.SystemConfigurePage.Text = "SYSTEM CONFIGURE"
        Me.ButtonSysConfigPrint.Location = New System.Drawing.Point(31, 6)
        Me.ButtonSysConfigPrint.Name = "ButtonSysConfigPrint"
        Me.ButtonSysConfigPrint.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSysConfigPrint.TabIndex = 15
        Me.ButtonSysConfigPrint.Text = "PRINT"
        Me.ToolTip1.SetToolTip(Me.ButtonSysConfigPrint, "Press to print the present system configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to selec" & _
                "t the printer")
        Me.ButtonSysConfigPrint.UseVisualStyleBackColor = True
        Me.LabelSysConfigChanged.AutoSize = True
        Me.LabelSysConfigChanged.Location = New System.Drawing.Point(328, 40)
        Me.LabelSysConfigChanged.Name = "LabelSysConfigChanged"
        Me.LabelSysConfigChanged.Size = New System.Drawing.Size(103, 13)
        Me.LabelSysConfigChanged.TabIndex = 11
        Me.LabelSysConfigChanged.Text = "Changes Not Saved"
        Me.ToolTip1.SetToolTip(Me.LabelSysConfigChanged, "Shows whether any changes made to the system configuration have been saved by the" & _
                " user")
        Me.GroupBoxSysConfigTester.BackColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterModel)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.ComboBoxSysConfigTesterModel)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterRS232DelayUnits)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterRS232Delay)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.NumericUpDownConfigTesterRS232Delay)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.ComboBoxSysConfigTesterGPIBType)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterGPIBType)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterGPIBAddr)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterGPIBBoard)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.NumericUpDownSysConfigTesterGPIBBoard)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.LabelSysConfigTesterInterface)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.NumericUpDownSysConfigTesterGPIBAddr)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.ComboBoxSysConfigTesterRS232Port)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.RadioButtonSysConfigTesterGPIB)
        Me.GroupBoxSysConfigTester.Controls.Add(Me.RadioButtonSysConfigTesterRS232)
        Me.GroupBoxSysConfigTester.Location = New System.Drawing.Point(31, 64)
        Me.GroupBoxSysConfigTester.Name = "GroupBoxSysConfigTester"
        Me.GroupBoxSysConfigTester.Size = New System.Drawing.Size(686, 142)
        Me.GroupBoxSysConfigTester.TabIndex = 6
        Me.GroupBoxSysConfigTester.TabStop = False
        Me.GroupBoxSysConfigTester.Text = "TESTER"
        Me.LabelSysConfigTesterModel.AutoSize = True
        Me.LabelSysConfigTesterModel.Location = New System.Drawing.Point(110, 26)
        Me.LabelSysConfigTesterModel.Name = "LabelSysConfigTesterModel"
        Me.LabelSysConfigTesterModel.Size = New System.Drawing.Size(36, 13)
        Me.LabelSysConfigTesterModel.TabIndex = 52
        Me.LabelSysConfigTesterModel.Text = "Model"
        Me.LabelSysConfigTesterModel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ComboBoxSysConfigTesterModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigTesterModel.FormattingEnabled = True
        Me.ComboBoxSysConfigTesterModel.Items.AddRange(New Object() {"v4", "v60", "v61", "v63", "None", "Any"})
        Me.ComboBoxSysConfigTesterModel.Location = New System.Drawing.Point(153, 23)
        Me.ComboBoxSysConfigTesterModel.Name = "ComboBoxSysConfigTesterModel"
        Me.ComboBoxSysConfigTesterModel.Size = New System.Drawing.Size(65, 21)
        Me.ComboBoxSysConfigTesterModel.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigTesterModel, "Press to select the model of Tester being used" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LabelSysConfigTesterRS232DelayUnits.AutoSize = True
        Me.LabelSysConfigTesterRS232DelayUnits.Location = New System.Drawing.Point(409, 76)
        Me.LabelSysConfigTesterRS232DelayUnits.Name = "LabelSysConfigTesterRS232DelayUnits"
        Me.LabelSysConfigTesterRS232DelayUnits.Size = New System.Drawing.Size(20, 13)
        Me.LabelSysConfigTesterRS232DelayUnits.TabIndex = 50
        Me.LabelSysConfigTesterRS232DelayUnits.Text = "ms"
        Me.LabelSysConfigTesterRS232Delay.AutoSize = True
        Me.LabelSysConfigTesterRS232Delay.Location = New System.Drawing.Point(300, 78)
        Me.LabelSysConfigTesterRS232Delay.Name = "LabelSysConfigTesterRS232Delay"
        Me.LabelSysConfigTesterRS232Delay.Size = New System.Drawing.Size(34, 13)
        Me.LabelSysConfigTesterRS232Delay.TabIndex = 49
        Me.LabelSysConfigTesterRS232Delay.Text = "Delay"
        Me.NumericUpDownConfigTesterRS232Delay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SysConfigRS232Delay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownConfigTesterRS232Delay.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownConfigTesterRS232Delay.Location = New System.Drawing.Point(340, 74)
        Me.NumericUpDownConfigTesterRS232Delay.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownConfigTesterRS232Delay.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownConfigTesterRS232Delay.Name = "NumericUpDownConfigTesterRS232Delay"
        Me.NumericUpDownConfigTesterRS232Delay.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDownConfigTesterRS232Delay.TabIndex = 48
        Me.NumericUpDownConfigTesterRS232Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownConfigTesterRS232Delay, resources.GetString("NumericUpDownConfigTesterRS232Delay.ToolTip"))
        Me.NumericUpDownConfigTesterRS232Delay.Value = My.MySettings.Default.SysConfigRS232Delay
        Me.ComboBoxSysConfigTesterGPIBType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigTesterGPIBType.FormattingEnabled = True
        Me.ComboBoxSysConfigTesterGPIBType.Items.AddRange(New Object() {"NI", "OTHER"})
        Me.ComboBoxSysConfigTesterGPIBType.Location = New System.Drawing.Point(305, 48)
        Me.ComboBoxSysConfigTesterGPIBType.Name = "ComboBoxSysConfigTesterGPIBType"
        Me.ComboBoxSysConfigTesterGPIBType.Size = New System.Drawing.Size(68, 21)
        Me.ComboBoxSysConfigTesterGPIBType.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigTesterGPIBType, "Press to select the type of GPIB Adapter used to interface to the tester" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
                "NI selects any National Instruments adapter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OTHER sele" & _
                "cts any non-National Instruments adapter")
        Me.LabelSysConfigTesterGPIBType.AutoSize = True
        Me.LabelSysConfigTesterGPIBType.Location = New System.Drawing.Point(221, 52)
        Me.LabelSysConfigTesterGPIBType.Name = "LabelSysConfigTesterGPIBType"
        Me.LabelSysConfigTesterGPIBType.Size = New System.Drawing.Size(78, 13)
        Me.LabelSysConfigTesterGPIBType.TabIndex = 41
        Me.LabelSysConfigTesterGPIBType.Text = "Controller Type"
        Me.LabelSysConfigTesterGPIBType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSysConfigTesterGPIBAddr.AutoSize = True
        Me.LabelSysConfigTesterGPIBAddr.Location = New System.Drawing.Point(507, 52)
        Me.LabelSysConfigTesterGPIBAddr.Name = "LabelSysConfigTesterGPIBAddr"
        Me.LabelSysConfigTesterGPIBAddr.Size = New System.Drawing.Size(62, 13)
        Me.LabelSysConfigTesterGPIBAddr.TabIndex = 40
        Me.LabelSysConfigTesterGPIBAddr.Text = "Tester Addr"
        Me.LabelSysConfigTesterGPIBAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSysConfigTesterGPIBBoard.AutoSize = True
        Me.LabelSysConfigTesterGPIBBoard.Location = New System.Drawing.Point(379, 52)
        Me.LabelSysConfigTesterGPIBBoard.Name = "LabelSysConfigTesterGPIBBoard"
        Me.LabelSysConfigTesterGPIBBoard.Size = New System.Drawing.Size(65, 13)
        Me.LabelSysConfigTesterGPIBBoard.TabIndex = 39
        Me.LabelSysConfigTesterGPIBBoard.Text = "Controller ID"
        Me.LabelSysConfigTesterGPIBBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NumericUpDownSysConfigTesterGPIBBoard.Location = New System.Drawing.Point(450, 48)
        Me.NumericUpDownSysConfigTesterGPIBBoard.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDownSysConfigTesterGPIBBoard.Name = "NumericUpDownSysConfigTesterGPIBBoard"
        Me.NumericUpDownSysConfigTesterGPIBBoard.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigTesterGPIBBoard.TabIndex = 38
        Me.NumericUpDownSysConfigTesterGPIBBoard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigTesterGPIBBoard, "Defines the ID # of the GPIB Adaptor used to interface to the tester")
        Me.LabelSysConfigTesterInterface.AutoSize = True
        Me.LabelSysConfigTesterInterface.Location = New System.Drawing.Point(97, 52)
        Me.LabelSysConfigTesterInterface.Name = "LabelSysConfigTesterInterface"
        Me.LabelSysConfigTesterInterface.Size = New System.Drawing.Size(49, 13)
        Me.LabelSysConfigTesterInterface.TabIndex = 37
        Me.LabelSysConfigTesterInterface.Text = "Interface"
        Me.LabelSysConfigTesterInterface.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.NumericUpDownSysConfigTesterGPIBAddr.Location = New System.Drawing.Point(575, 48)
        Me.NumericUpDownSysConfigTesterGPIBAddr.Maximum = New Decimal(New Integer() {29, 0, 0, 0})
        Me.NumericUpDownSysConfigTesterGPIBAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSysConfigTesterGPIBAddr.Name = "NumericUpDownSysConfigTesterGPIBAddr"
        Me.NumericUpDownSysConfigTesterGPIBAddr.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigTesterGPIBAddr.TabIndex = 36
        Me.NumericUpDownSysConfigTesterGPIBAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigTesterGPIBAddr, "Defines the GPIB Address of the tester" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be in the range 1 through 29")
        Me.NumericUpDownSysConfigTesterGPIBAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ComboBoxSysConfigTesterRS232Port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigTesterRS232Port.FormattingEnabled = True
        Me.ComboBoxSysConfigTesterRS232Port.Location = New System.Drawing.Point(224, 74)
        Me.ComboBoxSysConfigTesterRS232Port.Name = "ComboBoxSysConfigTesterRS232Port"
        Me.ComboBoxSysConfigTesterRS232Port.Size = New System.Drawing.Size(68, 21)
        Me.ComboBoxSysConfigTesterRS232Port.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigTesterRS232Port, "Press to select the RS232 port of the computer used to connect to the tester unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & _
                "OTE - only one unit can be connected to a RS232 port")
        Me.RadioButtonSysConfigTesterGPIB.AutoSize = True
        Me.RadioButtonSysConfigTesterGPIB.Location = New System.Drawing.Point(153, 50)
        Me.RadioButtonSysConfigTesterGPIB.Name = "RadioButtonSysConfigTesterGPIB"
        Me.RadioButtonSysConfigTesterGPIB.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonSysConfigTesterGPIB.TabIndex = 32
        Me.RadioButtonSysConfigTesterGPIB.TabStop = True
        Me.RadioButtonSysConfigTesterGPIB.Text = "GPIB"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSysConfigTesterGPIB, "Press to select the interface method between the tester unit and the computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On" & _
                "ly one interface method can be selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonSysConfigTesterGPIB.UseVisualStyleBackColor = True
        Me.RadioButtonSysConfigTesterRS232.AutoSize = True
        Me.RadioButtonSysConfigTesterRS232.Location = New System.Drawing.Point(153, 76)
        Me.RadioButtonSysConfigTesterRS232.Name = "RadioButtonSysConfigTesterRS232"
        Me.RadioButtonSysConfigTesterRS232.Size = New System.Drawing.Size(58, 17)
        Me.RadioButtonSysConfigTesterRS232.TabIndex = 31
        Me.RadioButtonSysConfigTesterRS232.TabStop = True
        Me.RadioButtonSysConfigTesterRS232.Text = "RS232"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSysConfigTesterRS232, "Press to select the interface method between the tester unit and the computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "On" & _
                "ly one interface method can be selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonSysConfigTesterRS232.UseVisualStyleBackColor = True
        Me.ButtonSysConfigLoad.Location = New System.Drawing.Point(247, 6)
        Me.ButtonSysConfigLoad.Name = "ButtonSysConfigLoad"
        Me.ButtonSysConfigLoad.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSysConfigLoad.TabIndex = 3
        Me.ButtonSysConfigLoad.Text = "LOAD"
        Me.ToolTip1.SetToolTip(Me.ButtonSysConfigLoad, "Press to load the system configuration from an existing file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog" & _
                " allowing the user to select the file (the file must exist)")
        Me.ButtonSysConfigLoad.UseVisualStyleBackColor = True
        Me.ButtonSysConfigSave.Location = New System.Drawing.Point(247, 35)
        Me.ButtonSysConfigSave.Name = "ButtonSysConfigSave"
        Me.ButtonSysConfigSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSysConfigSave.TabIndex = 2
        Me.ButtonSysConfigSave.Text = "SAVE"
        Me.ToolTip1.SetToolTip(Me.ButtonSysConfigSave, resources.GetString("ButtonSysConfigSave.ToolTip"))
        Me.ButtonSysConfigSave.UseVisualStyleBackColor = True
        Me.LabelSysConfigFileName.AutoSize = True
        Me.LabelSysConfigFileName.Location = New System.Drawing.Point(157, 11)
        Me.LabelSysConfigFileName.Name = "LabelSysConfigFileName"
        Me.LabelSysConfigFileName.Size = New System.Drawing.Size(88, 13)
        Me.LabelSysConfigFileName.TabIndex = 0
        Me.LabelSysConfigFileName.Text = "Configuration File"
        Me.GroupBoxSysConfigSwitches.Controls.Add(Me.LabelSysConfigSwitchesModel)
        Me.GroupBoxSysConfigSwitches.Controls.Add(Me.ComboBoxSysConfigSwitchModel)
        Me.GroupBoxSysConfigSwitches.Controls.Add(Me.NumericUpDownSysConfigSwitchTotal)
        Me.GroupBoxSysConfigSwitches.Controls.Add(Me.LabelSysConfigSwitchesNumber)
        Me.GroupBoxSysConfigSwitches.Controls.Add(Me.GroupBoxSysConfigSwitchInterface)
        Me.GroupBoxSysConfigSwitches.Location = New System.Drawing.Point(32, 212)
        Me.GroupBoxSysConfigSwitches.Name = "GroupBoxSysConfigSwitches"
        Me.GroupBoxSysConfigSwitches.Size = New System.Drawing.Size(685, 256)
        Me.GroupBoxSysConfigSwitches.TabIndex = 13
        Me.GroupBoxSysConfigSwitches.TabStop = False
        Me.GroupBoxSysConfigSwitches.Text = "SWITCH MATRIX UNITS"
        Me.LabelSysConfigSwitchesModel.AutoSize = True
        Me.LabelSysConfigSwitchesModel.Location = New System.Drawing.Point(181, 49)
        Me.LabelSysConfigSwitchesModel.Name = "LabelSysConfigSwitchesModel"
        Me.LabelSysConfigSwitchesModel.Size = New System.Drawing.Size(36, 13)
        Me.LabelSysConfigSwitchesModel.TabIndex = 39
        Me.LabelSysConfigSwitchesModel.Text = "Model"
        Me.LabelSysConfigSwitchesModel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ComboBoxSysConfigSwitchModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigSwitchModel.FormattingEnabled = True
        Me.ComboBoxSysConfigSwitchModel.Items.AddRange(New Object() {"948", "964"})
        Me.ComboBoxSysConfigSwitchModel.Location = New System.Drawing.Point(223, 45)
        Me.ComboBoxSysConfigSwitchModel.Name = "ComboBoxSysConfigSwitchModel"
        Me.ComboBoxSysConfigSwitchModel.Size = New System.Drawing.Size(91, 21)
        Me.ComboBoxSysConfigSwitchModel.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigSwitchModel, "Press to select the model # of the switch matrix units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All switch matrix" & _
                " units must be of the same model")
        Me.NumericUpDownSysConfigSwitchTotal.Location = New System.Drawing.Point(223, 19)
        Me.NumericUpDownSysConfigSwitchTotal.Maximum = New Decimal(New Integer() {maxnumswitches, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchTotal.Name = "NumericUpDownSysConfigSwitchTotal"
        Me.NumericUpDownSysConfigSwitchTotal.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigSwitchTotal.TabIndex = 37
        Me.NumericUpDownSysConfigSwitchTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigSwitchTotal, "Defines the total number of switch matrix units in the system" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Must be i" & _
                "n the range of 0 through 16")
        Me.NumericUpDownSysConfigSwitchTotal.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LabelSysConfigSwitchesNumber.AutoSize = True
        Me.LabelSysConfigSwitchesNumber.Location = New System.Drawing.Point(41, 23)
        Me.LabelSysConfigSwitchesNumber.Name = "LabelSysConfigSwitchesNumber"
        Me.LabelSysConfigSwitchesNumber.Size = New System.Drawing.Size(176, 13)
        Me.LabelSysConfigSwitchesNumber.TabIndex = 0
        Me.LabelSysConfigSwitchesNumber.Text = "Total Number of Switch Matrix Units"
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.ComboBoxSysConfigSwitchGPIBType)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.LabelSysConfigSwitchGPIBType)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.LabelSysConfigSwitchGPIBAddr)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.LabelSysConfigSwitchGPIBBoard)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.NumericUpDownSysConfigSwitchGPIBBoard)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.NumericUpDownSysConfigSwitchGPIBAddr)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.NumericUpDownSysConfigSwitchSelected)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.ComboBoxSysConfigSwitchRS232Baud)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.LabelSysConfigSwitchIfaceUnit)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.ComboBoxSysConfigSwitchRS232Port)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.RadioButtonSysConfigSwitchRS232)
        Me.GroupBoxSysConfigSwitchInterface.Controls.Add(Me.RadioButtonSysConfigSwitchGPIB)
        Me.GroupBoxSysConfigSwitchInterface.Location = New System.Drawing.Point(27, 99)
        Me.GroupBoxSysConfigSwitchInterface.Name = "GroupBoxSysConfigSwitchInterface"
        Me.GroupBoxSysConfigSwitchInterface.Size = New System.Drawing.Size(630, 127)
        Me.GroupBoxSysConfigSwitchInterface.TabIndex = 49
        Me.GroupBoxSysConfigSwitchInterface.TabStop = False
        Me.GroupBoxSysConfigSwitchInterface.Text = "Interface for each Switch Matrix Unit"
        Me.ComboBoxSysConfigSwitchGPIBType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigSwitchGPIBType.FormattingEnabled = True
        Me.ComboBoxSysConfigSwitchGPIBType.Items.AddRange(New Object() {"NI", "OTHER"})
        Me.ComboBoxSysConfigSwitchGPIBType.Location = New System.Drawing.Point(277, 59)
        Me.ComboBoxSysConfigSwitchGPIBType.Name = "ComboBoxSysConfigSwitchGPIBType"
        Me.ComboBoxSysConfigSwitchGPIBType.Size = New System.Drawing.Size(68, 21)
        Me.ComboBoxSysConfigSwitchGPIBType.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigSwitchGPIBType, "Press to select the type of GPIB Adapter used to interface to this switch unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "N" & _
                "I selects any National Instruments adapter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OTHER selects an" & _
                "y non-National Instruments adapter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LabelSysConfigSwitchGPIBType.AutoSize = True
        Me.LabelSysConfigSwitchGPIBType.Location = New System.Drawing.Point(193, 63)
        Me.LabelSysConfigSwitchGPIBType.Name = "LabelSysConfigSwitchGPIBType"
        Me.LabelSysConfigSwitchGPIBType.Size = New System.Drawing.Size(78, 13)
        Me.LabelSysConfigSwitchGPIBType.TabIndex = 52
        Me.LabelSysConfigSwitchGPIBType.Text = "Controller Type"
        Me.LabelSysConfigSwitchGPIBType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSysConfigSwitchGPIBAddr.AutoSize = True
        Me.LabelSysConfigSwitchGPIBAddr.Location = New System.Drawing.Point(477, 63)
        Me.LabelSysConfigSwitchGPIBAddr.Name = "LabelSysConfigSwitchGPIBAddr"
        Me.LabelSysConfigSwitchGPIBAddr.Size = New System.Drawing.Size(64, 13)
        Me.LabelSysConfigSwitchGPIBAddr.TabIndex = 51
        Me.LabelSysConfigSwitchGPIBAddr.Text = "Switch Addr"
        Me.LabelSysConfigSwitchGPIBAddr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LabelSysConfigSwitchGPIBBoard.AutoSize = True
        Me.LabelSysConfigSwitchGPIBBoard.Location = New System.Drawing.Point(349, 63)
        Me.LabelSysConfigSwitchGPIBBoard.Name = "LabelSysConfigSwitchGPIBBoard"
        Me.LabelSysConfigSwitchGPIBBoard.Size = New System.Drawing.Size(65, 13)
        Me.LabelSysConfigSwitchGPIBBoard.TabIndex = 50
        Me.LabelSysConfigSwitchGPIBBoard.Text = "Controller ID"
        Me.LabelSysConfigSwitchGPIBBoard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.NumericUpDownSysConfigSwitchGPIBBoard.Location = New System.Drawing.Point(420, 59)
        Me.NumericUpDownSysConfigSwitchGPIBBoard.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchGPIBBoard.Name = "NumericUpDownSysConfigSwitchGPIBBoard"
        Me.NumericUpDownSysConfigSwitchGPIBBoard.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigSwitchGPIBBoard.TabIndex = 49
        Me.NumericUpDownSysConfigSwitchGPIBBoard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigSwitchGPIBBoard, "Defines the ID # of the GPIB Adaptor used to interface to this switch unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Location = New System.Drawing.Point(547, 59)
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Maximum = New Decimal(New Integer() {29, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Name = "NumericUpDownSysConfigSwitchGPIBAddr"
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigSwitchGPIBAddr.TabIndex = 48
        Me.NumericUpDownSysConfigSwitchGPIBAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigSwitchGPIBAddr, "Defines the GPIB Address of this switch matrix unit")
        Me.NumericUpDownSysConfigSwitchGPIBAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchSelected.Location = New System.Drawing.Point(153, 20)
        Me.NumericUpDownSysConfigSwitchSelected.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchSelected.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSysConfigSwitchSelected.Name = "NumericUpDownSysConfigSwitchSelected"
        Me.NumericUpDownSysConfigSwitchSelected.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSysConfigSwitchSelected.TabIndex = 43
        Me.NumericUpDownSysConfigSwitchSelected.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSysConfigSwitchSelected, resources.GetString("NumericUpDownSysConfigSwitchSelected.ToolTip"))
        Me.NumericUpDownSysConfigSwitchSelected.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ComboBoxSysConfigSwitchRS232Baud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigSwitchRS232Baud.FormattingEnabled = True
        Me.ComboBoxSysConfigSwitchRS232Baud.Items.AddRange(New Object() {"9600baud", "19200baud", "57600baud", "115200baud"})
        Me.ComboBoxSysConfigSwitchRS232Baud.Location = New System.Drawing.Point(270, 85)
        Me.ComboBoxSysConfigSwitchRS232Baud.Name = "ComboBoxSysConfigSwitchRS232Baud"
        Me.ComboBoxSysConfigSwitchRS232Baud.Size = New System.Drawing.Size(105, 21)
        Me.ComboBoxSysConfigSwitchRS232Baud.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigSwitchRS232Baud, "Press to select the baud rate at which to communicate with this switch matrix uni" & _
                "t")
        Me.LabelSysConfigSwitchIfaceUnit.AutoSize = True
        Me.LabelSysConfigSwitchIfaceUnit.Location = New System.Drawing.Point(56, 24)
        Me.LabelSysConfigSwitchIfaceUnit.Name = "LabelSysConfigSwitchIfaceUnit"
        Me.LabelSysConfigSwitchIfaceUnit.Size = New System.Drawing.Size(91, 13)
        Me.LabelSysConfigSwitchIfaceUnit.TabIndex = 42
        Me.LabelSysConfigSwitchIfaceUnit.Text = "Switch Matrix ID#"
        Me.ComboBoxSysConfigSwitchRS232Port.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSysConfigSwitchRS232Port.FormattingEnabled = True
        Me.ComboBoxSysConfigSwitchRS232Port.Location = New System.Drawing.Point(196, 85)
        Me.ComboBoxSysConfigSwitchRS232Port.Name = "ComboBoxSysConfigSwitchRS232Port"
        Me.ComboBoxSysConfigSwitchRS232Port.Size = New System.Drawing.Size(68, 21)
        Me.ComboBoxSysConfigSwitchRS232Port.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.ComboBoxSysConfigSwitchRS232Port, "Press to select the RS232 port of the computer used to connect to this switch ma" & _
                "trix unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NOTE - only one unit can be connected t" & _
                "o a RS232 port")
        Me.RadioButtonSysConfigSwitchRS232.AutoSize = True
        Me.RadioButtonSysConfigSwitchRS232.Location = New System.Drawing.Point(125, 87)
        Me.RadioButtonSysConfigSwitchRS232.Name = "RadioButtonSysConfigSwitchRS232"
        Me.RadioButtonSysConfigSwitchRS232.Size = New System.Drawing.Size(58, 17)
        Me.RadioButtonSysConfigSwitchRS232.TabIndex = 44
        Me.RadioButtonSysConfigSwitchRS232.TabStop = True
        Me.RadioButtonSysConfigSwitchRS232.Text = "RS232"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSysConfigSwitchRS232, "Press to select the interface method between this switch matrix unit and the comp" & _
                "uter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only one interface method can be selected " & _
                "for each switch matrix unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonSysConfigSwitchRS232.UseVisualStyleBackColor = True
        Me.RadioButtonSysConfigSwitchGPIB.AutoSize = True
        Me.RadioButtonSysConfigSwitchGPIB.Location = New System.Drawing.Point(125, 61)
        Me.RadioButtonSysConfigSwitchGPIB.Name = "RadioButtonSysConfigSwitchGPIB"
        Me.RadioButtonSysConfigSwitchGPIB.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonSysConfigSwitchGPIB.TabIndex = 45
        Me.RadioButtonSysConfigSwitchGPIB.TabStop = True
        Me.RadioButtonSysConfigSwitchGPIB.Text = "GPIB"
        Me.ToolTip1.SetToolTip(Me.RadioButtonSysConfigSwitchGPIB, "Press to select the interface method between this switch matrix unit and the comp" & _
                "uter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Only one interface method can be selected " & _
                "for each switch matrix unit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonSysConfigSwitchGPIB.UseVisualStyleBackColor = True
        Me.TextBoxSysConfigFilename.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SysConfigFileName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSysConfigFilename.Location = New System.Drawing.Point(328, 7)
        Me.TextBoxSysConfigFilename.Name = "TextBoxSysConfigFilename"
        Me.TextBoxSysConfigFilename.ReadOnly = True
        Me.TextBoxSysConfigFilename.Size = New System.Drawing.Size(389, 20)
        Me.TextBoxSysConfigFilename.TabIndex = 1
        Me.TextBoxSysConfigFilename.Text = My.MySettings.Default.SysConfigFileName
        Me.ToolTip1.SetToolTip(Me.TextBoxSysConfigFilename, "Shows the filename (if any) associated with the present system configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ca" & _
                "n only be changed using the LOAD or SAVE buttons")
        Me.TestSequencePage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TestSequencePage.Controls.Add(Me.LabelSequenceChanged)
        Me.TestSequencePage.Controls.Add(Me.ButtonSequencePrint)
        Me.TestSequencePage.Controls.Add(Me.ButtonSequenceNew)
    End Sub
End Class
