Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ComboBoxDCIRLevel
        '
        Me.ComboBoxDCIRLevel.Items.AddRange(New Object() {"50V", "100V", "500V", "1000V"})
        Me.ComboBoxDCIRLevel.Location = New System.Drawing.Point(116, 31)
        Me.ComboBoxDCIRLevel.Name = "ComboBoxDCIRLevel"
        Me.ComboBoxDCIRLevel.Size = New System.Drawing.Size(86, 21)
        Me.ComboBoxDCIRLevel.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ComboBoxDCIRLevel, "Press to select the voltage level at which to perform this test")
        '
        'GroupBoxStepDCIRMeasurements
        '
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.LabelDCIRLeakageUnit)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.CheckBoxDCIRNoMaxLeakage)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.NumericUpDownDCIRMaxLeakage)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.LabelDCIRLeakageTo)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.CheckBoxDCIRContinue)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.NumericUpDownDCIRMinLeakage)
        Me.GroupBoxStepDCIRMeasurements.Controls.Add(Me.LabelDCIRLeakage)
        Me.GroupBoxStepDCIRMeasurements.Location = New System.Drawing.Point(260, 74)
        Me.GroupBoxStepDCIRMeasurements.Name = "GroupBoxStepDCIRMeasurements"
        Me.GroupBoxStepDCIRMeasurements.Size = New System.Drawing.Size(412, 210)
        Me.GroupBoxStepDCIRMeasurements.TabIndex = 26
        Me.GroupBoxStepDCIRMeasurements.TabStop = False
        Me.GroupBoxStepDCIRMeasurements.Text = "Test Measurements"
        '
        'LabelDCIRLeakageUnit
        '
        Me.LabelDCIRLeakageUnit.AutoSize = True
        Me.LabelDCIRLeakageUnit.Location = New System.Drawing.Point(281, 59)
        Me.LabelDCIRLeakageUnit.Name = "LabelDCIRLeakageUnit"
        Me.LabelDCIRLeakageUnit.Size = New System.Drawing.Size(36, 13)
        Me.LabelDCIRLeakageUnit.TabIndex = 26
        Me.LabelDCIRLeakageUnit.Text = "Mohm"
        '
        'CheckBoxDCIRNoMaxLeakage
        '
        Me.CheckBoxDCIRNoMaxLeakage.AutoSize = True
        Me.CheckBoxDCIRNoMaxLeakage.Location = New System.Drawing.Point(323, 59)
        Me.CheckBoxDCIRNoMaxLeakage.Name = "CheckBoxDCIRNoMaxLeakage"
        Me.CheckBoxDCIRNoMaxLeakage.Size = New System.Drawing.Size(63, 17)
        Me.CheckBoxDCIRNoMaxLeakage.TabIndex = 25
        Me.CheckBoxDCIRNoMaxLeakage.Text = "No Max"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDCIRNoMaxLeakage, "If checked then there is no maximum limit for leakage resistance")
        Me.CheckBoxDCIRNoMaxLeakage.UseVisualStyleBackColor = True
        '
        'NumericUpDownDCIRMaxLeakage
        '
        Me.NumericUpDownDCIRMaxLeakage.Location = New System.Drawing.Point(206, 57)
        Me.NumericUpDownDCIRMaxLeakage.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownDCIRMaxLeakage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDCIRMaxLeakage.Name = "NumericUpDownDCIRMaxLeakage"
        Me.NumericUpDownDCIRMaxLeakage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCIRMaxLeakage.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownDCIRMaxLeakage.TabIndex = 24
        Me.NumericUpDownDCIRMaxLeakage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCIRMaxLeakage, "Defines the test limit for the maximum leakage resistance during the dwell period" & _
                " if No Max is not checked" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the leakage resistance is above this level then the DUT is failed with" & _
                " a >MAX status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDCIRMaxLeakage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelDCIRLeakageTo
        '
        Me.LabelDCIRLeakageTo.AutoSize = True
        Me.LabelDCIRLeakageTo.Location = New System.Drawing.Point(184, 61)
        Me.LabelDCIRLeakageTo.Name = "LabelDCIRLeakageTo"
        Me.LabelDCIRLeakageTo.Size = New System.Drawing.Size(16, 13)
        Me.LabelDCIRLeakageTo.TabIndex = 23
        Me.LabelDCIRLeakageTo.Text = "to"
        '
        'CheckBoxDCIRContinue
        '
        Me.CheckBoxDCIRContinue.AutoSize = True
        Me.CheckBoxDCIRContinue.Location = New System.Drawing.Point(21, 175)
        Me.CheckBoxDCIRContinue.Name = "CheckBoxDCIRContinue"
        Me.CheckBoxDCIRContinue.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxDCIRContinue.TabIndex = 22
        Me.CheckBoxDCIRContinue.Text = "Continue Sequence on Failure"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDCIRContinue, "If not checked - the entire sequence is terminated if a failure occurs during this" & _
                " step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked - only this step is terminated, the remainder of the seque" & _
                "nce is continued" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxDCIRContinue.UseVisualStyleBackColor = True
        '
        'NumericUpDownDCIRMinLeakage
        '
        Me.NumericUpDownDCIRMinLeakage.Location = New System.Drawing.Point(109, 57)
        Me.NumericUpDownDCIRMinLeakage.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownDCIRMinLeakage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDCIRMinLeakage.Name = "NumericUpDownDCIRMinLeakage"
        Me.NumericUpDownDCIRMinLeakage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCIRMinLeakage.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownDCIRMinLeakage.TabIndex = 8
        Me.NumericUpDownDCIRMinLeakage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCIRMinLeakage, "Defines the test limit for the minimum leakage resistance during the dwell period" & _
                "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the leakage resistance is below this level then the DUT is failed with a <" & _
                "MIN status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDCIRMinLeakage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelDCIRLeakage
        '
        Me.LabelDCIRLeakage.AutoSize = True
        Me.LabelDCIRLeakage.Location = New System.Drawing.Point(42, 61)
        Me.LabelDCIRLeakage.Name = "LabelDCIRLeakage"
        Me.LabelDCIRLeakage.Size = New System.Drawing.Size(49, 13)
        Me.LabelDCIRLeakage.TabIndex = 7
        Me.LabelDCIRLeakage.Text = "Leakage"
        '
        'LabelStepDCIRLevel
        '
        Me.LabelStepDCIRLevel.AutoSize = True
        Me.LabelStepDCIRLevel.Location = New System.Drawing.Point(80, 34)
        Me.LabelStepDCIRLevel.Name = "LabelStepDCIRLevel"
        Me.LabelStepDCIRLevel.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepDCIRLevel.TabIndex = 22
        Me.LabelStepDCIRLevel.Text = "Level"
        '
        'GroupBoxStepDCIRTiming
        '
        Me.GroupBoxStepDCIRTiming.Controls.Add(Me.LabelStepDCIREnd)
        Me.GroupBoxStepDCIRTiming.Controls.Add(Me.ComboBoxDCIREndTest)
        Me.GroupBoxStepDCIRTiming.Controls.Add(Me.LabelStepDCIRDwell)
        Me.GroupBoxStepDCIRTiming.Controls.Add(Me.NumericUpDownDCIRDwellTime)
        Me.GroupBoxStepDCIRTiming.Controls.Add(Me.LabelStepDCIRDwellUnits)
        Me.GroupBoxStepDCIRTiming.Location = New System.Drawing.Point(22, 74)
        Me.GroupBoxStepDCIRTiming.Name = "GroupBoxStepDCIRTiming"
        Me.GroupBoxStepDCIRTiming.Size = New System.Drawing.Size(232, 210)
        Me.GroupBoxStepDCIRTiming.TabIndex = 25
        Me.GroupBoxStepDCIRTiming.TabStop = False
        Me.GroupBoxStepDCIRTiming.Text = "Timing"
        '
        'LabelStepDCIREnd
        '
        Me.LabelStepDCIREnd.AutoSize = True
        Me.LabelStepDCIREnd.Location = New System.Drawing.Point(47, 89)
        Me.LabelStepDCIREnd.Name = "LabelStepDCIREnd"
        Me.LabelStepDCIREnd.Size = New System.Drawing.Size(41, 13)
        Me.LabelStepDCIREnd.TabIndex = 26
        Me.LabelStepDCIREnd.Text = "End on"
        '
        'ComboBoxDCIREndTest
        '
        Me.ComboBoxDCIREndTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDCIREndTest.FormattingEnabled = True
        Me.ComboBoxDCIREndTest.Items.AddRange(New Object() {"PASS", "FAIL", "TIME"})
        Me.ComboBoxDCIREndTest.Location = New System.Drawing.Point(94, 85)
        Me.ComboBoxDCIREndTest.Name = "ComboBoxDCIREndTest"
        Me.ComboBoxDCIREndTest.Size = New System.Drawing.Size(86, 21)
        Me.ComboBoxDCIREndTest.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ComboBoxDCIREndTest, resources.GetString("ComboBoxDCIREndTest.ToolTip"))
        '
        'LabelStepDCIRDwell
        '
        Me.LabelStepDCIRDwell.AutoSize = True
        Me.LabelStepDCIRDwell.Location = New System.Drawing.Point(22, 63)
        Me.LabelStepDCIRDwell.Name = "LabelStepDCIRDwell"
        Me.LabelStepDCIRDwell.Size = New System.Drawing.Size(54, 13)
        Me.LabelStepDCIRDwell.TabIndex = 10
        Me.LabelStepDCIRDwell.Text = "Test Time"
        '
        'NumericUpDownDCIRDwellTime
        '
        Me.NumericUpDownDCIRDwellTime.DecimalPlaces = 1
        Me.NumericUpDownDCIRDwellTime.Location = New System.Drawing.Point(94, 59)
        Me.NumericUpDownDCIRDwellTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownDCIRDwellTime.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.NumericUpDownDCIRDwellTime.Name = "NumericUpDownDCIRDwellTime"
        Me.NumericUpDownDCIRDwellTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCIRDwellTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownDCIRDwellTime.TabIndex = 11
        Me.NumericUpDownDCIRDwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCIRDwellTime, "Defines the dwell time for the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the time at which the applied voltage is h" & _
                "eld steady at the requested level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDCIRDwellTime.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'LabelStepDCIRDwellUnits
        '
        Me.LabelStepDCIRDwellUnits.AutoSize = True
        Me.LabelStepDCIRDwellUnits.Location = New System.Drawing.Point(186, 63)
        Me.LabelStepDCIRDwellUnits.Name = "LabelStepDCIRDwellUnits"
        Me.LabelStepDCIRDwellUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepDCIRDwellUnits.TabIndex = 12
        Me.LabelStepDCIRDwellUnits.Text = "sec"
        '
        'TabPageSequenceGB
        '
        Me.TabPageSequenceGB.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceGB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceGB.Controls.Add(Me.LabelGBNotAvailable)
        Me.TabPageSequenceGB.Controls.Add(Me.GroupBoxStepGBMeasurements)
        Me.TabPageSequenceGB.Controls.Add(Me.LabelStepGBLevelUnits)
        Me.TabPageSequenceGB.Controls.Add(Me.NumericUpDownGBLevel)
        Me.TabPageSequenceGB.Controls.Add(Me.LabelStepGBLevel)
        Me.TabPageSequenceGB.Controls.Add(Me.GroupBoxStepGBTiming)
        Me.TabPageSequenceGB.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceGB.Name = "TabPageSequenceGB"
        Me.TabPageSequenceGB.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceGB.TabIndex = 3
        Me.TabPageSequenceGB.Text = "GB"
        '
        'LabelGBNotAvailable
        '
        Me.LabelGBNotAvailable.AutoSize = True
        Me.LabelGBNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGBNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelGBNotAvailable.Location = New System.Drawing.Point(150, 10)
        Me.LabelGBNotAvailable.Name = "LabelGBNotAvailable"
        Me.LabelGBNotAvailable.Size = New System.Drawing.Size(394, 16)
        Me.LabelGBNotAvailable.TabIndex = 35
        Me.LabelGBNotAvailable.Text = "This Test Step Type is not available for the selected tester model"
        '
        'GroupBoxStepGBMeasurements
        '
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.LabelGBLoadUnit)
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.NumericUpDownGBMaxLoad)
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.LabelGBLoadTo)
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.CheckBoxGBContinue)
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.NumericUpDownGBMinLoad)
        Me.GroupBoxStepGBMeasurements.Controls.Add(Me.LabelGBLoad)
        Me.GroupBoxStepGBMeasurements.Location = New System.Drawing.Point(260, 73)
        Me.GroupBoxStepGBMeasurements.Name = "GroupBoxStepGBMeasurements"
        Me.GroupBoxStepGBMeasurements.Size = New System.Drawing.Size(412, 211)
        Me.GroupBoxStepGBMeasurements.TabIndex = 34
        Me.GroupBoxStepGBMeasurements.TabStop = False
        Me.GroupBoxStepGBMeasurements.Text = "Test Measurements"
        '
        'LabelGBLoadUnit
        '
        Me.LabelGBLoadUnit.AutoSize = True
        Me.LabelGBLoadUnit.Location = New System.Drawing.Point(225, 54)
        Me.LabelGBLoadUnit.Name = "LabelGBLoadUnit"
        Me.LabelGBLoadUnit.Size = New System.Drawing.Size(35, 13)
        Me.LabelGBLoadUnit.TabIndex = 33
        Me.LabelGBLoadUnit.Text = "mohm"
        '
        'NumericUpDownGBMaxLoad
        '
        Me.NumericUpDownGBMaxLoad.DecimalPlaces = 1
        Me.NumericUpDownGBMaxLoad.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownGBMaxLoad.Location = New System.Drawing.Point(150, 50)
        Me.NumericUpDownGBMaxLoad.Maximum = New Decimal(New Integer() {620, 0, 0, 0})
        Me.NumericUpDownGBMaxLoad.Name = "NumericUpDownGBMaxLoad"
        Me.NumericUpDownGBMaxLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownGBMaxLoad.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownGBMaxLoad.TabIndex = 24
        Me.NumericUpDownGBMaxLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownGBMaxLoad, "Defines the test limit for the maximum load impedance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the measurement is above this level th" & _
                "en the DUT is failed with a >MAX status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelGBLoadTo
        '
        Me.LabelGBLoadTo.AutoSize = True
        Me.LabelGBLoadTo.Location = New System.Drawing.Point(133, 54)
        Me.LabelGBLoadTo.Name = "LabelGBLoadTo"
        Me.LabelGBLoadTo.Size = New System.Drawing.Size(16, 13)
        Me.LabelGBLoadTo.TabIndex = 23
        Me.LabelGBLoadTo.Text = "to"
        '
        'CheckBoxGBContinue
        '
        Me.CheckBoxGBContinue.AutoSize = True
        Me.CheckBoxGBContinue.Location = New System.Drawing.Point(21, 174)
        Me.CheckBoxGBContinue.Name = "CheckBoxGBContinue"
        Me.CheckBoxGBContinue.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxGBContinue.TabIndex = 22
        Me.CheckBoxGBContinue.Text = "Continue Sequence on Failure"
        Me.ToolTip1.SetToolTip(Me.CheckBoxGBContinue, "If not checked - the entire sequence is terminated if a failure occurs during this" & _
                " step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked - only this step is terminated, the remainder of the seque" & _
                "nce is continued" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxGBContinue.UseVisualStyleBackColor = True
        '
        'NumericUpDownGBMinLoad
        '
        Me.NumericUpDownGBMinLoad.DecimalPlaces = 1
        Me.NumericUpDownGBMinLoad.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NumericUpDownGBMinLoad.Location = New System.Drawing.Point(58, 50)
        Me.NumericUpDownGBMinLoad.Maximum = New Decimal(New Integer() {620, 0, 0, 0})
        Me.NumericUpDownGBMinLoad.Name = "NumericUpDownGBMinLoad"
        Me.NumericUpDownGBMinLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownGBMinLoad.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownGBMinLoad.TabIndex = 8
        Me.NumericUpDownGBMinLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownGBMinLoad, resources.GetString("NumericUpDownGBMinLoad.ToolTip"))
        '
        'LabelGBLoad
        '
        Me.LabelGBLoad.AutoSize = True
        Me.LabelGBLoad.Location = New System.Drawing.Point(21, 54)
        Me.LabelGBLoad.Name = "LabelGBLoad"
        Me.LabelGBLoad.Size = New System.Drawing.Size(31, 13)
        Me.LabelGBLoad.TabIndex = 7
        Me.LabelGBLoad.Text = "Load"
        '
        'LabelStepGBLevelUnits
        '
        Me.LabelStepGBLevelUnits.AutoSize = True
        Me.LabelStepGBLevelUnits.Location = New System.Drawing.Point(211, 33)
        Me.LabelStepGBLevelUnits.Name = "LabelStepGBLevelUnits"
        Me.LabelStepGBLevelUnits.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepGBLevelUnits.TabIndex = 32
        Me.LabelStepGBLevelUnits.Text = "Amps"
        '
        'NumericUpDownGBLevel
        '
        Me.NumericUpDownGBLevel.DecimalPlaces = 2
        Me.NumericUpDownGBLevel.Location = New System.Drawing.Point(119, 29)
        Me.NumericUpDownGBLevel.Maximum = New Decimal(New Integer() {42, 0, 0, 0})
        Me.NumericUpDownGBLevel.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDownGBLevel.Name = "NumericUpDownGBLevel"
        Me.NumericUpDownGBLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownGBLevel.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownGBLevel.TabIndex = 31
        Me.NumericUpDownGBLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownGBLevel, "Defines the current level at which to perform the test")
        Me.NumericUpDownGBLevel.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LabelStepGBLevel
        '
        Me.LabelStepGBLevel.AutoSize = True
        Me.LabelStepGBLevel.Location = New System.Drawing.Point(80, 33)
        Me.LabelStepGBLevel.Name = "LabelStepGBLevel"
        Me.LabelStepGBLevel.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepGBLevel.TabIndex = 30
        Me.LabelStepGBLevel.Text = "Level"
        '
        'GroupBoxStepGBTiming
        '
        Me.GroupBoxStepGBTiming.Controls.Add(Me.LabelStepGBDwell)
        Me.GroupBoxStepGBTiming.Controls.Add(Me.NumericUpDownGBDwellTime)
        Me.GroupBoxStepGBTiming.Controls.Add(Me.LabelGBDwellUnits)
        Me.GroupBoxStepGBTiming.Location = New System.Drawing.Point(22, 73)
        Me.GroupBoxStepGBTiming.Name = "GroupBoxStepGBTiming"
        Me.GroupBoxStepGBTiming.Size = New System.Drawing.Size(232, 211)
        Me.GroupBoxStepGBTiming.TabIndex = 33
        Me.GroupBoxStepGBTiming.TabStop = False
        Me.GroupBoxStepGBTiming.Text = "Timing"
        '
        'LabelStepGBDwell
        '
        Me.LabelStepGBDwell.AutoSize = True
        Me.LabelStepGBDwell.Location = New System.Drawing.Point(25, 54)
        Me.LabelStepGBDwell.Name = "LabelStepGBDwell"
        Me.LabelStepGBDwell.Size = New System.Drawing.Size(54, 13)
        Me.LabelStepGBDwell.TabIndex = 10
        Me.LabelStepGBDwell.Text = "Test Time"
        '
        'NumericUpDownGBDwellTime
        '
        Me.NumericUpDownGBDwellTime.DecimalPlaces = 1
        Me.NumericUpDownGBDwellTime.Location = New System.Drawing.Point(97, 50)
        Me.NumericUpDownGBDwellTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownGBDwellTime.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownGBDwellTime.Name = "NumericUpDownGBDwellTime"
        Me.NumericUpDownGBDwellTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownGBDwellTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownGBDwellTime.TabIndex = 11
        Me.NumericUpDownGBDwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownGBDwellTime, "Defines the dwell time for the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the time at which the applied current is he" & _
                "ld steady at the requested level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownGBDwellTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LabelGBDwellUnits
        '
        Me.LabelGBDwellUnits.AutoSize = True
        Me.LabelGBDwellUnits.Location = New System.Drawing.Point(189, 54)
        Me.LabelGBDwellUnits.Name = "LabelGBDwellUnits"
        Me.LabelGBDwellUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelGBDwellUnits.TabIndex = 12
        Me.LabelGBDwellUnits.Text = "sec"
        '
        'TabPageSequenceLowOhms
        '
        Me.TabPageSequenceLowOhms.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceLowOhms.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceLowOhms.Controls.Add(Me.LabelLowOhmsNotAvailable)
        Me.TabPageSequenceLowOhms.Controls.Add(Me.GroupBoxStepLoOhmsMeasurements)
        Me.TabPageSequenceLowOhms.Controls.Add(Me.GroupBoxStepLoOhmsTiming)
        Me.TabPageSequenceLowOhms.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceLowOhms.Name = "TabPageSequenceLowOhms"
        Me.TabPageSequenceLowOhms.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceLowOhms.TabIndex = 4
        Me.TabPageSequenceLowOhms.Text = "CONT"
        '
        'LabelLowOhmsNotAvailable
        '
        Me.LabelLowOhmsNotAvailable.AutoSize = True
        Me.LabelLowOhmsNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLowOhmsNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelLowOhmsNotAvailable.Location = New System.Drawing.Point(150, 18)
        Me.LabelLowOhmsNotAvailable.Name = "LabelLowOhmsNotAvailable"
        Me.LabelLowOhmsNotAvailable.Size = New System.Drawing.Size(394, 16)
        Me.LabelLowOhmsNotAvailable.TabIndex = 45
        Me.LabelLowOhmsNotAvailable.Text = "This Test Step Type is not available for the selected tester model"
        '
        'GroupBoxStepLoOhmsMeasurements
        '
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.LabelLowOhmLoadUnit)
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.NumericUpDownLoOhmsMaxLimit)
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.LabelStepLoOhmsLoadTo)
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.CheckBoxLoOhmsContinue)
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.NumericUpDownLoOhmsMinLimit)
        Me.GroupBoxStepLoOhmsMeasurements.Controls.Add(Me.LabelStepLoOhmsLoad)
        Me.GroupBoxStepLoOhmsMeasurements.Location = New System.Drawing.Point(260, 72)
        Me.GroupBoxStepLoOhmsMeasurements.Name = "GroupBoxStepLoOhmsMeasurements"
        Me.GroupBoxStepLoOhmsMeasurements.Size = New System.Drawing.Size(412, 211)
        Me.GroupBoxStepLoOhmsMeasurements.TabIndex = 44
        Me.GroupBoxStepLoOhmsMeasurements.TabStop = False
        Me.GroupBoxStepLoOhmsMeasurements.Text = "Test Measurements"
        '
        'LabelLowOhmLoadUnit
        '
        Me.LabelLowOhmLoadUnit.AutoSize = True
        Me.LabelLowOhmLoadUnit.Location = New System.Drawing.Point(279, 34)
        Me.LabelLowOhmLoadUnit.Name = "LabelLowOhmLoadUnit"
        Me.LabelLowOhmLoadUnit.Size = New System.Drawing.Size(27, 13)
        Me.LabelLowOhmLoadUnit.TabIndex = 25
        Me.LabelLowOhmLoadUnit.Text = "ohm"
        '
        'NumericUpDownLoOhmsMaxLimit
        '
        Me.NumericUpDownLoOhmsMaxLimit.DecimalPlaces = 3
        Me.NumericUpDownLoOhmsMaxLimit.Location = New System.Drawing.Point(204, 32)
        Me.NumericUpDownLoOhmsMaxLimit.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.NumericUpDownLoOhmsMaxLimit.Name = "NumericUpDownLoOhmsMaxLimit"
        Me.NumericUpDownLoOhmsMaxLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownLoOhmsMaxLimit.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownLoOhmsMaxLimit.TabIndex = 24
        Me.NumericUpDownLoOhmsMaxLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownLoOhmsMaxLimit, "Defines the test limit for the maximum load resistance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If the measurement is above this level th" & _
                "en the DUT is failed with a >MAX status" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelStepLoOhmsLoadTo
        '
        Me.LabelStepLoOhmsLoadTo.AutoSize = True
        Me.LabelStepLoOhmsLoadTo.Location = New System.Drawing.Point(182, 36)
        Me.LabelStepLoOhmsLoadTo.Name = "LabelStepLoOhmsLoadTo"
        Me.LabelStepLoOhmsLoadTo.Size = New System.Drawing.Size(16, 13)
        Me.LabelStepLoOhmsLoadTo.TabIndex = 23
        Me.LabelStepLoOhmsLoadTo.Text = "to"
        '
        'CheckBoxLoOhmsContinue
        '
        Me.CheckBoxLoOhmsContinue.AutoSize = True
        Me.CheckBoxLoOhmsContinue.Location = New System.Drawing.Point(21, 174)
        Me.CheckBoxLoOhmsContinue.Name = "CheckBoxLoOhmsContinue"
        Me.CheckBoxLoOhmsContinue.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxLoOhmsContinue.TabIndex = 22
        Me.CheckBoxLoOhmsContinue.Text = "Continue Sequence on Failure"
        Me.ToolTip1.SetToolTip(Me.CheckBoxLoOhmsContinue, "If not checked - the entire sequence is terminated if a failure occurs during this" & _
                " step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked - only this step is terminated, the remainder of the seque" & _
                "nce is continued" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxLoOhmsContinue.UseVisualStyleBackColor = True
        '
        'NumericUpDownLoOhmsMinLimit
        '
        Me.NumericUpDownLoOhmsMinLimit.DecimalPlaces = 3
        Me.NumericUpDownLoOhmsMinLimit.Location = New System.Drawing.Point(107, 32)
        Me.NumericUpDownLoOhmsMinLimit.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.NumericUpDownLoOhmsMinLimit.Name = "NumericUpDownLoOhmsMinLimit"
        Me.NumericUpDownLoOhmsMinLimit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownLoOhmsMinLimit.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownLoOhmsMinLimit.TabIndex = 8
        Me.NumericUpDownLoOhmsMinLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownLoOhmsMinLimit, resources.GetString("NumericUpDownLoOhmsMinLimit.ToolTip"))
        '
        'LabelStepLoOhmsLoad
        '
        Me.LabelStepLoOhmsLoad.AutoSize = True
        Me.LabelStepLoOhmsLoad.Location = New System.Drawing.Point(33, 36)
        Me.LabelStepLoOhmsLoad.Name = "LabelStepLoOhmsLoad"
        Me.LabelStepLoOhmsLoad.Size = New System.Drawing.Size(31, 13)
        Me.LabelStepLoOhmsLoad.TabIndex = 7
        Me.LabelStepLoOhmsLoad.Text = "Load"
        '
        'GroupBoxStepLoOhmsTiming
        '
        Me.GroupBoxStepLoOhmsTiming.Controls.Add(Me.LabelStepLoOhmsTestTime)
        Me.GroupBoxStepLoOhmsTiming.Controls.Add(Me.NumericUpDownLoOhmsTestTime)
        Me.GroupBoxStepLoOhmsTiming.Controls.Add(Me.LabelStepLoOhmsTestTimeUnits)
        Me.GroupBoxStepLoOhmsTiming.Location = New System.Drawing.Point(22, 72)
        Me.GroupBoxStepLoOhmsTiming.Name = "GroupBoxStepLoOhmsTiming"
        Me.GroupBoxStepLoOhmsTiming.Size = New System.Drawing.Size(232, 211)
        Me.GroupBoxStepLoOhmsTiming.TabIndex = 43
        Me.GroupBoxStepLoOhmsTiming.TabStop = False
        Me.GroupBoxStepLoOhmsTiming.Text = "Timing"
        Me.ToolTip1.SetToolTip(Me.GroupBoxStepLoOhmsTiming, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelStepLoOhmsTestTime
        '
        Me.LabelStepLoOhmsTestTime.AutoSize = True
        Me.LabelStepLoOhmsTestTime.Location = New System.Drawing.Point(22, 36)
        Me.LabelStepLoOhmsTestTime.Name = "LabelStepLoOhmsTestTime"
        Me.LabelStepLoOhmsTestTime.Size = New System.Drawing.Size(54, 13)
        Me.LabelStepLoOhmsTestTime.TabIndex = 10
        Me.LabelStepLoOhmsTestTime.Text = "Test Time"
        '
        'NumericUpDownLoOhmsTestTime
        '
        Me.NumericUpDownLoOhmsTestTime.DecimalPlaces = 1
        Me.NumericUpDownLoOhmsTestTime.Location = New System.Drawing.Point(94, 32)
        Me.NumericUpDownLoOhmsTestTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownLoOhmsTestTime.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownLoOhmsTestTime.Name = "NumericUpDownLoOhmsTestTime"
        Me.NumericUpDownLoOhmsTestTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownLoOhmsTestTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownLoOhmsTestTime.TabIndex = 11
        Me.NumericUpDownLoOhmsTestTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownLoOhmsTestTime, "Defines the total time for the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownLoOhmsTestTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LabelStepLoOhmsTestTimeUnits
        '
        Me.LabelStepLoOhmsTestTimeUnits.AutoSize = True
        Me.LabelStepLoOhmsTestTimeUnits.Location = New System.Drawing.Point(186, 36)
        Me.LabelStepLoOhmsTestTimeUnits.Name = "LabelStepLoOhmsTestTimeUnits"
        Me.LabelStepLoOhmsTestTimeUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepLoOhmsTestTimeUnits.TabIndex = 12
        Me.LabelStepLoOhmsTestTimeUnits.Text = "sec"
        '
        'TabPageSequenceSwitch
        '
        Me.TabPageSequenceSwitch.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceSwitch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceSwitch.Controls.Add(Me.LabelSwitchNotAvailable)
        Me.TabPageSequenceSwitch.Controls.Add(Me.LabelStepSwitchPostDelayUnits)
        Me.TabPageSequenceSwitch.Controls.Add(Me.NumericUpDownSwitchPostDelay)
        Me.TabPageSequenceSwitch.Controls.Add(Me.LabelStepSwitchPostDelay)
        Me.TabPageSequenceSwitch.Controls.Add(Me.LabelStepSwitchPreDelayUnits)
        Me.TabPageSequenceSwitch.Controls.Add(Me.NumericUpDownSwitchPreDelay)
        Me.TabPageSequenceSwitch.Controls.Add(Me.LabelStepSwitchPreDelay)
        Me.TabPageSequenceSwitch.Controls.Add(Me.GroupBoxStepSwitchStates)
        Me.TabPageSequenceSwitch.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceSwitch.Name = "TabPageSequenceSwitch"
        Me.TabPageSequenceSwitch.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceSwitch.TabIndex = 7
        Me.TabPageSequenceSwitch.Text = "Switch Matrix"
        '
        'LabelSwitchNotAvailable
        '
        Me.LabelSwitchNotAvailable.AutoSize = True
        Me.LabelSwitchNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSwitchNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelSwitchNotAvailable.Location = New System.Drawing.Point(98, 19)
        Me.LabelSwitchNotAvailable.Name = "LabelSwitchNotAvailable"
        Me.LabelSwitchNotAvailable.Size = New System.Drawing.Size(499, 16)
        Me.LabelSwitchNotAvailable.TabIndex = 56
        Me.LabelSwitchNotAvailable.Text = "This Test Step Type is not available because no switch units have been configured" & _
    ""
        '
        'LabelStepSwitchPostDelayUnits
        '
        Me.LabelStepSwitchPostDelayUnits.AutoSize = True
        Me.LabelStepSwitchPostDelayUnits.Location = New System.Drawing.Point(524, 21)
        Me.LabelStepSwitchPostDelayUnits.Name = "LabelStepSwitchPostDelayUnits"
        Me.LabelStepSwitchPostDelayUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepSwitchPostDelayUnits.TabIndex = 5
        Me.LabelStepSwitchPostDelayUnits.Text = "sec"
        '
        'NumericUpDownSwitchPostDelay
        '
        Me.NumericUpDownSwitchPostDelay.DecimalPlaces = 2
        Me.NumericUpDownSwitchPostDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSwitchPostDelay.Location = New System.Drawing.Point(448, 17)
        Me.NumericUpDownSwitchPostDelay.Name = "NumericUpDownSwitchPostDelay"
        Me.NumericUpDownSwitchPostDelay.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownSwitchPostDelay.TabIndex = 4
        Me.NumericUpDownSwitchPostDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSwitchPostDelay, "Defines the delay time after commanding switches to the required state")
        '
        'LabelStepSwitchPostDelay
        '
        Me.LabelStepSwitchPostDelay.AutoSize = True
        Me.LabelStepSwitchPostDelay.Location = New System.Drawing.Point(349, 21)
        Me.LabelStepSwitchPostDelay.Name = "LabelStepSwitchPostDelay"
        Me.LabelStepSwitchPostDelay.Size = New System.Drawing.Size(93, 13)
        Me.LabelStepSwitchPostDelay.TabIndex = 3
        Me.LabelStepSwitchPostDelay.Text = "Post-Switch Delay"
        '
        'LabelStepSwitchPreDelayUnits
        '
        Me.LabelStepSwitchPreDelayUnits.AutoSize = True
        Me.LabelStepSwitchPreDelayUnits.Location = New System.Drawing.Point(265, 21)
        Me.LabelStepSwitchPreDelayUnits.Name = "LabelStepSwitchPreDelayUnits"
        Me.LabelStepSwitchPreDelayUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepSwitchPreDelayUnits.TabIndex = 2
        Me.LabelStepSwitchPreDelayUnits.Text = "sec"
        '
        'NumericUpDownSwitchPreDelay
        '
        Me.NumericUpDownSwitchPreDelay.DecimalPlaces = 2
        Me.NumericUpDownSwitchPreDelay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownSwitchPreDelay.Location = New System.Drawing.Point(189, 17)
        Me.NumericUpDownSwitchPreDelay.Name = "NumericUpDownSwitchPreDelay"
        Me.NumericUpDownSwitchPreDelay.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownSwitchPreDelay.TabIndex = 1
        Me.NumericUpDownSwitchPreDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSwitchPreDelay, "Defines the delay time before commanding switches to the required state")
        '
        'LabelStepSwitchPreDelay
        '
        Me.LabelStepSwitchPreDelay.AutoSize = True
        Me.LabelStepSwitchPreDelay.Location = New System.Drawing.Point(95, 21)
        Me.LabelStepSwitchPreDelay.Name = "LabelStepSwitchPreDelay"
        Me.LabelStepSwitchPreDelay.Size = New System.Drawing.Size(88, 13)
        Me.LabelStepSwitchPreDelay.TabIndex = 0
        Me.LabelStepSwitchPreDelay.Text = "Pre-Switch Delay"
        '
        'GroupBoxStepSwitchStates
        '
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.NumericUpDownSwitchSelectedNum)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.ButtonSwitchAllOff)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.LabelStepSwitchNum)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank7)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank6)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank1)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank5)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank2)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank4)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank3)
        Me.GroupBoxStepSwitchStates.Controls.Add(Me.GroupBoxSwitchBank0)
        Me.GroupBoxStepSwitchStates.Location = New System.Drawing.Point(13, 43)
        Me.GroupBoxStepSwitchStates.Name = "GroupBoxStepSwitchStates"
        Me.GroupBoxStepSwitchStates.Size = New System.Drawing.Size(669, 271)
        Me.GroupBoxStepSwitchStates.TabIndex = 55
        Me.GroupBoxStepSwitchStates.TabStop = False
        Me.GroupBoxStepSwitchStates.Text = "States for each Switch Matrix Unit"
        '
        'NumericUpDownSwitchSelectedNum
        '
        Me.NumericUpDownSwitchSelectedNum.Location = New System.Drawing.Point(289, 18)
        Me.NumericUpDownSwitchSelectedNum.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDownSwitchSelectedNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSwitchSelectedNum.Name = "NumericUpDownSwitchSelectedNum"
        Me.NumericUpDownSwitchSelectedNum.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDownSwitchSelectedNum.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.NumericUpDownSwitchSelectedNum, resources.GetString("NumericUpDownSwitchSelectedNum.ToolTip"))
        Me.NumericUpDownSwitchSelectedNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ButtonSwitchAllOff
        '
        Me.ButtonSwitchAllOff.Location = New System.Drawing.Point(346, 17)
        Me.ButtonSwitchAllOff.Name = "ButtonSwitchAllOff"
        Me.ButtonSwitchAllOff.Size = New System.Drawing.Size(131, 23)
        Me.ButtonSwitchAllOff.TabIndex = 54
        Me.ButtonSwitchAllOff.Text = "Set All Switches OFF"
        Me.ToolTip1.SetToolTip(Me.ButtonSwitchAllOff, "Clears all of the states (to unchecked) for all switches in this Switch Matrix Uni" & _
                "t")
        Me.ButtonSwitchAllOff.UseVisualStyleBackColor = True
        '
        'LabelStepSwitchNum
        '
        Me.LabelStepSwitchNum.AutoSize = True
        Me.LabelStepSwitchNum.Location = New System.Drawing.Point(192, 22)
        Me.LabelStepSwitchNum.Name = "LabelStepSwitchNum"
        Me.LabelStepSwitchNum.Size = New System.Drawing.Size(91, 13)
        Me.LabelStepSwitchNum.TabIndex = 44
        Me.LabelStepSwitchNum.Text = "Switch Matrix ID#"
        '
        'GroupBoxSwitchBank7
        '
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch64)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch63)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch62)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch61)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch60)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch59)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch58)
        Me.GroupBoxSwitchBank7.Controls.Add(Me.CheckBoxSwitch57)
        Me.GroupBoxSwitchBank7.Location = New System.Drawing.Point(583, 58)
        Me.GroupBoxSwitchBank7.Name = "GroupBoxSwitchBank7"
        Me.GroupBoxSwitchBank7.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank7.TabIndex = 53
        Me.GroupBoxSwitchBank7.TabStop = False
        Me.GroupBoxSwitchBank7.Text = "Bank #7"
        '
        'CheckBoxSwitch64
        '
        Me.CheckBoxSwitch64.AutoSize = True
        Me.CheckBoxSwitch64.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch64.Name = "CheckBoxSwitch64"
        Me.CheckBoxSwitch64.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch64.TabIndex = 7
        Me.CheckBoxSwitch64.Text = "64"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch64, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch64.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch63
        '
        Me.CheckBoxSwitch63.AutoSize = True
        Me.CheckBoxSwitch63.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch63.Name = "CheckBoxSwitch63"
        Me.CheckBoxSwitch63.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch63.TabIndex = 6
        Me.CheckBoxSwitch63.Text = "63"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch63, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch63.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch62
        '
        Me.CheckBoxSwitch62.AutoSize = True
        Me.CheckBoxSwitch62.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch62.Name = "CheckBoxSwitch62"
        Me.CheckBoxSwitch62.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch62.TabIndex = 5
        Me.CheckBoxSwitch62.Text = "62"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch62, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch62.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch61
        '
        Me.CheckBoxSwitch61.AutoSize = True
        Me.CheckBoxSwitch61.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch61.Name = "CheckBoxSwitch61"
        Me.CheckBoxSwitch61.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch61.TabIndex = 4
        Me.CheckBoxSwitch61.Text = "61"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch61, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch61.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch60
        '
        Me.CheckBoxSwitch60.AutoSize = True
        Me.CheckBoxSwitch60.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch60.Name = "CheckBoxSwitch60"
        Me.CheckBoxSwitch60.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch60.TabIndex = 3
        Me.CheckBoxSwitch60.Text = "60"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch60, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch60.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch59
        '
        Me.CheckBoxSwitch59.AutoSize = True
        Me.CheckBoxSwitch59.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch59.Name = "CheckBoxSwitch59"
        Me.CheckBoxSwitch59.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch59.TabIndex = 2
        Me.CheckBoxSwitch59.Text = "59"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch59, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch59.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch58
        '
        Me.CheckBoxSwitch58.AutoSize = True
        Me.CheckBoxSwitch58.Location = New System.Drawing.Point(11, 42)
        Me.CheckBoxSwitch58.Name = "CheckBoxSwitch58"
        Me.CheckBoxSwitch58.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch58.TabIndex = 1
        Me.CheckBoxSwitch58.Text = "58"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch58, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch58.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch57
        '
        Me.CheckBoxSwitch57.AutoSize = True
        Me.CheckBoxSwitch57.Location = New System.Drawing.Point(11, 19)
        Me.CheckBoxSwitch57.Name = "CheckBoxSwitch57"
        Me.CheckBoxSwitch57.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch57.TabIndex = 0
        Me.CheckBoxSwitch57.Text = "57"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch57, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch57.UseVisualStyleBackColor = True
        '
        'GroupBoxSwitchBank6
        '
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch56)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch55)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch54)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch53)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch52)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch51)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch50)
        Me.GroupBoxSwitchBank6.Controls.Add(Me.CheckBoxSwitch49)
        Me.GroupBoxSwitchBank6.Location = New System.Drawing.Point(501, 58)
        Me.GroupBoxSwitchBank6.Name = "GroupBoxSwitchBank6"
        Me.GroupBoxSwitchBank6.Size = New System.Drawing.Size(76, 207)
        Me.GroupBoxSwitchBank6.TabIndex = 52
        Me.GroupBoxSwitchBank6.TabStop = False
        Me.GroupBoxSwitchBank6.Text = "Bank #6"
        '
        'CheckBoxSwitch56
        '
        Me.CheckBoxSwitch56.AutoSize = True
        Me.CheckBoxSwitch56.Location = New System.Drawing.Point(11, 180)
        Me.CheckBoxSwitch56.Name = "CheckBoxSwitch56"
        Me.CheckBoxSwitch56.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch56.TabIndex = 7
        Me.CheckBoxSwitch56.Text = "56"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch56, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch56.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch55
        '
        Me.CheckBoxSwitch55.AutoSize = True
        Me.CheckBoxSwitch55.Location = New System.Drawing.Point(11, 157)
        Me.CheckBoxSwitch55.Name = "CheckBoxSwitch55"
        Me.CheckBoxSwitch55.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch55.TabIndex = 6
        Me.CheckBoxSwitch55.Text = "55"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch55, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch55.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch54
        '
        Me.CheckBoxSwitch54.AutoSize = True
        Me.CheckBoxSwitch54.Location = New System.Drawing.Point(11, 134)
        Me.CheckBoxSwitch54.Name = "CheckBoxSwitch54"
        Me.CheckBoxSwitch54.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch54.TabIndex = 5
        Me.CheckBoxSwitch54.Text = "54"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch54, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch54.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch53
        '
        Me.CheckBoxSwitch53.AutoSize = True
        Me.CheckBoxSwitch53.Location = New System.Drawing.Point(11, 111)
        Me.CheckBoxSwitch53.Name = "CheckBoxSwitch53"
        Me.CheckBoxSwitch53.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch53.TabIndex = 4
        Me.CheckBoxSwitch53.Text = "53"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch53, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch53.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch52
        '
        Me.CheckBoxSwitch52.AutoSize = True
        Me.CheckBoxSwitch52.Location = New System.Drawing.Point(11, 88)
        Me.CheckBoxSwitch52.Name = "CheckBoxSwitch52"
        Me.CheckBoxSwitch52.Size = New System.Drawing.Size(38, 17)
        Me.CheckBoxSwitch52.TabIndex = 3
        Me.CheckBoxSwitch52.Text = "52"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSwitch52, "Checked - switch is closed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - switch is open")
        Me.CheckBoxSwitch52.UseVisualStyleBackColor = True
        '
        'CheckBoxSwitch51
        '
        Me.CheckBoxSwitch51.AutoSize = True
        Me.CheckBoxSwitch51.Location = New System.Drawing.Point(11, 65)
        Me.CheckBoxSwitch51.Name = "CheckBoxSwitch51"
    End Sub

End Class
