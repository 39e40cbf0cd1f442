Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CheckBoxSwitch51.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch51.TabIndex = 2
        Me.CheckBoxSwitch51.Text = "51"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch51, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch51.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch50
        '
        Me.CheckBoxSwitch50.AutoSize = True
        Me.CheckBoxSwitch50.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch50.Name = "CheckBoxSwitch50"
        Me.CheckBoxSwitch50.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch50.TabIndex = 1
        Me.CheckBoxSwitch50.Text = "50"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch50, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch50.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch49
        '
        Me.CheckBoxSwitch49.AutoSize = True
        Me.CheckBoxSwitch49.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch49.Name = "CheckBoxSwitch49"
        Me.CheckBoxSwitch49.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch49.TabIndex = 0
        Me.CheckBoxSwitch49.Text = "49"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch49, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch49.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank1
        '
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch16)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch15)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch14)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch13)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch12)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch11)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch10)
        Me.GroupBoxSwitchBank1.Controls.Add(Me.CheckBoxSwitch9)
        Me.GroupBoxSwitchBank1.Location = New System.Drawing.Point(91, 58)
        Me.GroupBoxSwitchBank1.Name = "GroupBoxSwitchBank1"
        Me.GroupBoxSwitchBank1.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank1.TabIndex = 47
        Me.GroupBoxSwitchBank1.TabStop = False
        Me.GroupBoxSwitchBank1.Text = "Bank #1"
        '
        'CheckBoxSwitch16
        '
        Me.CheckBoxSwitch16.AutoSize = True
        Me.CheckBoxSwitch16.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch16.Name = "CheckBoxSwitch16"
        Me.CheckBoxSwitch16.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch16.TabIndex = 7
        Me.CheckBoxSwitch16.Text = "16"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch16, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch16.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch15
        '
        Me.CheckBoxSwitch15.AutoSize = True
        Me.CheckBoxSwitch15.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch15.Name = "CheckBoxSwitch15"
        Me.CheckBoxSwitch15.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch15.TabIndex = 6
        Me.CheckBoxSwitch15.Text = "15"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch15, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch15.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch14
        '
        Me.CheckBoxSwitch14.AutoSize = True
        Me.CheckBoxSwitch14.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch14.Name = "CheckBoxSwitch14"
        Me.CheckBoxSwitch14.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch14.TabIndex = 5
        Me.CheckBoxSwitch14.Text = "14"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch14, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch14.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch13
        '
        Me.CheckBoxSwitch13.AutoSize = True
        Me.CheckBoxSwitch13.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch13.Name = "CheckBoxSwitch13"
        Me.CheckBoxSwitch13.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch13.TabIndex = 4
        Me.CheckBoxSwitch13.Text = "13"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch13, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch13.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch12
        '
        Me.CheckBoxSwitch12.AutoSize = True
        Me.CheckBoxSwitch12.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch12.Name = "CheckBoxSwitch12"
        Me.CheckBoxSwitch12.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch12.TabIndex = 3
        Me.CheckBoxSwitch12.Text = "12"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch12, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch12.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch11
        '
        Me.CheckBoxSwitch11.AutoSize = True
        Me.CheckBoxSwitch11.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch11.Name = "CheckBoxSwitch11"
        Me.CheckBoxSwitch11.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch11.TabIndex = 2
        Me.CheckBoxSwitch11.Text = "11"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch11, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch11.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch10
        '
        Me.CheckBoxSwitch10.AutoSize = True
        Me.CheckBoxSwitch10.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch10.Name = "CheckBoxSwitch10"
        Me.CheckBoxSwitch10.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch10.TabIndex = 1
        Me.CheckBoxSwitch10.Text = "10"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch10, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch10.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch9
        '
        Me.CheckBoxSwitch9.AutoSize = True
        Me.CheckBoxSwitch9.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch9.Name = "CheckBoxSwitch9"
        Me.CheckBoxSwitch9.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch9.TabIndex = 0
        Me.CheckBoxSwitch9.Text = "9"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch9, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch9.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank5
        '
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch48)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch47)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch46)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch45)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch44)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch43)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch42)
        Me.GroupBoxSwitchBank5.Controls.Add(Me.CheckBoxSwitch41)
        Me.GroupBoxSwitchBank5.Location = New System.Drawing.Point(419, 58)
        Me.GroupBoxSwitchBank5.Name = "GroupBoxSwitchBank5"
        Me.GroupBoxSwitchBank5.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank5.TabIndex = 51
        Me.GroupBoxSwitchBank5.TabStop = False
        Me.GroupBoxSwitchBank5.Text = "Bank #5"
        '
        'CheckBoxSwitch48
        '
        Me.CheckBoxSwitch48.AutoSize = True
        Me.CheckBoxSwitch48.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch48.Name = "CheckBoxSwitch48"
        Me.CheckBoxSwitch48.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch48.TabIndex = 7
        Me.CheckBoxSwitch48.Text = "48"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch48, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch48.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch47
        '
        Me.CheckBoxSwitch47.AutoSize = True
        Me.CheckBoxSwitch47.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch47.Name = "CheckBoxSwitch47"
        Me.CheckBoxSwitch47.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch47.TabIndex = 6
        Me.CheckBoxSwitch47.Text = "47"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch47, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch47.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch46
        '
        Me.CheckBoxSwitch46.AutoSize = True
        Me.CheckBoxSwitch46.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch46.Name = "CheckBoxSwitch46"
        Me.CheckBoxSwitch46.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch46.TabIndex = 5
        Me.CheckBoxSwitch46.Text = "46"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch46, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch46.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch45
        '
        Me.CheckBoxSwitch45.AutoSize = True
        Me.CheckBoxSwitch45.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch45.Name = "CheckBoxSwitch45"
        Me.CheckBoxSwitch45.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch45.TabIndex = 4
        Me.CheckBoxSwitch45.Text = "45"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch45, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch45.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch44
        '
        Me.CheckBoxSwitch44.AutoSize = True
        Me.CheckBoxSwitch44.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch44.Name = "CheckBoxSwitch44"
        Me.CheckBoxSwitch44.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch44.TabIndex = 3
        Me.CheckBoxSwitch44.Text = "44"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch44, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch44.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch43
        '
        Me.CheckBoxSwitch43.AutoSize = True
        Me.CheckBoxSwitch43.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch43.Name = "CheckBoxSwitch43"
        Me.CheckBoxSwitch43.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch43.TabIndex = 2
        Me.CheckBoxSwitch43.Text = "43"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch43, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch43.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch42
        '
        Me.CheckBoxSwitch42.AutoSize = True
        Me.CheckBoxSwitch42.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch42.Name = "CheckBoxSwitch42"
        Me.CheckBoxSwitch42.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch42.TabIndex = 1
        Me.CheckBoxSwitch42.Text = "42"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch42, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch42.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch41
        '
        Me.CheckBoxSwitch41.AutoSize = True
        Me.CheckBoxSwitch41.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch41.Name = "CheckBoxSwitch41"
        Me.CheckBoxSwitch41.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch41.TabIndex = 0
        Me.CheckBoxSwitch41.Text = "41"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch41, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch41.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank2
        '
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch24)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch23)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch22)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch21)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch20)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch19)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch18)
        Me.GroupBoxSwitchBank2.Controls.Add(Me.CheckBoxSwitch17)
        Me.GroupBoxSwitchBank2.Location = New System.Drawing.Point(173, 58)
        Me.GroupBoxSwitchBank2.Name = "GroupBoxSwitchBank2"
        Me.GroupBoxSwitchBank2.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank2.TabIndex = 48
        Me.GroupBoxSwitchBank2.TabStop = False
        Me.GroupBoxSwitchBank2.Text = "Bank #2"
        '
        'CheckBoxSwitch24
        '
        Me.CheckBoxSwitch24.AutoSize = True
        Me.CheckBoxSwitch24.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch24.Name = "CheckBoxSwitch24"
        Me.CheckBoxSwitch24.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch24.TabIndex = 7
        Me.CheckBoxSwitch24.Text = "24"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch24, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch24.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch23
        '
        Me.CheckBoxSwitch23.AutoSize = True
        Me.CheckBoxSwitch23.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch23.Name = "CheckBoxSwitch23"
        Me.CheckBoxSwitch23.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch23.TabIndex = 6
        Me.CheckBoxSwitch23.Text = "23"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch23, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch23.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch22
        '
        Me.CheckBoxSwitch22.AutoSize = True
        Me.CheckBoxSwitch22.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch22.Name = "CheckBoxSwitch22"
        Me.CheckBoxSwitch22.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch22.TabIndex = 5
        Me.CheckBoxSwitch22.Text = "22"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch22, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch22.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch21
        '
        Me.CheckBoxSwitch21.AutoSize = True
        Me.CheckBoxSwitch21.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch21.Name = "CheckBoxSwitch21"
        Me.CheckBoxSwitch21.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch21.TabIndex = 4
        Me.CheckBoxSwitch21.Text = "21"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch21, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch21.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch20
        '
        Me.CheckBoxSwitch20.AutoSize = True
        Me.CheckBoxSwitch20.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch20.Name = "CheckBoxSwitch20"
        Me.CheckBoxSwitch20.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch20.TabIndex = 3
        Me.CheckBoxSwitch20.Text = "20"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch20, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch20.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch19
        '
        Me.CheckBoxSwitch19.AutoSize = True
        Me.CheckBoxSwitch19.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch19.Name = "CheckBoxSwitch19"
        Me.CheckBoxSwitch19.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch19.TabIndex = 2
        Me.CheckBoxSwitch19.Text = "19"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch19, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch19.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch18
        '
        Me.CheckBoxSwitch18.AutoSize = True
        Me.CheckBoxSwitch18.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch18.Name = "CheckBoxSwitch18"
        Me.CheckBoxSwitch18.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch18.TabIndex = 1
        Me.CheckBoxSwitch18.Text = "18"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch18, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch18.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch17
        '
        Me.CheckBoxSwitch17.AutoSize = True
        Me.CheckBoxSwitch17.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch17.Name = "CheckBoxSwitch17"
        Me.CheckBoxSwitch17.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch17.TabIndex = 0
        Me.CheckBoxSwitch17.Text = "17"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch17, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch17.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank4
        '
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch40)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch39)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch38)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch37)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch36)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch35)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch34)
        Me.GroupBoxSwitchBank4.Controls.Add(Me.CheckBoxSwitch33)
        Me.GroupBoxSwitchBank4.Location = New System.Drawing.Point(337, 58)
        Me.GroupBoxSwitchBank4.Name = "GroupBoxSwitchBank4"
        Me.GroupBoxSwitchBank4.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank4.TabIndex = 50
        Me.GroupBoxSwitchBank4.TabStop = False
        Me.GroupBoxSwitchBank4.Text = "Bank #4"
        '
        'CheckBoxSwitch40
        '
        Me.CheckBoxSwitch40.AutoSize = True
        Me.CheckBoxSwitch40.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch40.Name = "CheckBoxSwitch40"
        Me.CheckBoxSwitch40.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch40.TabIndex = 7
        Me.CheckBoxSwitch40.Text = "40"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch40, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch40.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch39
        '
        Me.CheckBoxSwitch39.AutoSize = True
        Me.CheckBoxSwitch39.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch39.Name = "CheckBoxSwitch39"
        Me.CheckBoxSwitch39.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch39.TabIndex = 6
        Me.CheckBoxSwitch39.Text = "39"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch39, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch39.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch38
        '
        Me.CheckBoxSwitch38.AutoSize = True
        Me.CheckBoxSwitch38.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch38.Name = "CheckBoxSwitch38"
        Me.CheckBoxSwitch38.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch38.TabIndex = 5
        Me.CheckBoxSwitch38.Text = "38"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch38, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch38.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch37
        '
        Me.CheckBoxSwitch37.AutoSize = True
        Me.CheckBoxSwitch37.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch37.Name = "CheckBoxSwitch37"
        Me.CheckBoxSwitch37.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch37.TabIndex = 4
        Me.CheckBoxSwitch37.Text = "37"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch37, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch37.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch36
        '
        Me.CheckBoxSwitch36.AutoSize = True
        Me.CheckBoxSwitch36.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch36.Name = "CheckBoxSwitch36"
        Me.CheckBoxSwitch36.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch36.TabIndex = 3
        Me.CheckBoxSwitch36.Text = "36"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch36, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch36.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch35
        '
        Me.CheckBoxSwitch35.AutoSize = True
        Me.CheckBoxSwitch35.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch35.Name = "CheckBoxSwitch35"
        Me.CheckBoxSwitch35.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch35.TabIndex = 2
        Me.CheckBoxSwitch35.Text = "35"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch35, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch35.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch34
        '
        Me.CheckBoxSwitch34.AutoSize = True
        Me.CheckBoxSwitch34.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch34.Name = "CheckBoxSwitch34"
        Me.CheckBoxSwitch34.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch34.TabIndex = 1
        Me.CheckBoxSwitch34.Text = "34"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch34, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch34.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch33
        '
        Me.CheckBoxSwitch33.AutoSize = True
        Me.CheckBoxSwitch33.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch33.Name = "CheckBoxSwitch33"
        Me.CheckBoxSwitch33.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch33.TabIndex = 0
        Me.CheckBoxSwitch33.Text = "33"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch33, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch33.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank3
        '
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch32)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch31)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch30)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch29)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch28)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch27)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch26)
        Me.GroupBoxSwitchBank3.Controls.Add(Me.CheckBoxSwitch25)
        Me.GroupBoxSwitchBank3.Location = New System.Drawing.Point(255, 58)
        Me.GroupBoxSwitchBank3.Name = "GroupBoxSwitchBank3"
        Me.GroupBoxSwitchBank3.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank3.TabIndex = 49
        Me.GroupBoxSwitchBank3.TabStop = False
        Me.GroupBoxSwitchBank3.Text = "Bank #3"
        '
        'CheckBoxSwitch32
        '
        Me.CheckBoxSwitch32.AutoSize = True
        Me.CheckBoxSwitch32.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch32.Name = "CheckBoxSwitch32"
        Me.CheckBoxSwitch32.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch32.TabIndex = 7
        Me.CheckBoxSwitch32.Text = "32"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch32, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch32.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch31
        '
        Me.CheckBoxSwitch31.AutoSize = True
        Me.CheckBoxSwitch31.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch31.Name = "CheckBoxSwitch31"
        Me.CheckBoxSwitch31.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch31.TabIndex = 6
        Me.CheckBoxSwitch31.Text = "31"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch31, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch31.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch30
        '
        Me.CheckBoxSwitch30.AutoSize = True
        Me.CheckBoxSwitch30.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch30.Name = "CheckBoxSwitch30"
        Me.CheckBoxSwitch30.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch30.TabIndex = 5
        Me.CheckBoxSwitch30.Text = "30"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch30, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch30.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch29
        '
        Me.CheckBoxSwitch29.AutoSize = True
        Me.CheckBoxSwitch29.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch29.Name = "CheckBoxSwitch29"
        Me.CheckBoxSwitch29.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch29.TabIndex = 4
        Me.CheckBoxSwitch29.Text = "29"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch29, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch29.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch28
        '
        Me.CheckBoxSwitch28.AutoSize = True
        Me.CheckBoxSwitch28.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch28.Name = "CheckBoxSwitch28"
        Me.CheckBoxSwitch28.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch28.TabIndex = 3
        Me.CheckBoxSwitch28.Text = "28"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch28, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch28.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch27
        '
        Me.CheckBoxSwitch27.AutoSize = True
        Me.CheckBoxSwitch27.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch27.Name = "CheckBoxSwitch27"
        Me.CheckBoxSwitch27.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch27.TabIndex = 2
        Me.CheckBoxSwitch27.Text = "27"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch27, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch27.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch26
        '
        Me.CheckBoxSwitch26.AutoSize = True
        Me.CheckBoxSwitch26.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch26.Name = "CheckBoxSwitch26"
        Me.CheckBoxSwitch26.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch26.TabIndex = 1
        Me.CheckBoxSwitch26.Text = "26"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch26, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch26.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch25
        '
        Me.CheckBoxSwitch25.AutoSize = True
        Me.CheckBoxSwitch25.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch25.Name = "CheckBoxSwitch25"
        Me.CheckBoxSwitch25.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch25.TabIndex = 0
        Me.CheckBoxSwitch25.Text = "25"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch25, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch25.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank0
        '
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch8)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch7)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch6)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch5)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch4)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch3)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch2)
        Me.GroupBoxSwitchBank0.Controls.Add(Me.CheckBoxSwitch1)
        Me.GroupBoxSwitchBank0.Location = New System.Drawing.Point(9, 58)
        Me.GroupBoxSwitchBank0.Name = "GroupBoxSwitchBank0"
        Me.GroupBoxSwitchBank0.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank0.TabIndex = 46
        Me.GroupBoxSwitchBank0.TabStop = False
        Me.GroupBoxSwitchBank0.Text = "Bank #0"
        '
        'CheckBoxSwitch8
        '
        Me.CheckBoxSwitch8.AutoSize = True
        Me.CheckBoxSwitch8.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch8.Name = "CheckBoxSwitch8"
        Me.CheckBoxSwitch8.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch8.TabIndex = 7
        Me.CheckBoxSwitch8.Text = "8"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch8, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch8.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch7
        '
        Me.CheckBoxSwitch7.AutoSize = True
        Me.CheckBoxSwitch7.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch7.Name = "CheckBoxSwitch7"
        Me.CheckBoxSwitch7.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch7.TabIndex = 6
        Me.CheckBoxSwitch7.Text = "7"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch7, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch7.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch6
        '
        Me.CheckBoxSwitch6.AutoSize = True
        Me.CheckBoxSwitch6.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch6.Name = "CheckBoxSwitch6"
        Me.CheckBoxSwitch6.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch6.TabIndex = 5
        Me.CheckBoxSwitch6.Text = "6"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch6, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch6.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch5
        '
        Me.CheckBoxSwitch5.AutoSize = True
        Me.CheckBoxSwitch5.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch5.Name = "CheckBoxSwitch5"
        Me.CheckBoxSwitch5.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch5.TabIndex = 4
        Me.CheckBoxSwitch5.Text = "5"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch5, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch5.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch4
        '
        Me.CheckBoxSwitch4.AutoSize = True
        Me.CheckBoxSwitch4.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch4.Name = "CheckBoxSwitch4"
        Me.CheckBoxSwitch4.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch4.TabIndex = 3
        Me.CheckBoxSwitch4.Text = "4"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch4, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch4.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch3
        '
        Me.CheckBoxSwitch3.AutoSize = True
        Me.CheckBoxSwitch3.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch3.Name = "CheckBoxSwitch3"
        Me.CheckBoxSwitch3.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch3.TabIndex = 2
        Me.CheckBoxSwitch3.Text = "3"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch3, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch3.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch2
        '
        Me.CheckBoxSwitch2.AutoSize = True
        Me.CheckBoxSwitch2.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch2.Name = "CheckBoxSwitch2"
        Me.CheckBoxSwitch2.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch2.TabIndex = 1
        Me.CheckBoxSwitch2.Text = "2"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch2, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch2.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch1
        '
        Me.CheckBoxSwitch1.AutoSize = True
        Me.CheckBoxSwitch1.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch1.Name = "CheckBoxSwitch1"
        Me.CheckBoxSwitch1.Size = New System.Drawing.Size(32, 17)
        Me.CheckBoxSwitch1.TabIndex = 0
        Me.CheckBoxSwitch1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch1, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is " & _
                "open")
        Me.CheckBoxSwitch1.UseVisualStyleBackColor = True
        '
        'TabPageSequencePause
        '
        Me.TabPageSequencePause.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequencePause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequencePause.Controls.Add(Me.LabelStepPauseDelay)
        Me.TabPageSequencePause.Controls.Add(Me.NumericUpDownPauseDelay)
        Me.TabPageSequencePause.Controls.Add(Me.LabelStepPauseDelayUnits)
        Me.TabPageSequencePause.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequencePause.Name = "TabPageSequencePause"
        Me.TabPageSequencePause.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequencePause.TabIndex = 6
        Me.TabPageSequencePause.Text = "Pause"
        '
        'LabelStepPauseDelay
        '
        Me.LabelStepPauseDelay.AutoSize = True
        Me.LabelStepPauseDelay.Location = New System.Drawing.Point(253, 40)
        Me.LabelStepPauseDelay.Name = "LabelStepPauseDelay"
        Me.LabelStepPauseDelay.Size = New System.Drawing.Size(67, 13)
        Me.LabelStepPauseDelay.TabIndex = 10
        Me.LabelStepPauseDelay.Text = "Pause Delay"
        '
        'NumericUpDownPauseDelay
        '
        Me.NumericUpDownPauseDelay.DecimalPlaces = 2
        Me.NumericUpDownPauseDelay.Location = New System.Drawing.Point(325, 36)
        Me.NumericUpDownPauseDelay.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownPauseDelay.Name = "NumericUpDownPauseDelay"
        Me.NumericUpDownPauseDelay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownPauseDelay.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownPauseDelay.TabIndex = 11
        Me.NumericUpDownPauseDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownPauseDelay, "Defines the length of time of the pause delay")
        '
        'LabelStepPauseDelayUnits
        '
        Me.LabelStepPauseDelayUnits.AutoSize = True
        Me.LabelStepPauseDelayUnits.Location = New System.Drawing.Point(417, 40)
        Me.LabelStepPauseDelayUnits.Name = "LabelStepPauseDelayUnits"
        Me.LabelStepPauseDelayUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepPauseDelayUnits.TabIndex = 12
        Me.LabelStepPauseDelayUnits.Text = "sec"
        '
        'TabPageSequenceHold
        '
        Me.TabPageSequenceHold.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceHold.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceHold.Controls.Add(Me.LabelStepHoldTimeout)
        Me.TabPageSequenceHold.Controls.Add(Me.TextBoxHoldMessageLine5)
        Me.TabPageSequenceHold.Controls.Add(Me.NumericUpDownHoldTimeout)
        Me.TabPageSequenceHold.Controls.Add(Me.LabelStepHoldTimeoutUnits)
        Me.TabPageSequenceHold.Controls.Add(Me.TextBoxHoldMessageLine4)
        Me.TabPageSequenceHold.Controls.Add(Me.TextBoxHoldMessageLine3)
        Me.TabPageSequenceHold.Controls.Add(Me.TextBoxHoldMessageLine2)
        Me.TabPageSequenceHold.Controls.Add(Me.LabelStepHoldMessage)
        Me.TabPageSequenceHold.Controls.Add(Me.TextBoxHoldMessageLine1)
        Me.TabPageSequenceHold.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceHold.Name = "TabPageSequenceHold"
        Me.TabPageSequenceHold.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceHold.TabIndex = 8
        Me.TabPageSequenceHold.Text = "User Hold"
        '
        'LabelStepHoldTimeout
        '
        Me.LabelStepHoldTimeout.AutoSize = True
        Me.LabelStepHoldTimeout.Location = New System.Drawing.Point(253, 47)
        Me.LabelStepHoldTimeout.Name = "LabelStepHoldTimeout"
        Me.LabelStepHoldTimeout.Size = New System.Drawing.Size(45, 13)
        Me.LabelStepHoldTimeout.TabIndex = 10
        Me.LabelStepHoldTimeout.Text = "Timeout"
        '
        'TextBoxHoldMessageLine5
        '
        Me.TextBoxHoldMessageLine5.Location = New System.Drawing.Point(138, 209)
        Me.TextBoxHoldMessageLine5.Name = "TextBoxHoldMessageLine5"
        Me.TextBoxHoldMessageLine5.Size = New System.Drawing.Size(422, 20)
        Me.TextBoxHoldMessageLine5.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.TextBoxHoldMessageLine5, "Defines a message which is displayed on the computer while the sequence is held" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'NumericUpDownHoldTimeout
        '
        Me.NumericUpDownHoldTimeout.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownHoldTimeout.Location = New System.Drawing.Point(325, 43)
        Me.NumericUpDownHoldTimeout.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownHoldTimeout.Name = "NumericUpDownHoldTimeout"
        Me.NumericUpDownHoldTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownHoldTimeout.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownHoldTimeout.TabIndex = 11
        Me.NumericUpDownHoldTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownHoldTimeout, "Defines the timeout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the user fails to continue the s" & _
                "equence within this time then the sequence is failed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelStepHoldTimeoutUnits
        '
        Me.LabelStepHoldTimeoutUnits.AutoSize = True
        Me.LabelStepHoldTimeoutUnits.Location = New System.Drawing.Point(417, 47)
        Me.LabelStepHoldTimeoutUnits.Name = "LabelStepHoldTimeoutUnits"
        Me.LabelStepHoldTimeoutUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepHoldTimeoutUnits.TabIndex = 12
        Me.LabelStepHoldTimeoutUnits.Text = "sec"
        '
        'TextBoxHoldMessageLine4
        '
        Me.TextBoxHoldMessageLine4.Location = New System.Drawing.Point(138, 184)
        Me.TextBoxHoldMessageLine4.Name = "TextBoxHoldMessageLine4"
        Me.TextBoxHoldMessageLine4.Size = New System.Drawing.Size(422, 20)
        Me.TextBoxHoldMessageLine4.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.TextBoxHoldMessageLine4, "Defines a message which is displayed on the computer while the sequence is held" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextBoxHoldMessageLine3
        '
        Me.TextBoxHoldMessageLine3.Location = New System.Drawing.Point(138, 159)
        Me.TextBoxHoldMessageLine3.Name = "TextBoxHoldMessageLine3"
        Me.TextBoxHoldMessageLine3.Size = New System.Drawing.Size(422, 20)
        Me.TextBoxHoldMessageLine3.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.TextBoxHoldMessageLine3, "Defines a message which is displayed on the computer while the sequence is held" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TextBoxHoldMessageLine2
        '
        Me.TextBoxHoldMessageLine2.Location = New System.Drawing.Point(138, 134)
        Me.TextBoxHoldMessageLine2.Name = "TextBoxHoldMessageLine2"
        Me.TextBoxHoldMessageLine2.Size = New System.Drawing.Size(422, 20)
        Me.TextBoxHoldMessageLine2.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.TextBoxHoldMessageLine2, "Defines a message which is displayed on the computer while the sequence is held" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelStepHoldMessage
        '
        Me.LabelStepHoldMessage.AutoSize = True
        Me.LabelStepHoldMessage.Location = New System.Drawing.Point(135, 91)
        Me.LabelStepHoldMessage.Name = "LabelStepHoldMessage"
        Me.LabelStepHoldMessage.Size = New System.Drawing.Size(50, 13)
        Me.LabelStepHoldMessage.TabIndex = 30
        Me.LabelStepHoldMessage.Text = "Message"
        '
        'TextBoxHoldMessageLine1
        '
        Me.TextBoxHoldMessageLine1.Location = New System.Drawing.Point(138, 109)
        Me.TextBoxHoldMessageLine1.Name = "TextBoxHoldMessageLine1"
        Me.TextBoxHoldMessageLine1.Size = New System.Drawing.Size(422, 20)
        Me.TextBoxHoldMessageLine1.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.TextBoxHoldMessageLine1, "Defines a message which is displayed on the computer while the sequence is held" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ButtonSequenceNewStep
        '
        Me.ButtonSequenceNewStep.Location = New System.Drawing.Point(309, 16)
        Me.ButtonSequenceNewStep.Name = "ButtonSequenceNewStep"
        Me.ButtonSequenceNewStep.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceNewStep.TabIndex = 17
        Me.ButtonSequenceNewStep.Text = "NEW"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceNewStep, "Press to enter a new step after the last defined step in the present sequence" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the sequence presently has 0 steps, t" & _
                "his creates the first step")
        Me.ButtonSequenceNewStep.UseVisualStyleBackColor = True
        '
        'NumericUpDownSequenceStepNum
        '
        Me.NumericUpDownSequenceStepNum.Location = New System.Drawing.Point(214, 17)
        Me.NumericUpDownSequenceStepNum.Maximum = New Decimal(New Integer() {maxnumteststeps, 0, 0, 0})
        Me.NumericUpDownSequenceStepNum.Name = "NumericUpDownSequenceStepNum"
        Me.NumericUpDownSequenceStepNum.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSequenceStepNum.TabIndex = 11
        Me.NumericUpDownSequenceStepNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSequenceStepNum, resources.GetString("NumericUpDownSequenceStepNum.ToolTip"))
        Me.NumericUpDownSequenceStepNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelSequenceTotalSteps
        '
        Me.LabelSequenceTotalSteps.AutoSize = True
        Me.LabelSequenceTotalSteps.Location = New System.Drawing.Point(271, 21)
        Me.LabelSequenceTotalSteps.Name = "LabelSequenceTotalSteps"
        Me.LabelSequenceTotalSteps.Size = New System.Drawing.Size(25, 13)
        Me.LabelSequenceTotalSteps.TabIndex = 12
        Me.LabelSequenceTotalSteps.Text = "of 1"
        Me.ToolTip1.SetToolTip(Me.LabelSequenceTotalSteps, "Shows the total number of steps in this sequence")
        '
        'ButtonSequenceInsertStep
        '
        Me.ButtonSequenceInsertStep.Location = New System.Drawing.Point(485, 16)
        Me.ButtonSequenceInsertStep.Name = "ButtonSequenceInsertStep"
        Me.ButtonSequenceInsertStep.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceInsertStep.TabIndex = 13
        Me.ButtonSequenceInsertStep.Text = "INSERT"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceInsertStep, "Press to insert a new step at the present step #, the present step and all follow" & _
                "ing it are renumbered upwards")
        Me.ButtonSequenceInsertStep.UseVisualStyleBackColor = True
        '
        'ButtonSequenceDeleteStep
        '
        Me.ButtonSequenceDeleteStep.Location = New System.Drawing.Point(397, 16)
        Me.ButtonSequenceDeleteStep.Name = "ButtonSequenceDeleteStep"
        Me.ButtonSequenceDeleteStep.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceDeleteStep.TabIndex = 14
        Me.ButtonSequenceDeleteStep.Text = "DELETE"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceDeleteStep, "Press to remove the present step, all steps higher than this one are renumbered d" & _
                "ownwards")
        Me.ButtonSequenceDeleteStep.UseVisualStyleBackColor = True
        '
        'LabelSequenceStepNumber
        '
        Me.LabelSequenceStepNumber.AutoSize = True
        Me.LabelSequenceStepNumber.Location = New System.Drawing.Point(179, 21)
        Me.LabelSequenceStepNumber.Name = "LabelSequenceStepNumber"
        Me.LabelSequenceStepNumber.Size = New System.Drawing.Size(29, 13)
        Me.LabelSequenceStepNumber.TabIndex = 10
        Me.LabelSequenceStepNumber.Text = "Step"
        '
        'TabPageSaveReportResults
        '
        Me.TabPageSaveReportResults.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSaveReportResults.Controls.Add(Me.GroupBoxSequenceReportResults)
        Me.TabPageSaveReportResults.Controls.Add(Me.GroupBoxSequenceStart)
        Me.TabPageSaveReportResults.Controls.Add(Me.GroupBoxSequenceDUTInfo)
        Me.TabPageSaveReportResults.Controls.Add(Me.GroupBoxSequenceSaveResults)
        Me.TabPageSaveReportResults.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSaveReportResults.Name = "TabPageSaveReportResults"
        Me.TabPageSaveReportResults.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSaveReportResults.Size = New System.Drawing.Size(738, 408)
        Me.TabPageSaveReportResults.TabIndex = 1
        Me.TabPageSaveReportResults.Text = "General Settings"
        '
        'GroupBoxSequenceReportResults
        '
        Me.GroupBoxSequenceReportResults.Controls.Add(Me.CheckBoxAutoPrintDefaultPrinter)
        Me.GroupBoxSequenceReportResults.Controls.Add(Me.CheckBoxAutoPrintFail)
        Me.GroupBoxSequenceReportResults.Controls.Add(Me.CheckBoxAutoPrintPass)
        Me.GroupBoxSequenceReportResults.Controls.Add(Me.LabelSequencePrintDetail)
        Me.GroupBoxSequenceReportResults.Controls.Add(Me.ComboBoxAutoPrintDetail)
        Me.GroupBoxSequenceReportResults.Location = New System.Drawing.Point(17, 271)
        Me.GroupBoxSequenceReportResults.Name = "GroupBoxSequenceReportResults"
        Me.GroupBoxSequenceReportResults.Size = New System.Drawing.Size(703, 108)
        Me.GroupBoxSequenceReportResults.TabIndex = 32
        Me.GroupBoxSequenceReportResults.TabStop = False
        Me.GroupBoxSequenceReportResults.Text = "Printed Report"
        '
        'CheckBoxAutoPrintDefaultPrinter
        '
        Me.CheckBoxAutoPrintDefaultPrinter.AutoSize = True
        Me.CheckBoxAutoPrintDefaultPrinter.Location = New System.Drawing.Point(48, 71)
        Me.CheckBoxAutoPrintDefaultPrinter.Name = "CheckBoxAutoPrintDefaultPrinter"
        Me.CheckBoxAutoPrintDefaultPrinter.Size = New System.Drawing.Size(151, 17)
        Me.CheckBoxAutoPrintDefaultPrinter.TabIndex = 29
        Me.CheckBoxAutoPrintDefaultPrinter.Text = "Auto-Print to default printer"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoPrintDefaultPrinter, "Checked - the test report will be printed to the default windows printer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unch" & _
                "ecked - the user will be presented with a dialog to request selection of the pr" & _
                "inter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoPrintDefaultPrinter.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoPrintFail
        '
        Me.CheckBoxAutoPrintFail.AutoSize = True
        Me.CheckBoxAutoPrintFail.Location = New System.Drawing.Point(48, 25)
        Me.CheckBoxAutoPrintFail.Name = "CheckBoxAutoPrintFail"
        Me.CheckBoxAutoPrintFail.Size = New System.Drawing.Size(99, 17)
        Me.CheckBoxAutoPrintFail.TabIndex = 25
        Me.CheckBoxAutoPrintFail.Text = "Auto-Print if Fail"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoPrintFail, "Checked - a test report will be automatically printed if the sequence fails" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Un" & _
                "checked - a test report will not be automatically printed if the sequence fails" & _
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoPrintFail.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoPrintPass
        '
        Me.CheckBoxAutoPrintPass.AutoSize = True
        Me.CheckBoxAutoPrintPass.Location = New System.Drawing.Point(48, 48)
        Me.CheckBoxAutoPrintPass.Name = "CheckBoxAutoPrintPass"
        Me.CheckBoxAutoPrintPass.Size = New System.Drawing.Size(106, 17)
        Me.CheckBoxAutoPrintPass.TabIndex = 26
        Me.CheckBoxAutoPrintPass.Text = "Auto-Print if Pass"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoPrintPass, "Checked - a test report will be automatically printed if the sequence passes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U" & _
                "nchecked - a test report will not be automatically printed if the sequence passe" & _
                "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxAutoPrintPass.UseVisualStyleBackColor = True
        '
        'LabelSequencePrintDetail
        '
        Me.LabelSequencePrintDetail.AutoSize = True
        Me.LabelSequencePrintDetail.Location = New System.Drawing.Point(251, 27)
        Me.LabelSequencePrintDetail.Name = "LabelSequencePrintDetail"
    End Sub

End Class
