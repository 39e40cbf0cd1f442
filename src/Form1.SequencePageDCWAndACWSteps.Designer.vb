Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TestSequencePage.Controls.Add(Me.ButtonSequenceSaveFile)
        Me.TestSequencePage.Controls.Add(Me.ButtonSequenceLoadFile)
        Me.TestSequencePage.Controls.Add(Me.LabelSequenceFileName)
        Me.TestSequencePage.Controls.Add(Me.TabControlSequenceSetup)
        Me.TestSequencePage.Controls.Add(Me.TextBoxSequenceFilename)
        Me.TestSequencePage.Location = New System.Drawing.Point(4, 22)
        Me.TestSequencePage.Name = "TestSequencePage"
        Me.TestSequencePage.Size = New System.Drawing.Size(752, 507)
        Me.TestSequencePage.TabIndex = 2
        Me.TestSequencePage.Text = "TEST SEQUENCE"
        '
        'LabelSequenceChanged
        '
        Me.LabelSequenceChanged.AutoSize = True
        Me.LabelSequenceChanged.Location = New System.Drawing.Point(331, 42)
        Me.LabelSequenceChanged.Name = "LabelSequenceChanged"
        Me.LabelSequenceChanged.Size = New System.Drawing.Size(103, 13)
        Me.LabelSequenceChanged.TabIndex = 21
        Me.LabelSequenceChanged.Text = "Changes Not Saved"
        Me.ToolTip1.SetToolTip(Me.LabelSequenceChanged, "Shows whether any changes made to the test sequence have been saved by the user")
        '
        'ButtonSequencePrint
        '
        Me.ButtonSequencePrint.Location = New System.Drawing.Point(24, 8)
        Me.ButtonSequencePrint.Name = "ButtonSequencePrint"
        Me.ButtonSequencePrint.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequencePrint.TabIndex = 16
        Me.ButtonSequencePrint.Text = "PRINT"
        Me.ToolTip1.SetToolTip(Me.ButtonSequencePrint, "Press to print the present test sequence definition" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to select the printe" & _
        "r")
        Me.ButtonSequencePrint.UseVisualStyleBackColor = True
        '
        'ButtonSequenceNew
        '
        Me.ButtonSequenceNew.Location = New System.Drawing.Point(24, 37)
        Me.ButtonSequenceNew.Name = "ButtonSequenceNew"
        Me.ButtonSequenceNew.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceNew.TabIndex = 0
        Me.ButtonSequenceNew.Text = "NEW"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceNew, "Press to create a blank sequence prior to defining a new one")
        Me.ButtonSequenceNew.UseVisualStyleBackColor = True
        '
        'ButtonSequenceSaveFile
        '
        Me.ButtonSequenceSaveFile.Location = New System.Drawing.Point(250, 37)
        Me.ButtonSequenceSaveFile.Name = "ButtonSequenceSaveFile"
        Me.ButtonSequenceSaveFile.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceSaveFile.TabIndex = 2
        Me.ButtonSequenceSaveFile.Text = "SAVE"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceSaveFile, resources.GetString("ButtonSequenceSaveFile.ToolTip"))
        Me.ButtonSequenceSaveFile.UseVisualStyleBackColor = True
        '
        'ButtonSequenceLoadFile
        '
        Me.ButtonSequenceLoadFile.Location = New System.Drawing.Point(250, 8)
        Me.ButtonSequenceLoadFile.Name = "ButtonSequenceLoadFile"
        Me.ButtonSequenceLoadFile.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSequenceLoadFile.TabIndex = 1
        Me.ButtonSequenceLoadFile.Text = "LOAD"
        Me.ToolTip1.SetToolTip(Me.ButtonSequenceLoadFile, "Press to select the filename from which to load a test sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog to al" & _
        "low the user to select an existing file")
        Me.ButtonSequenceLoadFile.UseVisualStyleBackColor = True
        '
        'LabelSequenceFileName
        '
        Me.LabelSequenceFileName.AutoSize = True
        Me.LabelSequenceFileName.Location = New System.Drawing.Point(146, 13)
        Me.LabelSequenceFileName.Name = "LabelSequenceFileName"
        Me.LabelSequenceFileName.Size = New System.Drawing.Size(99, 13)
        Me.LabelSequenceFileName.TabIndex = 4
        Me.LabelSequenceFileName.Text = "Test Sequence File"
        '
        'TabControlSequenceSetup
        '
        Me.TabControlSequenceSetup.Controls.Add(Me.TabPageTestSteps)
        Me.TabControlSequenceSetup.Controls.Add(Me.TabPageSaveReportResults)
        Me.TabControlSequenceSetup.Location = New System.Drawing.Point(3, 70)
        Me.TabControlSequenceSetup.Name = "TabControlSequenceSetup"
        Me.TabControlSequenceSetup.SelectedIndex = 0
        Me.TabControlSequenceSetup.Size = New System.Drawing.Size(746, 434)
        Me.TabControlSequenceSetup.TabIndex = 20
        '
        'TabPageTestSteps
        '
        Me.TabPageTestSteps.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageTestSteps.Controls.Add(Me.TabControlSequenceStep)
        Me.TabPageTestSteps.Controls.Add(Me.ButtonSequenceNewStep)
        Me.TabPageTestSteps.Controls.Add(Me.NumericUpDownSequenceStepNum)
        Me.TabPageTestSteps.Controls.Add(Me.LabelSequenceTotalSteps)
        Me.TabPageTestSteps.Controls.Add(Me.ButtonSequenceInsertStep)
        Me.TabPageTestSteps.Controls.Add(Me.ButtonSequenceDeleteStep)
        Me.TabPageTestSteps.Controls.Add(Me.LabelSequenceStepNumber)
        Me.TabPageTestSteps.Location = New System.Drawing.Point(4, 22)
        Me.TabPageTestSteps.Name = "TabPageTestSteps"
        Me.TabPageTestSteps.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTestSteps.Size = New System.Drawing.Size(738, 408)
        Me.TabPageTestSteps.TabIndex = 0
        Me.TabPageTestSteps.Text = "Test Steps"
        '
        'TabControlSequenceStep
        '
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceDCW)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceACW)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceDCIR)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceGB)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceLowOhms)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceSwitch)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequencePause)
        Me.TabControlSequenceStep.Controls.Add(Me.TabPageSequenceHold)
        Me.TabControlSequenceStep.Location = New System.Drawing.Point(16, 45)
        Me.TabControlSequenceStep.Name = "TabControlSequenceStep"
        Me.TabControlSequenceStep.SelectedIndex = 0
        Me.TabControlSequenceStep.ShowToolTips = True
        Me.TabControlSequenceStep.Size = New System.Drawing.Size(706, 357)
        Me.TabControlSequenceStep.TabIndex = 15
        '
        'TabPageSequenceDCW
        '
        Me.TabPageSequenceDCW.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceDCW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceDCW.Controls.Add(Me.LabelDCWNotAvailable)
        Me.TabPageSequenceDCW.Controls.Add(Me.GroupBoxStepDCWMeasurements)
        Me.TabPageSequenceDCW.Controls.Add(Me.LabelStepDCWLevelUnits)
        Me.TabPageSequenceDCW.Controls.Add(Me.NumericUpDownDCWLevel)
        Me.TabPageSequenceDCW.Controls.Add(Me.LabelStepDCWLevel)
        Me.TabPageSequenceDCW.Controls.Add(Me.GroupBoxStepDCWTiming)
        Me.TabPageSequenceDCW.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceDCW.Name = "TabPageSequenceDCW"
        Me.TabPageSequenceDCW.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSequenceDCW.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceDCW.TabIndex = 0
        Me.TabPageSequenceDCW.Text = "DCW"
        '
        'LabelDCWNotAvailable
        '
        Me.LabelDCWNotAvailable.AutoSize = True
        Me.LabelDCWNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDCWNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelDCWNotAvailable.Location = New System.Drawing.Point(150, 14)
        Me.LabelDCWNotAvailable.Name = "LabelDCWNotAvailable"
        Me.LabelDCWNotAvailable.Size = New System.Drawing.Size(394, 16)
        Me.LabelDCWNotAvailable.TabIndex = 22
        Me.LabelDCWNotAvailable.Text = "This Test Step Type is not available for the selected tester model"
        '
        'GroupBoxStepDCWMeasurements
        '
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.LabelDCWLeakageUnits)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.NumericUpDownDCWMaxLeakage)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.LabelDCWLeakageTo)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.CheckBoxDCWContinue)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.LabelDCWArcUnits)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.CheckBoxDCWArc)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.NumericUpDownDCWArcCurrent)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.LabelDCWArc)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.NumericUpDownDCWMinLeakage)
        Me.GroupBoxStepDCWMeasurements.Controls.Add(Me.LabelDCWLeakage)
        Me.GroupBoxStepDCWMeasurements.Location = New System.Drawing.Point(260, 74)
        Me.GroupBoxStepDCWMeasurements.Name = "GroupBoxStepDCWMeasurements"
        Me.GroupBoxStepDCWMeasurements.Size = New System.Drawing.Size(412, 210)
        Me.GroupBoxStepDCWMeasurements.TabIndex = 21
        Me.GroupBoxStepDCWMeasurements.TabStop = False
        Me.GroupBoxStepDCWMeasurements.Text = "Test Measurements"
        '
        'LabelDCWLeakageUnits
        '
        Me.LabelDCWLeakageUnits.AutoSize = True
        Me.LabelDCWLeakageUnits.Location = New System.Drawing.Point(287, 31)
        Me.LabelDCWLeakageUnits.Name = "LabelDCWLeakageUnits"
        Me.LabelDCWLeakageUnits.Size = New System.Drawing.Size(22, 13)
        Me.LabelDCWLeakageUnits.TabIndex = 25
        Me.LabelDCWLeakageUnits.Text = "mA"
        '
        'NumericUpDownDCWMaxLeakage
        '
        Me.NumericUpDownDCWMaxLeakage.DecimalPlaces = 2
        Me.NumericUpDownDCWMaxLeakage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownDCWMaxLeakage.Location = New System.Drawing.Point(212, 27)
        Me.NumericUpDownDCWMaxLeakage.Maximum = New Decimal(New Integer() {105, 0, 0, 65536})
        Me.NumericUpDownDCWMaxLeakage.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownDCWMaxLeakage.Name = "NumericUpDownDCWMaxLeakage"
        Me.NumericUpDownDCWMaxLeakage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWMaxLeakage.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownDCWMaxLeakage.TabIndex = 24
        Me.NumericUpDownDCWMaxLeakage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWMaxLeakage, resources.GetString("NumericUpDownDCWMaxLeakage.ToolTip"))
        Me.NumericUpDownDCWMaxLeakage.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'LabelDCWLeakageTo
        '
        Me.LabelDCWLeakageTo.AutoSize = True
        Me.LabelDCWLeakageTo.Location = New System.Drawing.Point(190, 31)
        Me.LabelDCWLeakageTo.Name = "LabelDCWLeakageTo"
        Me.LabelDCWLeakageTo.Size = New System.Drawing.Size(16, 13)
        Me.LabelDCWLeakageTo.TabIndex = 23
        Me.LabelDCWLeakageTo.Text = "to"
        '
        'CheckBoxDCWContinue
        '
        Me.CheckBoxDCWContinue.AutoSize = True
        Me.CheckBoxDCWContinue.Location = New System.Drawing.Point(21, 175)
        Me.CheckBoxDCWContinue.Name = "CheckBoxDCWContinue"
        Me.CheckBoxDCWContinue.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxDCWContinue.TabIndex = 22
        Me.CheckBoxDCWContinue.Text = "Continue Sequence on Failure"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDCWContinue, "If not checked - the entire sequence is terminated if a failure occurs during this" & _
        " step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked - only this step is terminated, the remainder of the sequence" & _
        " is continued")
        Me.CheckBoxDCWContinue.UseVisualStyleBackColor = True
        '
        'LabelDCWArcUnits
        '
        Me.LabelDCWArcUnits.AutoSize = True
        Me.LabelDCWArcUnits.Location = New System.Drawing.Point(170, 58)
        Me.LabelDCWArcUnits.Name = "LabelDCWArcUnits"
        Me.LabelDCWArcUnits.Size = New System.Drawing.Size(22, 13)
        Me.LabelDCWArcUnits.TabIndex = 15
        Me.LabelDCWArcUnits.Text = "mA"
        '
        'CheckBoxDCWArc
        '
        Me.CheckBoxDCWArc.AutoSize = True
        Me.CheckBoxDCWArc.Location = New System.Drawing.Point(27, 57)
        Me.CheckBoxDCWArc.Name = "CheckBoxDCWArc"
        Me.CheckBoxDCWArc.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxDCWArc.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.CheckBoxDCWArc, "If checked - ARC testing is performed during the ramp and dwell periods" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not checked" & _
        " - ARC testing is not performed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxDCWArc.UseVisualStyleBackColor = True
        '
        'NumericUpDownDCWArcCurrent
        '
        Me.NumericUpDownDCWArcCurrent.Location = New System.Drawing.Point(115, 54)
        Me.NumericUpDownDCWArcCurrent.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownDCWArcCurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownDCWArcCurrent.Name = "NumericUpDownDCWArcCurrent"
        Me.NumericUpDownDCWArcCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWArcCurrent.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDownDCWArcCurrent.TabIndex = 12
        Me.NumericUpDownDCWArcCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownDCWArcCurrent.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWArcCurrent, "Defines the maximum ARC current limit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDCWArcCurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelDCWArc
        '
        Me.LabelDCWArc.AutoSize = True
        Me.LabelDCWArc.Location = New System.Drawing.Point(48, 58)
        Me.LabelDCWArc.Name = "LabelDCWArc"
        Me.LabelDCWArc.Size = New System.Drawing.Size(29, 13)
        Me.LabelDCWArc.TabIndex = 11
        Me.LabelDCWArc.Text = "ARC"
        '
        'NumericUpDownDCWMinLeakage
        '
        Me.NumericUpDownDCWMinLeakage.DecimalPlaces = 2
        Me.NumericUpDownDCWMinLeakage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownDCWMinLeakage.Location = New System.Drawing.Point(115, 27)
        Me.NumericUpDownDCWMinLeakage.Maximum = New Decimal(New Integer() {105, 0, 0, 65536})
        Me.NumericUpDownDCWMinLeakage.Name = "NumericUpDownDCWMinLeakage"
        Me.NumericUpDownDCWMinLeakage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWMinLeakage.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownDCWMinLeakage.TabIndex = 8
        Me.NumericUpDownDCWMinLeakage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWMinLeakage, resources.GetString("NumericUpDownDCWMinLeakage.ToolTip"))
        '
        'LabelDCWLeakage
        '
        Me.LabelDCWLeakage.AutoSize = True
        Me.LabelDCWLeakage.Location = New System.Drawing.Point(48, 31)
        Me.LabelDCWLeakage.Name = "LabelDCWLeakage"
        Me.LabelDCWLeakage.Size = New System.Drawing.Size(49, 13)
        Me.LabelDCWLeakage.TabIndex = 7
        Me.LabelDCWLeakage.Text = "Leakage"
        '
        'LabelStepDCWLevelUnits
        '
        Me.LabelStepDCWLevelUnits.AutoSize = True
        Me.LabelStepDCWLevelUnits.Location = New System.Drawing.Point(211, 34)
        Me.LabelStepDCWLevelUnits.Name = "LabelStepDCWLevelUnits"
        Me.LabelStepDCWLevelUnits.Size = New System.Drawing.Size(30, 13)
        Me.LabelStepDCWLevelUnits.TabIndex = 2
        Me.LabelStepDCWLevelUnits.Text = "Volts"
        '
        'NumericUpDownDCWLevel
        '
        Me.NumericUpDownDCWLevel.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownDCWLevel.Location = New System.Drawing.Point(119, 30)
        Me.NumericUpDownDCWLevel.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDownDCWLevel.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownDCWLevel.Name = "NumericUpDownDCWLevel"
        Me.NumericUpDownDCWLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWLevel.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownDCWLevel.TabIndex = 1
        Me.NumericUpDownDCWLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWLevel, "Defines the voltage level at which to perform the test")
        Me.NumericUpDownDCWLevel.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'LabelStepDCWLevel
        '
        Me.LabelStepDCWLevel.AutoSize = True
        Me.LabelStepDCWLevel.Location = New System.Drawing.Point(80, 34)
        Me.LabelStepDCWLevel.Name = "LabelStepDCWLevel"
        Me.LabelStepDCWLevel.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepDCWLevel.TabIndex = 0
        Me.LabelStepDCWLevel.Text = "Level"
        '
        'GroupBoxStepDCWTiming
        '
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.NumericUpDownDCWRampRate)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.NumericUpDownDCWRampTime)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.LabelDCWRampTimeUnit)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.LabelStepDCWDwell)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.RadioButtonDCWRampTime)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.LabelStepDCWRamp)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.LabelDCWRampRateUnit)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.RadioButtonDCWRampRate)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.NumericUpDownDCWDwellTime)
        Me.GroupBoxStepDCWTiming.Controls.Add(Me.LabelDCWDwellTimeUnit)
        Me.GroupBoxStepDCWTiming.Location = New System.Drawing.Point(22, 74)
        Me.GroupBoxStepDCWTiming.Name = "GroupBoxStepDCWTiming"
        Me.GroupBoxStepDCWTiming.Size = New System.Drawing.Size(232, 210)
        Me.GroupBoxStepDCWTiming.TabIndex = 20
        Me.GroupBoxStepDCWTiming.TabStop = False
        Me.GroupBoxStepDCWTiming.Text = "Timing"
        Me.ToolTip1.SetToolTip(Me.GroupBoxStepDCWTiming, resources.GetString("GroupBoxStepDCWTiming.ToolTip"))
        '
        'NumericUpDownDCWRampRate
        '
        Me.NumericUpDownDCWRampRate.DecimalPlaces = 1
        Me.NumericUpDownDCWRampRate.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownDCWRampRate.Location = New System.Drawing.Point(94, 51)
        Me.NumericUpDownDCWRampRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownDCWRampRate.Name = "NumericUpDownDCWRampRate"
        Me.NumericUpDownDCWRampRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWRampRate.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownDCWRampRate.TabIndex = 7
        Me.NumericUpDownDCWRampRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWRampRate, "Defines the rate of change during the ramp period")
        '
        'NumericUpDownDCWRampTime
        '
        Me.NumericUpDownDCWRampTime.DecimalPlaces = 1
        Me.NumericUpDownDCWRampTime.Location = New System.Drawing.Point(94, 25)
        Me.NumericUpDownDCWRampTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownDCWRampTime.Name = "NumericUpDownDCWRampTime"
        Me.NumericUpDownDCWRampTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWRampTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownDCWRampTime.TabIndex = 4
        Me.NumericUpDownDCWRampTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWRampTime, "Defines the time for the ramp period")
        Me.NumericUpDownDCWRampTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LabelDCWRampTimeUnit
        '
        Me.LabelDCWRampTimeUnit.AutoSize = True
        Me.LabelDCWRampTimeUnit.Location = New System.Drawing.Point(186, 29)
        Me.LabelDCWRampTimeUnit.Name = "LabelDCWRampTimeUnit"
        Me.LabelDCWRampTimeUnit.Size = New System.Drawing.Size(24, 13)
        Me.LabelDCWRampTimeUnit.TabIndex = 5
        Me.LabelDCWRampTimeUnit.Text = "sec"
        '
        'LabelStepDCWDwell
        '
        Me.LabelStepDCWDwell.AutoSize = True
        Me.LabelStepDCWDwell.Location = New System.Drawing.Point(22, 97)
        Me.LabelStepDCWDwell.Name = "LabelStepDCWDwell"
        Me.LabelStepDCWDwell.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepDCWDwell.TabIndex = 10
        Me.LabelStepDCWDwell.Text = "Dwell"
        '
        'RadioButtonDCWRampTime
        '
        Me.RadioButtonDCWRampTime.AutoSize = True
        Me.RadioButtonDCWRampTime.Location = New System.Drawing.Point(69, 29)
        Me.RadioButtonDCWRampTime.Name = "RadioButtonDCWRampTime"
        Me.RadioButtonDCWRampTime.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonDCWRampTime.TabIndex = 6
        Me.RadioButtonDCWRampTime.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonDCWRampTime, "Press to define the ramp period as a fixed time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonDCWRampTime.UseVisualStyleBackColor = True
        '
        'LabelStepDCWRamp
        '
        Me.LabelStepDCWRamp.AutoSize = True
        Me.LabelStepDCWRamp.Location = New System.Drawing.Point(22, 29)
        Me.LabelStepDCWRamp.Name = "LabelStepDCWRamp"
        Me.LabelStepDCWRamp.Size = New System.Drawing.Size(35, 13)
        Me.LabelStepDCWRamp.TabIndex = 3
        Me.LabelStepDCWRamp.Text = "Ramp"
        '
        'LabelDCWRampRateUnit
        '
        Me.LabelDCWRampRateUnit.AutoSize = True
        Me.LabelDCWRampRateUnit.Location = New System.Drawing.Point(186, 55)
        Me.LabelDCWRampRateUnit.Name = "LabelDCWRampRateUnit"
        Me.LabelDCWRampRateUnit.Size = New System.Drawing.Size(36, 13)
        Me.LabelDCWRampRateUnit.TabIndex = 8
        Me.LabelDCWRampRateUnit.Text = "V/sec"
        '
        'RadioButtonDCWRampRate
        '
        Me.RadioButtonDCWRampRate.AutoSize = True
        Me.RadioButtonDCWRampRate.Location = New System.Drawing.Point(69, 55)
        Me.RadioButtonDCWRampRate.Name = "RadioButtonDCWRampRate"
        Me.RadioButtonDCWRampRate.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonDCWRampRate.TabIndex = 9
        Me.RadioButtonDCWRampRate.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonDCWRampRate, "Press to define the ramp period as a fixed rate of change of applied voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonDCWRampRate.UseVisualStyleBackColor = True
        '
        'NumericUpDownDCWDwellTime
        '
        Me.NumericUpDownDCWDwellTime.DecimalPlaces = 1
        Me.NumericUpDownDCWDwellTime.Location = New System.Drawing.Point(94, 93)
        Me.NumericUpDownDCWDwellTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownDCWDwellTime.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownDCWDwellTime.Name = "NumericUpDownDCWDwellTime"
        Me.NumericUpDownDCWDwellTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownDCWDwellTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownDCWDwellTime.TabIndex = 11
        Me.NumericUpDownDCWDwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownDCWDwellTime, "Defines the dwell time for the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the time at which the applied vo" & _
        "ltage is held steady at the requested level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownDCWDwellTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LabelDCWDwellTimeUnit
        '
        Me.LabelDCWDwellTimeUnit.AutoSize = True
        Me.LabelDCWDwellTimeUnit.Location = New System.Drawing.Point(186, 97)
        Me.LabelDCWDwellTimeUnit.Name = "LabelDCWDwellTimeUnit"
        Me.LabelDCWDwellTimeUnit.Size = New System.Drawing.Size(24, 13)
        Me.LabelDCWDwellTimeUnit.TabIndex = 12
        Me.LabelDCWDwellTimeUnit.Text = "sec"
        '
        'TabPageSequenceACW
        '
        Me.TabPageSequenceACW.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceACW.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceACW.Controls.Add(Me.LabelACWNotAvailable)
        Me.TabPageSequenceACW.Controls.Add(Me.ComboBoxACWFrequency)
        Me.TabPageSequenceACW.Controls.Add(Me.LabelStepACWFreq)
        Me.TabPageSequenceACW.Controls.Add(Me.GroupBoxACWMeasurements)
        Me.TabPageSequenceACW.Controls.Add(Me.LabelStepACWLevelUnits)
        Me.TabPageSequenceACW.Controls.Add(Me.NumericUpDownACWLevel)
        Me.TabPageSequenceACW.Controls.Add(Me.LabelStepACWLevel)
        Me.TabPageSequenceACW.Controls.Add(Me.GroupBoxACWTiming)
        Me.TabPageSequenceACW.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceACW.Name = "TabPageSequenceACW"
        Me.TabPageSequenceACW.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSequenceACW.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceACW.TabIndex = 1
        Me.TabPageSequenceACW.Text = "ACW"
        '
        'LabelACWNotAvailable
        '
        Me.LabelACWNotAvailable.AutoSize = True
        Me.LabelACWNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelACWNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelACWNotAvailable.Location = New System.Drawing.Point(150, 12)
        Me.LabelACWNotAvailable.Name = "LabelACWNotAvailable"
        Me.LabelACWNotAvailable.Size = New System.Drawing.Size(394, 16)
        Me.LabelACWNotAvailable.TabIndex = 29
        Me.LabelACWNotAvailable.Text = "This Test Step Type is not available for the selected tester model"
        '
        'ComboBoxACWFrequency
        '
        Me.ComboBoxACWFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxACWFrequency.FormattingEnabled = True
        Me.ComboBoxACWFrequency.Items.AddRange(New Object() {"50Hz", "60Hz"})
        Me.ComboBoxACWFrequency.Location = New System.Drawing.Point(352, 31)
        Me.ComboBoxACWFrequency.Name = "ComboBoxACWFrequency"
        Me.ComboBoxACWFrequency.Size = New System.Drawing.Size(83, 21)
        Me.ComboBoxACWFrequency.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.ComboBoxACWFrequency, "Defines the frequency at which to perform the test")
        '
        'LabelStepACWFreq
        '
        Me.LabelStepACWFreq.AutoSize = True
        Me.LabelStepACWFreq.Location = New System.Drawing.Point(289, 34)
        Me.LabelStepACWFreq.Name = "LabelStepACWFreq"
        Me.LabelStepACWFreq.Size = New System.Drawing.Size(57, 13)
        Me.LabelStepACWFreq.TabIndex = 27
        Me.LabelStepACWFreq.Text = "Frequency"
        '
        'GroupBoxACWMeasurements
        '
        Me.GroupBoxACWMeasurements.Controls.Add(Me.LabelACWLeakageUnit)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.NumericUpDownACWMaxLeakage1)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.LabelACWLeakage1To)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.CheckBoxACWContinue)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.LabelACWArcUnits)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.CheckBoxACWArc)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.NumericUpDownACWArcCurrent)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.LabelACWArc)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.NumericUpDownACWMinLeakage1)
        Me.GroupBoxACWMeasurements.Controls.Add(Me.LabelACWLeakage1)
        Me.GroupBoxACWMeasurements.Location = New System.Drawing.Point(260, 74)
        Me.GroupBoxACWMeasurements.Name = "GroupBoxACWMeasurements"
        Me.GroupBoxACWMeasurements.Size = New System.Drawing.Size(412, 211)
        Me.GroupBoxACWMeasurements.TabIndex = 26
        Me.GroupBoxACWMeasurements.TabStop = False
        Me.GroupBoxACWMeasurements.Text = "Test Measurements"
        '
        'LabelACWLeakageUnit
        '
        Me.LabelACWLeakageUnit.AutoSize = True
        Me.LabelACWLeakageUnit.Location = New System.Drawing.Point(287, 33)
        Me.LabelACWLeakageUnit.Name = "LabelACWLeakageUnit"
        Me.LabelACWLeakageUnit.Size = New System.Drawing.Size(22, 13)
        Me.LabelACWLeakageUnit.TabIndex = 25
        Me.LabelACWLeakageUnit.Text = "mA"
        '
        'NumericUpDownACWMaxLeakage1
        '
        Me.NumericUpDownACWMaxLeakage1.DecimalPlaces = 2
        Me.NumericUpDownACWMaxLeakage1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownACWMaxLeakage1.Location = New System.Drawing.Point(212, 29)
        Me.NumericUpDownACWMaxLeakage1.Maximum = New Decimal(New Integer() {405, 0, 0, 65536})
        Me.NumericUpDownACWMaxLeakage1.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownACWMaxLeakage1.Name = "NumericUpDownACWMaxLeakage1"
        Me.NumericUpDownACWMaxLeakage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWMaxLeakage1.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownACWMaxLeakage1.TabIndex = 24
        Me.NumericUpDownACWMaxLeakage1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWMaxLeakage1, resources.GetString("NumericUpDownACWMaxLeakage1.ToolTip"))
        Me.NumericUpDownACWMaxLeakage1.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'LabelACWLeakage1To
        '
        Me.LabelACWLeakage1To.AutoSize = True
        Me.LabelACWLeakage1To.Location = New System.Drawing.Point(190, 33)
        Me.LabelACWLeakage1To.Name = "LabelACWLeakage1To"
        Me.LabelACWLeakage1To.Size = New System.Drawing.Size(16, 13)
        Me.LabelACWLeakage1To.TabIndex = 23
        Me.LabelACWLeakage1To.Text = "to"
        '
        'CheckBoxACWContinue
        '
        Me.CheckBoxACWContinue.AutoSize = True
        Me.CheckBoxACWContinue.Location = New System.Drawing.Point(21, 174)
        Me.CheckBoxACWContinue.Name = "CheckBoxACWContinue"
        Me.CheckBoxACWContinue.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxACWContinue.TabIndex = 22
        Me.CheckBoxACWContinue.Text = "Continue Sequence on Failure"
        Me.ToolTip1.SetToolTip(Me.CheckBoxACWContinue, "If not checked - the entire sequence is terminated if a failure occurs during this" & _
        " step" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If checked - only this step is terminated, the remainder of the sequence" & _
        " is continued" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxACWContinue.UseVisualStyleBackColor = True
        '
        'LabelACWArcUnits
        '
        Me.LabelACWArcUnits.AutoSize = True
        Me.LabelACWArcUnits.Location = New System.Drawing.Point(170, 59)
        Me.LabelACWArcUnits.Name = "LabelACWArcUnits"
        Me.LabelACWArcUnits.Size = New System.Drawing.Size(22, 13)
        Me.LabelACWArcUnits.TabIndex = 15
        Me.LabelACWArcUnits.Text = "mA"
        '
        'CheckBoxACWArc
        '
        Me.CheckBoxACWArc.AutoSize = True
        Me.CheckBoxACWArc.Location = New System.Drawing.Point(26, 58)
        Me.CheckBoxACWArc.Name = "CheckBoxACWArc"
        Me.CheckBoxACWArc.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxACWArc.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.CheckBoxACWArc, "If checked - ARC testing is performed during the ramp and dwell periods" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If not checked" & _
        " - ARC testing is not performed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CheckBoxACWArc.UseVisualStyleBackColor = True
        '
        'NumericUpDownACWArcCurrent
        '
        Me.NumericUpDownACWArcCurrent.Location = New System.Drawing.Point(115, 55)
        Me.NumericUpDownACWArcCurrent.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NumericUpDownACWArcCurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownACWArcCurrent.Name = "NumericUpDownACWArcCurrent"
        Me.NumericUpDownACWArcCurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWArcCurrent.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDownACWArcCurrent.TabIndex = 12
        Me.NumericUpDownACWArcCurrent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWArcCurrent, "Defines the maximum ARC current limit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownACWArcCurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelACWArc
        '
        Me.LabelACWArc.AutoSize = True
        Me.LabelACWArc.Location = New System.Drawing.Point(47, 59)
        Me.LabelACWArc.Name = "LabelACWArc"
        Me.LabelACWArc.Size = New System.Drawing.Size(29, 13)
        Me.LabelACWArc.TabIndex = 11
        Me.LabelACWArc.Text = "ARC"
        '
        'NumericUpDownACWMinLeakage1
        '
        Me.NumericUpDownACWMinLeakage1.DecimalPlaces = 2
        Me.NumericUpDownACWMinLeakage1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownACWMinLeakage1.Location = New System.Drawing.Point(115, 29)
        Me.NumericUpDownACWMinLeakage1.Maximum = New Decimal(New Integer() {405, 0, 0, 65536})
        Me.NumericUpDownACWMinLeakage1.Name = "NumericUpDownACWMinLeakage1"
        Me.NumericUpDownACWMinLeakage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWMinLeakage1.Size = New System.Drawing.Size(69, 20)
        Me.NumericUpDownACWMinLeakage1.TabIndex = 8
        Me.NumericUpDownACWMinLeakage1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWMinLeakage1, resources.GetString("NumericUpDownACWMinLeakage1.ToolTip"))
        '
        'LabelACWLeakage1
        '
        Me.LabelACWLeakage1.AutoSize = True
        Me.LabelACWLeakage1.Location = New System.Drawing.Point(47, 31)
        Me.LabelACWLeakage1.Name = "LabelACWLeakage1"
        Me.LabelACWLeakage1.Size = New System.Drawing.Size(49, 13)
        Me.LabelACWLeakage1.TabIndex = 7
        Me.LabelACWLeakage1.Text = "Leakage"
        '
        'LabelStepACWLevelUnits
        '
        Me.LabelStepACWLevelUnits.AutoSize = True
        Me.LabelStepACWLevelUnits.Location = New System.Drawing.Point(211, 34)
        Me.LabelStepACWLevelUnits.Name = "LabelStepACWLevelUnits"
        Me.LabelStepACWLevelUnits.Size = New System.Drawing.Size(30, 13)
        Me.LabelStepACWLevelUnits.TabIndex = 24
        Me.LabelStepACWLevelUnits.Text = "Volts"
        '
        'NumericUpDownACWLevel
        '
        Me.NumericUpDownACWLevel.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownACWLevel.Location = New System.Drawing.Point(119, 30)
        Me.NumericUpDownACWLevel.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownACWLevel.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownACWLevel.Name = "NumericUpDownACWLevel"
        Me.NumericUpDownACWLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWLevel.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownACWLevel.TabIndex = 23
        Me.NumericUpDownACWLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWLevel, "Defines the voltage level at which to perform the test")
        Me.NumericUpDownACWLevel.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'LabelStepACWLevel
        '
        Me.LabelStepACWLevel.AutoSize = True
        Me.LabelStepACWLevel.Location = New System.Drawing.Point(80, 34)
        Me.LabelStepACWLevel.Name = "LabelStepACWLevel"
        Me.LabelStepACWLevel.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepACWLevel.TabIndex = 22
        Me.LabelStepACWLevel.Text = "Level"
        '
        'GroupBoxACWTiming
        '
        Me.GroupBoxACWTiming.Controls.Add(Me.NumericUpDownACWRampRate)
        Me.GroupBoxACWTiming.Controls.Add(Me.NumericUpDownACWRampTime)
        Me.GroupBoxACWTiming.Controls.Add(Me.LabelACWRampTimeUnit)
        Me.GroupBoxACWTiming.Controls.Add(Me.LabelStepACWDwell)
        Me.GroupBoxACWTiming.Controls.Add(Me.RadioButtonACWRampTime)
        Me.GroupBoxACWTiming.Controls.Add(Me.LabelStepACWRamp)
        Me.GroupBoxACWTiming.Controls.Add(Me.LabelACWRampRateUnit)
        Me.GroupBoxACWTiming.Controls.Add(Me.RadioButtonACWRampRate)
        Me.GroupBoxACWTiming.Controls.Add(Me.NumericUpDownACWDwellTime)
        Me.GroupBoxACWTiming.Controls.Add(Me.LabelStepACWDwellUnits)
        Me.GroupBoxACWTiming.Location = New System.Drawing.Point(22, 74)
        Me.GroupBoxACWTiming.Name = "GroupBoxACWTiming"
        Me.GroupBoxACWTiming.Size = New System.Drawing.Size(232, 211)
        Me.GroupBoxACWTiming.TabIndex = 25
        Me.GroupBoxACWTiming.TabStop = False
        Me.GroupBoxACWTiming.Text = "Timing"
        Me.ToolTip1.SetToolTip(Me.GroupBoxACWTiming, resources.GetString("GroupBoxACWTiming.ToolTip"))
        '
        'NumericUpDownACWRampRate
        '
        Me.NumericUpDownACWRampRate.DecimalPlaces = 1
        Me.NumericUpDownACWRampRate.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownACWRampRate.Location = New System.Drawing.Point(94, 53)
        Me.NumericUpDownACWRampRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownACWRampRate.Name = "NumericUpDownACWRampRate"
        Me.NumericUpDownACWRampRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWRampRate.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownACWRampRate.TabIndex = 7
        Me.NumericUpDownACWRampRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWRampRate, "Defines the rate of change during the ramp period")
        '
        'NumericUpDownACWRampTime
        '
        Me.NumericUpDownACWRampTime.DecimalPlaces = 1
        Me.NumericUpDownACWRampTime.Location = New System.Drawing.Point(94, 27)
        Me.NumericUpDownACWRampTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownACWRampTime.Name = "NumericUpDownACWRampTime"
        Me.NumericUpDownACWRampTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWRampTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownACWRampTime.TabIndex = 4
        Me.NumericUpDownACWRampTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWRampTime, "Defines the time for the ramp period")
        '
        'LabelACWRampTimeUnit
        '
        Me.LabelACWRampTimeUnit.AutoSize = True
        Me.LabelACWRampTimeUnit.Location = New System.Drawing.Point(186, 31)
        Me.LabelACWRampTimeUnit.Name = "LabelACWRampTimeUnit"
        Me.LabelACWRampTimeUnit.Size = New System.Drawing.Size(24, 13)
        Me.LabelACWRampTimeUnit.TabIndex = 5
        Me.LabelACWRampTimeUnit.Text = "sec"
        '
        'LabelStepACWDwell
        '
        Me.LabelStepACWDwell.AutoSize = True
        Me.LabelStepACWDwell.Location = New System.Drawing.Point(22, 97)
        Me.LabelStepACWDwell.Name = "LabelStepACWDwell"
        Me.LabelStepACWDwell.Size = New System.Drawing.Size(33, 13)
        Me.LabelStepACWDwell.TabIndex = 10
        Me.LabelStepACWDwell.Text = "Dwell"
        '
        'RadioButtonACWRampTime
        '
        Me.RadioButtonACWRampTime.AutoSize = True
        Me.RadioButtonACWRampTime.Location = New System.Drawing.Point(69, 31)
        Me.RadioButtonACWRampTime.Name = "RadioButtonACWRampTime"
        Me.RadioButtonACWRampTime.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonACWRampTime.TabIndex = 6
        Me.RadioButtonACWRampTime.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonACWRampTime, "Press to define the ramp period as a fixed time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonACWRampTime.UseVisualStyleBackColor = True
        '
        'LabelStepACWRamp
        '
        Me.LabelStepACWRamp.AutoSize = True
        Me.LabelStepACWRamp.Location = New System.Drawing.Point(22, 31)
        Me.LabelStepACWRamp.Name = "LabelStepACWRamp"
        Me.LabelStepACWRamp.Size = New System.Drawing.Size(35, 13)
        Me.LabelStepACWRamp.TabIndex = 3
        Me.LabelStepACWRamp.Text = "Ramp"
        '
        'LabelACWRampRateUnit
        '
        Me.LabelACWRampRateUnit.AutoSize = True
        Me.LabelACWRampRateUnit.Location = New System.Drawing.Point(186, 57)
        Me.LabelACWRampRateUnit.Name = "LabelACWRampRateUnit"
        Me.LabelACWRampRateUnit.Size = New System.Drawing.Size(36, 13)
        Me.LabelACWRampRateUnit.TabIndex = 8
        Me.LabelACWRampRateUnit.Text = "V/sec"
        '
        'RadioButtonACWRampRate
        '
        Me.RadioButtonACWRampRate.AutoSize = True
        Me.RadioButtonACWRampRate.Location = New System.Drawing.Point(69, 57)
        Me.RadioButtonACWRampRate.Name = "RadioButtonACWRampRate"
        Me.RadioButtonACWRampRate.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonACWRampRate.TabIndex = 9
        Me.RadioButtonACWRampRate.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButtonACWRampRate, "Press to define the ramp period as a fixed rate of change of applied voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RadioButtonACWRampRate.UseVisualStyleBackColor = True
        '
        'NumericUpDownACWDwellTime
        '
        Me.NumericUpDownACWDwellTime.DecimalPlaces = 1
        Me.NumericUpDownACWDwellTime.Location = New System.Drawing.Point(94, 93)
        Me.NumericUpDownACWDwellTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownACWDwellTime.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericUpDownACWDwellTime.Name = "NumericUpDownACWDwellTime"
        Me.NumericUpDownACWDwellTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NumericUpDownACWDwellTime.Size = New System.Drawing.Size(86, 20)
        Me.NumericUpDownACWDwellTime.TabIndex = 11
        Me.NumericUpDownACWDwellTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NumericUpDownACWDwellTime, "Defines the dwell time for the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is the time at which the applied vo" & _
        "ltage is held steady at the requested level" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.NumericUpDownACWDwellTime.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        'LabelStepACWDwellUnits
        '
        Me.LabelStepACWDwellUnits.AutoSize = True
        Me.LabelStepACWDwellUnits.Location = New System.Drawing.Point(186, 97)
        Me.LabelStepACWDwellUnits.Name = "LabelStepACWDwellUnits"
        Me.LabelStepACWDwellUnits.Size = New System.Drawing.Size(24, 13)
        Me.LabelStepACWDwellUnits.TabIndex = 12
        Me.LabelStepACWDwellUnits.Text = "sec"
        '
        'TabPageSequenceDCIR
        '
        Me.TabPageSequenceDCIR.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPageSequenceDCIR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageSequenceDCIR.Controls.Add(Me.LabelDCIRNotAvailable)
        Me.TabPageSequenceDCIR.Controls.Add(Me.ComboBoxDCIRLevel)
        Me.TabPageSequenceDCIR.Controls.Add(Me.GroupBoxStepDCIRMeasurements)
        Me.TabPageSequenceDCIR.Controls.Add(Me.LabelStepDCIRLevel)
        Me.TabPageSequenceDCIR.Controls.Add(Me.GroupBoxStepDCIRTiming)
        Me.TabPageSequenceDCIR.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSequenceDCIR.Name = "TabPageSequenceDCIR"
        Me.TabPageSequenceDCIR.Size = New System.Drawing.Size(698, 331)
        Me.TabPageSequenceDCIR.TabIndex = 2
        Me.TabPageSequenceDCIR.Text = "DCIR"
        '
        'LabelDCIRNotAvailable
        '
        Me.LabelDCIRNotAvailable.AutoSize = True
        Me.LabelDCIRNotAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDCIRNotAvailable.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelDCIRNotAvailable.Location = New System.Drawing.Point(150, 12)
        Me.LabelDCIRNotAvailable.Name = "LabelDCIRNotAvailable"
        Me.LabelDCIRNotAvailable.Size = New System.Drawing.Size(394, 16)
        Me.LabelDCIRNotAvailable.TabIndex = 30
        Me.LabelDCIRNotAvailable.Text = "This Test Step Type is not available for the selected tester model"
        '
        'ComboBoxDCIRLevel
        '
        Me.ComboBoxDCIRLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDCIRLevel.FormattingEnabled = True
    End Sub

End Class
