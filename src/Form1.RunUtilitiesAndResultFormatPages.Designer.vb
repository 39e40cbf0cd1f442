Imports System
Imports System.Text
Imports System.IO
Imports System.IO.Ports
Imports System.Convert
Imports Microsoft.VisualBasic.Strings
Imports System.Array

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'LabelSequencePrintDetail
        '
        Me.LabelSequencePrintDetail.Size = New System.Drawing.Size(69, 13)
        Me.LabelSequencePrintDetail.TabIndex = 28
        Me.LabelSequencePrintDetail.Text = "Report Detail"
        '
        'ComboBoxAutoPrintDetail
        '
        Me.ComboBoxAutoPrintDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAutoPrintDetail.FormattingEnabled = True
        Me.ComboBoxAutoPrintDetail.Items.AddRange(New Object() {"BRIEF", "NORMAL", "FULL"})
        Me.ComboBoxAutoPrintDetail.Location = New System.Drawing.Point(326, 23)
        Me.ComboBoxAutoPrintDetail.Name = "ComboBoxAutoPrintDetail"
        Me.ComboBoxAutoPrintDetail.Size = New System.Drawing.Size(86, 21)
        Me.ComboBoxAutoPrintDetail.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.ComboBoxAutoPrintDetail, "Press to select the detail level in the test report printout")
        '
        'GroupBoxSequenceStart
        '
        Me.GroupBoxSequenceStart.Controls.Add(Me.CheckBoxSequenceGeneralNoFailARC)
        Me.GroupBoxSequenceStart.Location = New System.Drawing.Point(18, 6)
        Me.GroupBoxSequenceStart.Name = "GroupBoxSequenceStart"
        Me.GroupBoxSequenceStart.Size = New System.Drawing.Size(702, 83)
        Me.GroupBoxSequenceStart.TabIndex = 34
        Me.GroupBoxSequenceStart.TabStop = False
        Me.GroupBoxSequenceStart.Text = "Tester Settings"
        '
        'CheckBoxSequenceGeneralNoFailARC
        '
        Me.CheckBoxSequenceGeneralNoFailARC.AutoSize = True
        Me.CheckBoxSequenceGeneralNoFailARC.Location = New System.Drawing.Point(47, 35)
        Me.CheckBoxSequenceGeneralNoFailARC.Name = "CheckBoxSequenceGeneralNoFailARC"
        Me.CheckBoxSequenceGeneralNoFailARC.Size = New System.Drawing.Size(152, 17)
        Me.CheckBoxSequenceGeneralNoFailARC.TabIndex = 20
        Me.CheckBoxSequenceGeneralNoFailARC.Text = "Don't FAIL if Detect Arcing"
        Me.ToolTip1.SetToolTip(Me.CheckBoxSequenceGeneralNoFailARC, "If Checked - Arc Detection Does Not Cause the Test Step to Fail" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If Not Checked - Arc Detection Causes the Test " & _
                "Step to Fail")
        Me.CheckBoxSequenceGeneralNoFailARC.UseVisualStyleBackColor = True
        '
        'GroupBoxSequenceDUTInfo
        '
        Me.GroupBoxSequenceDUTInfo.Controls.Add(Me.TextBoxDUTModelNum)
        Me.GroupBoxSequenceDUTInfo.Controls.Add(Me.CheckBoxRequireSerNum)
        Me.GroupBoxSequenceDUTInfo.Controls.Add(Me.LabelSequenceDUTModel)
        Me.GroupBoxSequenceDUTInfo.Location = New System.Drawing.Point(18, 95)
        Me.GroupBoxSequenceDUTInfo.Name = "GroupBoxSequenceDUTInfo"
        Me.GroupBoxSequenceDUTInfo.Size = New System.Drawing.Size(702, 75)
        Me.GroupBoxSequenceDUTInfo.TabIndex = 33
        Me.GroupBoxSequenceDUTInfo.TabStop = False
        Me.GroupBoxSequenceDUTInfo.Text = "DUT Information"
        '
        'TextBoxDUTModelNum
        '
        Me.TextBoxDUTModelNum.Location = New System.Drawing.Point(97, 30)
        Me.TextBoxDUTModelNum.Name = "TextBoxDUTModelNum"
        Me.TextBoxDUTModelNum.Size = New System.Drawing.Size(225, 20)
        Me.TextBoxDUTModelNum.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TextBoxDUTModelNum, "Defines the DUT Model # which will appear when a sequence results report is print" & _
                "ed using this sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If blank then the printed report will not contain this fiel" & _
                "d")
        '
        'CheckBoxRequireSerNum
        '
        Me.CheckBoxRequireSerNum.AutoSize = True
        Me.CheckBoxRequireSerNum.Location = New System.Drawing.Point(389, 32)
        Me.CheckBoxRequireSerNum.Name = "CheckBoxRequireSerNum"
        Me.CheckBoxRequireSerNum.Size = New System.Drawing.Size(157, 17)
        Me.CheckBoxRequireSerNum.TabIndex = 17
        Me.CheckBoxRequireSerNum.Text = "Require Serial # When Run"
        Me.ToolTip1.SetToolTip(Me.CheckBoxRequireSerNum, resources.GetString("CheckBoxRequireSerNum.ToolTip"))
        Me.CheckBoxRequireSerNum.UseVisualStyleBackColor = True
        '
        'LabelSequenceDUTModel
        '
        Me.LabelSequenceDUTModel.AutoSize = True
        Me.LabelSequenceDUTModel.Location = New System.Drawing.Point(44, 34)
        Me.LabelSequenceDUTModel.Name = "LabelSequenceDUTModel"
        Me.LabelSequenceDUTModel.Size = New System.Drawing.Size(46, 13)
        Me.LabelSequenceDUTModel.TabIndex = 14
        Me.LabelSequenceDUTModel.Text = "Model #"
        '
        'GroupBoxSequenceSaveResults
        '
        Me.GroupBoxSequenceSaveResults.Controls.Add(Me.CheckBoxAutoSaveFail)
        Me.GroupBoxSequenceSaveResults.Controls.Add(Me.CheckBoxAutoSavePass)
        Me.GroupBoxSequenceSaveResults.Controls.Add(Me.ButtonAutoSaveFileName)
        Me.GroupBoxSequenceSaveResults.Controls.Add(Me.TextBoxAutoSaveFileName)
        Me.GroupBoxSequenceSaveResults.Controls.Add(Me.LabelSequenceAutoSaveFileName)
        Me.GroupBoxSequenceSaveResults.Location = New System.Drawing.Point(18, 176)
        Me.GroupBoxSequenceSaveResults.Name = "GroupBoxSequenceSaveResults"
        Me.GroupBoxSequenceSaveResults.Size = New System.Drawing.Size(702, 89)
        Me.GroupBoxSequenceSaveResults.TabIndex = 31
        Me.GroupBoxSequenceSaveResults.TabStop = False
        Me.GroupBoxSequenceSaveResults.Text = "Auto-Save Results"
        '
        'CheckBoxAutoSaveFail
        '
        Me.CheckBoxAutoSaveFail.AutoSize = True
        Me.CheckBoxAutoSaveFail.Location = New System.Drawing.Point(47, 28)
        Me.CheckBoxAutoSaveFail.Name = "CheckBoxAutoSaveFail"
        Me.CheckBoxAutoSaveFail.Size = New System.Drawing.Size(103, 17)
        Me.CheckBoxAutoSaveFail.TabIndex = 21
        Me.CheckBoxAutoSaveFail.Text = "Auto-Save if Fail"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoSaveFail, "Checked - test results will be automatically saved if the sequence fails" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - test results will not" & _
                " be automatically saved if the sequence fails")
        Me.CheckBoxAutoSaveFail.UseVisualStyleBackColor = True
        '
        'CheckBoxAutoSavePass
        '
        Me.CheckBoxAutoSavePass.AutoSize = True
        Me.CheckBoxAutoSavePass.Location = New System.Drawing.Point(47, 51)
        Me.CheckBoxAutoSavePass.Name = "CheckBoxAutoSavePass"
        Me.CheckBoxAutoSavePass.Size = New System.Drawing.Size(110, 17)
        Me.CheckBoxAutoSavePass.TabIndex = 22
        Me.CheckBoxAutoSavePass.Text = "Auto-Save if Pass"
        Me.ToolTip1.SetToolTip(Me.CheckBoxAutoSavePass, "Checked - test results will be automatically saved if the sequence passes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unchecked - test results will not" & _
                " be automatically saved if the sequence passes")
        Me.CheckBoxAutoSavePass.UseVisualStyleBackColor = True
        '
        'ButtonAutoSaveFileName
        '
        Me.ButtonAutoSaveFileName.Location = New System.Drawing.Point(253, 25)
        Me.ButtonAutoSaveFileName.Name = "ButtonAutoSaveFileName"
        Me.ButtonAutoSaveFileName.Size = New System.Drawing.Size(30, 23)
        Me.ButtonAutoSaveFileName.TabIndex = 24
        Me.ButtonAutoSaveFileName.Text = "..."
        Me.ToolTip1.SetToolTip(Me.ButtonAutoSaveFileName, "Press to open a dialog allowing the user to select a file for auto-saved test res" & _
                "ults")
        Me.ButtonAutoSaveFileName.UseVisualStyleBackColor = True
        '
        'TextBoxAutoSaveFileName
        '
        Me.TextBoxAutoSaveFileName.Location = New System.Drawing.Point(283, 26)
        Me.TextBoxAutoSaveFileName.Name = "TextBoxAutoSaveFileName"
        Me.TextBoxAutoSaveFileName.Size = New System.Drawing.Size(397, 20)
        Me.TextBoxAutoSaveFileName.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.TextBoxAutoSaveFileName, "Defines the file for auto-saved test results")
        '
        'LabelSequenceAutoSaveFileName
        '
        Me.LabelSequenceAutoSaveFileName.AutoSize = True
        Me.LabelSequenceAutoSaveFileName.Location = New System.Drawing.Point(222, 30)
        Me.LabelSequenceAutoSaveFileName.Name = "LabelSequenceAutoSaveFileName"
        Me.LabelSequenceAutoSaveFileName.Size = New System.Drawing.Size(23, 13)
        Me.LabelSequenceAutoSaveFileName.TabIndex = 30
        Me.LabelSequenceAutoSaveFileName.Text = "File"
        '
        'TextBoxSequenceFilename
        '
        Me.TextBoxSequenceFilename.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TestSequenceFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxSequenceFilename.Location = New System.Drawing.Point(331, 9)
        Me.TextBoxSequenceFilename.Name = "TextBoxSequenceFilename"
        Me.TextBoxSequenceFilename.ReadOnly = True
        Me.TextBoxSequenceFilename.Size = New System.Drawing.Size(414, 20)
        Me.TextBoxSequenceFilename.TabIndex = 3
        Me.TextBoxSequenceFilename.Text = My.MySettings.Default.TestSequenceFile
        Me.ToolTip1.SetToolTip(Me.TextBoxSequenceFilename, "Shows the filename (if any) associated with the present test sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This can only be changed by using the LOAD " & _
                "or SAVE button")
        '
        'RunTestSequencePage
        '
        Me.RunTestSequencePage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.RunTestSequencePage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RunTestSequencePage.Controls.Add(Me.CheckBoxContinuousRun)
        Me.RunTestSequencePage.Controls.Add(Me.CheckBoxContinuousRunFail)
        Me.RunTestSequencePage.Controls.Add(Me.LabelRunTestSequenceFile)
        Me.RunTestSequencePage.Controls.Add(Me.GroupBoxRunResults)
        Me.RunTestSequencePage.Controls.Add(Me.GroupBoxRunStatus)
        Me.RunTestSequencePage.Controls.Add(Me.TextBoxRunDUTSerial)
        Me.RunTestSequencePage.Controls.Add(Me.LabelRunDUTSerial)
        Me.RunTestSequencePage.Controls.Add(Me.TextBoxRunDUTModel)
        Me.RunTestSequencePage.Controls.Add(Me.LabelRunDUTModel)
        Me.RunTestSequencePage.Controls.Add(Me.ButtonRun)
        Me.RunTestSequencePage.Controls.Add(Me.TextBoxRunTestSequenceFile)
        Me.RunTestSequencePage.Location = New System.Drawing.Point(4, 22)
        Me.RunTestSequencePage.Name = "RunTestSequencePage"
        Me.RunTestSequencePage.Size = New System.Drawing.Size(752, 507)
        Me.RunTestSequencePage.TabIndex = 4
        Me.RunTestSequencePage.Text = "RUN TEST SEQUENCE"
        '
        'CheckBoxContinuousRun
        '
        Me.CheckBoxContinuousRun.AutoSize = True
        Me.CheckBoxContinuousRun.Location = New System.Drawing.Point(186, 139)
        Me.CheckBoxContinuousRun.Name = "CheckBoxContinuousRun"
        Me.CheckBoxContinuousRun.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxContinuousRun.TabIndex = 33
        Me.CheckBoxContinuousRun.Text = "Continuously Run"
        Me.CheckBoxContinuousRun.UseVisualStyleBackColor = True
        '
        'CheckBoxContinuousRunFail
        '
        Me.CheckBoxContinuousRunFail.AutoSize = True
        Me.CheckBoxContinuousRunFail.Location = New System.Drawing.Point(186, 116)
        Me.CheckBoxContinuousRunFail.Name = "CheckBoxContinuousRunFail"
        Me.CheckBoxContinuousRunFail.Size = New System.Drawing.Size(150, 17)
        Me.CheckBoxContinuousRunFail.TabIndex = 32
        Me.CheckBoxContinuousRunFail.Text = "Continuously Run until Fail"
        Me.CheckBoxContinuousRunFail.UseVisualStyleBackColor = True
        '
        'LabelRunTestSequenceFile
        '
        Me.LabelRunTestSequenceFile.AutoSize = True
        Me.LabelRunTestSequenceFile.Location = New System.Drawing.Point(81, 20)
        Me.LabelRunTestSequenceFile.Name = "LabelRunTestSequenceFile"
        Me.LabelRunTestSequenceFile.Size = New System.Drawing.Size(99, 13)
        Me.LabelRunTestSequenceFile.TabIndex = 30
        Me.LabelRunTestSequenceFile.Text = "Test Sequence File"
        '
        'GroupBoxRunResults
        '
        Me.GroupBoxRunResults.Controls.Add(Me.LabelRunPassFail)
        Me.GroupBoxRunResults.Controls.Add(Me.ButtonRunPrint)
        Me.GroupBoxRunResults.Controls.Add(Me.ButtonRunSave)
        Me.GroupBoxRunResults.Location = New System.Drawing.Point(25, 402)
        Me.GroupBoxRunResults.Name = "GroupBoxRunResults"
        Me.GroupBoxRunResults.Size = New System.Drawing.Size(698, 93)
        Me.GroupBoxRunResults.TabIndex = 28
        Me.GroupBoxRunResults.TabStop = False
        Me.GroupBoxRunResults.Text = "Final Results"
        '
        'LabelRunPassFail
        '
        Me.LabelRunPassFail.BackColor = System.Drawing.Color.Lime
        Me.LabelRunPassFail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelRunPassFail.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LabelRunPassFail.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRunPassFail.Location = New System.Drawing.Point(161, 19)
        Me.LabelRunPassFail.Name = "LabelRunPassFail"
        Me.LabelRunPassFail.Size = New System.Drawing.Size(131, 59)
        Me.LabelRunPassFail.TabIndex = 17
        Me.LabelRunPassFail.Text = "PASS"
        Me.LabelRunPassFail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LabelRunPassFail, "Shows whether the completed test sequence was PASSed or FAILed")
        '
        'ButtonRunPrint
        '
        Me.ButtonRunPrint.Location = New System.Drawing.Point(399, 55)
        Me.ButtonRunPrint.Name = "ButtonRunPrint"
        Me.ButtonRunPrint.Size = New System.Drawing.Size(112, 23)
        Me.ButtonRunPrint.TabIndex = 12
        Me.ButtonRunPrint.Text = "MANUAL PRINT"
        Me.ToolTip1.SetToolTip(Me.ButtonRunPrint, "Press to manually print a test report" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This can only " & _
                "be performed after the test sequence has been completed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonRunPrint.UseVisualStyleBackColor = True
        '
        'ButtonRunSave
        '
        Me.ButtonRunSave.Location = New System.Drawing.Point(399, 19)
        Me.ButtonRunSave.Name = "ButtonRunSave"
        Me.ButtonRunSave.Size = New System.Drawing.Size(112, 23)
        Me.ButtonRunSave.TabIndex = 7
        Me.ButtonRunSave.Text = "MANUAL SAVE"
        Me.ToolTip1.SetToolTip(Me.ButtonRunSave, resources.GetString("ButtonRunSave.ToolTip"))
        Me.ButtonRunSave.UseVisualStyleBackColor = True
        '
        'GroupBoxRunStatus
        '
        Me.GroupBoxRunStatus.Controls.Add(Me.LabelStepActivity)
        Me.GroupBoxRunStatus.Controls.Add(Me.TextBoxRunActivity)
        Me.GroupBoxRunStatus.Controls.Add(Me.OverallProgressBarRun)
        Me.GroupBoxRunStatus.Controls.Add(Me.TextBoxRunStatus)
        Me.GroupBoxRunStatus.Controls.Add(Me.ButtonRunContinue)
        Me.GroupBoxRunStatus.Controls.Add(Me.LabelOverallProgress)
        Me.GroupBoxRunStatus.Controls.Add(Me.StepProgressBarRun)
        Me.GroupBoxRunStatus.Controls.Add(Me.LabelStepProgress)
        Me.GroupBoxRunStatus.Location = New System.Drawing.Point(25, 162)
        Me.GroupBoxRunStatus.Name = "GroupBoxRunStatus"
        Me.GroupBoxRunStatus.Size = New System.Drawing.Size(698, 234)
        Me.GroupBoxRunStatus.TabIndex = 27
        Me.GroupBoxRunStatus.TabStop = False
        Me.GroupBoxRunStatus.Text = "Status and Results"
        '
        'LabelStepActivity
        '
        Me.LabelStepActivity.AutoSize = True
        Me.LabelStepActivity.Location = New System.Drawing.Point(77, 80)
        Me.LabelStepActivity.Name = "LabelStepActivity"
        Me.LabelStepActivity.Size = New System.Drawing.Size(41, 13)
        Me.LabelStepActivity.TabIndex = 23
        Me.LabelStepActivity.Text = "Activity"
        '
        'TextBoxRunActivity
        '
        Me.TextBoxRunActivity.Location = New System.Drawing.Point(124, 77)
        Me.TextBoxRunActivity.Name = "TextBoxRunActivity"
        Me.TextBoxRunActivity.ReadOnly = True
        Me.TextBoxRunActivity.Size = New System.Drawing.Size(542, 20)
        Me.TextBoxRunActivity.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.TextBoxRunActivity, "Describes the activity of the present test step")
        '
        'OverallProgressBarRun
        '
        Me.OverallProgressBarRun.Location = New System.Drawing.Point(124, 19)
        Me.OverallProgressBarRun.MarqueeAnimationSpeed = 0
        Me.OverallProgressBarRun.Name = "OverallProgressBarRun"
        Me.OverallProgressBarRun.Size = New System.Drawing.Size(542, 23)
        Me.OverallProgressBarRun.Step = 1
        Me.OverallProgressBarRun.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.OverallProgressBarRun, "Shows the progress of the test sequence")
        '
        'TextBoxRunStatus
        '
        Me.TextBoxRunStatus.Location = New System.Drawing.Point(124, 103)
        Me.TextBoxRunStatus.Multiline = True
        Me.TextBoxRunStatus.Name = "TextBoxRunStatus"
        Me.TextBoxRunStatus.ReadOnly = True
        Me.TextBoxRunStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxRunStatus.Size = New System.Drawing.Size(542, 117)
        Me.TextBoxRunStatus.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxRunStatus, "Shows the measurement results of each test step as it is performed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ButtonRunContinue
        '
        Me.ButtonRunContinue.Location = New System.Drawing.Point(43, 150)
        Me.ButtonRunContinue.Name = "ButtonRunContinue"
        Me.ButtonRunContinue.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRunContinue.TabIndex = 18
        Me.ButtonRunContinue.Text = "CONTINUE"
        Me.ToolTip1.SetToolTip(Me.ButtonRunContinue, "Press to continue a user hold")
        Me.ButtonRunContinue.UseVisualStyleBackColor = True
        '
        'LabelOverallProgress
        '
        Me.LabelOverallProgress.AutoSize = True
        Me.LabelOverallProgress.Location = New System.Drawing.Point(34, 24)
        Me.LabelOverallProgress.Name = "LabelOverallProgress"
        Me.LabelOverallProgress.Size = New System.Drawing.Size(84, 13)
        Me.LabelOverallProgress.TabIndex = 19
        Me.LabelOverallProgress.Text = "Overall Progress"
        '
        'StepProgressBarRun
        '
        Me.StepProgressBarRun.Location = New System.Drawing.Point(124, 48)
        Me.StepProgressBarRun.MarqueeAnimationSpeed = 0
        Me.StepProgressBarRun.Name = "StepProgressBarRun"
        Me.StepProgressBarRun.Size = New System.Drawing.Size(542, 23)
        Me.StepProgressBarRun.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.StepProgressBarRun, "Shows the progress of the test step")
        '
        'LabelStepProgress
        '
        Me.LabelStepProgress.AutoSize = True
        Me.LabelStepProgress.Location = New System.Drawing.Point(45, 53)
        Me.LabelStepProgress.Name = "LabelStepProgress"
        Me.LabelStepProgress.Size = New System.Drawing.Size(73, 13)
        Me.LabelStepProgress.TabIndex = 21
        Me.LabelStepProgress.Text = "Step Progress"
        '
        'TextBoxRunDUTSerial
        '
        Me.TextBoxRunDUTSerial.Location = New System.Drawing.Point(424, 90)
        Me.TextBoxRunDUTSerial.Name = "TextBoxRunDUTSerial"
        Me.TextBoxRunDUTSerial.Size = New System.Drawing.Size(176, 20)
        Me.TextBoxRunDUTSerial.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TextBoxRunDUTSerial, "Defines the serial # of the DUT being tested" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This should be set before running the test" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "If blank then the DUT Serial # is not included in the test report printout or the" & _
                " test results file")
        '
        'LabelRunDUTSerial
        '
        Me.LabelRunDUTSerial.AutoSize = True
        Me.LabelRunDUTSerial.Location = New System.Drawing.Point(349, 94)
        Me.LabelRunDUTSerial.Name = "LabelRunDUTSerial"
        Me.LabelRunDUTSerial.Size = New System.Drawing.Size(69, 13)
        Me.LabelRunDUTSerial.TabIndex = 15
        Me.LabelRunDUTSerial.Text = "DUT Serial #"
        '
        'TextBoxRunDUTModel
        '
        Me.TextBoxRunDUTModel.Location = New System.Drawing.Point(424, 51)
        Me.TextBoxRunDUTModel.Name = "TextBoxRunDUTModel"
        Me.TextBoxRunDUTModel.ReadOnly = True
        Me.TextBoxRunDUTModel.Size = New System.Drawing.Size(176, 20)
        Me.TextBoxRunDUTModel.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBoxRunDUTModel, "Shows the DUT Model # set for the selected test sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This cannot be changed in this screen")
        '
        'LabelRunDUTModel
        '
        Me.LabelRunDUTModel.AutoSize = True
        Me.LabelRunDUTModel.Location = New System.Drawing.Point(346, 55)
        Me.LabelRunDUTModel.Name = "LabelRunDUTModel"
        Me.LabelRunDUTModel.Size = New System.Drawing.Size(72, 13)
        Me.LabelRunDUTModel.TabIndex = 13
        Me.LabelRunDUTModel.Text = "DUT Model #"
        '
        'ButtonRun
        '
        Me.ButtonRun.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRun.Location = New System.Drawing.Point(186, 51)
        Me.ButtonRun.Name = "ButtonRun"
        Me.ButtonRun.Size = New System.Drawing.Size(131, 59)
        Me.ButtonRun.TabIndex = 0
        Me.ButtonRun.Text = "RUN"
        Me.ToolTip1.SetToolTip(Me.ButtonRun, "RUN - Press to run the selected test sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ABORT - Press to abort the selected test sequence" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonRun.UseVisualStyleBackColor = True
        '
        'TextBoxRunTestSequenceFile
        '
        Me.TextBoxRunTestSequenceFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TestSequenceFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxRunTestSequenceFile.Location = New System.Drawing.Point(186, 16)
        Me.TextBoxRunTestSequenceFile.Name = "TextBoxRunTestSequenceFile"
        Me.TextBoxRunTestSequenceFile.ReadOnly = True
        Me.TextBoxRunTestSequenceFile.Size = New System.Drawing.Size(414, 20)
        Me.TextBoxRunTestSequenceFile.TabIndex = 29
        Me.TextBoxRunTestSequenceFile.Text = My.MySettings.Default.TestSequenceFile
        Me.ToolTip1.SetToolTip(Me.TextBoxRunTestSequenceFile, "Shows the filename (if any) associated with the present test sequence")
        '
        'UtilitiesPage
        '
        Me.UtilitiesPage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.UtilitiesPage.Controls.Add(Me.GroupBoxUtilityRegistration)
        Me.UtilitiesPage.Location = New System.Drawing.Point(4, 22)
        Me.UtilitiesPage.Name = "UtilitiesPage"
        Me.UtilitiesPage.Size = New System.Drawing.Size(752, 507)
        Me.UtilitiesPage.TabIndex = 5
        Me.UtilitiesPage.Text = "UTILITIES"
        '
        'GroupBoxUtilityRegistration
        '
        Me.GroupBoxUtilityRegistration.Controls.Add(Me.ButtonUtilityRegistrationKey)
        Me.GroupBoxUtilityRegistration.Controls.Add(Me.TextBoxUtilityRegistrationKey)
        Me.GroupBoxUtilityRegistration.Controls.Add(Me.LabelUtilityRegistrationKey)
        Me.GroupBoxUtilityRegistration.Controls.Add(Me.LabelUtilityRegistrationStatus)
        Me.GroupBoxUtilityRegistration.Location = New System.Drawing.Point(23, 3)
        Me.GroupBoxUtilityRegistration.Name = "GroupBoxUtilityRegistration"
        Me.GroupBoxUtilityRegistration.Size = New System.Drawing.Size(706, 100)
        Me.GroupBoxUtilityRegistration.TabIndex = 2
        Me.GroupBoxUtilityRegistration.TabStop = False
        Me.GroupBoxUtilityRegistration.Text = "Software Registration"
        '
        'ButtonUtilityRegistrationKey
        '
        Me.ButtonUtilityRegistrationKey.Location = New System.Drawing.Point(290, 52)
        Me.ButtonUtilityRegistrationKey.Name = "ButtonUtilityRegistrationKey"
        Me.ButtonUtilityRegistrationKey.Size = New System.Drawing.Size(75, 23)
        Me.ButtonUtilityRegistrationKey.TabIndex = 3
        Me.ButtonUtilityRegistrationKey.Text = "VALIDATE"
        Me.ButtonUtilityRegistrationKey.UseVisualStyleBackColor = True
        '
        'TextBoxUtilityRegistrationKey
        '
        Me.TextBoxUtilityRegistrationKey.Location = New System.Drawing.Point(121, 53)
        Me.TextBoxUtilityRegistrationKey.Name = "TextBoxUtilityRegistrationKey"
        Me.TextBoxUtilityRegistrationKey.Size = New System.Drawing.Size(163, 20)
        Me.TextBoxUtilityRegistrationKey.TabIndex = 2
        '
        'LabelUtilityRegistrationKey
        '
        Me.LabelUtilityRegistrationKey.AutoSize = True
        Me.LabelUtilityRegistrationKey.Location = New System.Drawing.Point(31, 57)
        Me.LabelUtilityRegistrationKey.Name = "LabelUtilityRegistrationKey"
        Me.LabelUtilityRegistrationKey.Size = New System.Drawing.Size(84, 13)
        Me.LabelUtilityRegistrationKey.TabIndex = 1
        Me.LabelUtilityRegistrationKey.Text = "Registration Key"
        '
        'LabelUtilityRegistrationStatus
        '
        Me.LabelUtilityRegistrationStatus.AutoSize = True
        Me.LabelUtilityRegistrationStatus.Location = New System.Drawing.Point(31, 25)
        Me.LabelUtilityRegistrationStatus.Name = "LabelUtilityRegistrationStatus"
        Me.LabelUtilityRegistrationStatus.Size = New System.Drawing.Size(39, 13)
        Me.LabelUtilityRegistrationStatus.TabIndex = 0
        Me.LabelUtilityRegistrationStatus.Text = "Label1"
        '
        'ResultFileFormatPage
        '
        Me.ResultFileFormatPage.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ResultFileFormatPage.Controls.Add(Me.ButtonREsultsFormatDefault)
        Me.ResultFileFormatPage.Controls.Add(Me.LabelResultsFileFormatChanged)
        Me.ResultFileFormatPage.Controls.Add(Me.ButtonResultsFileLoad)
        Me.ResultFileFormatPage.Controls.Add(Me.ButtonResultsFileSave)
        Me.ResultFileFormatPage.Controls.Add(Me.LabelResultsFileFormatFile)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsOnlyAttempted)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeTestLevel)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsPadFields)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeNonMeas)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsUniqueHDRFields)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeMeasType)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeAttempted)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeHDR)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsIncludeStepType)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsStepDefinition)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsBlankFields)
        Me.ResultFileFormatPage.Controls.Add(Me.CheckBoxResultsStepNum)
        Me.ResultFileFormatPage.Controls.Add(Me.TextBoxButtonResultsFileDefName)
        Me.ResultFileFormatPage.Location = New System.Drawing.Point(4, 22)
        Me.ResultFileFormatPage.Name = "ResultFileFormatPage"
        Me.ResultFileFormatPage.Size = New System.Drawing.Size(752, 507)
        Me.ResultFileFormatPage.TabIndex = 6
        Me.ResultFileFormatPage.Text = "RESULT FILE FORMAT"
        '
        'ButtonREsultsFormatDefault
        '
        Me.ButtonREsultsFormatDefault.Location = New System.Drawing.Point(263, 427)
        Me.ButtonREsultsFormatDefault.Name = "ButtonREsultsFormatDefault"
        Me.ButtonREsultsFormatDefault.Size = New System.Drawing.Size(128, 23)
        Me.ButtonREsultsFormatDefault.TabIndex = 17
        Me.ButtonREsultsFormatDefault.Text = "SET TO DEFAULTS"
        Me.ToolTip1.SetToolTip(Me.ButtonREsultsFormatDefault, "Press to set the results file format to the DorleTix default format")
        Me.ButtonREsultsFormatDefault.UseVisualStyleBackColor = True
        '
        'LabelResultsFileFormatChanged
        '
        Me.LabelResultsFileFormatChanged.AutoSize = True
        Me.LabelResultsFileFormatChanged.Location = New System.Drawing.Point(260, 76)
        Me.LabelResultsFileFormatChanged.Name = "LabelResultsFileFormatChanged"
        Me.LabelResultsFileFormatChanged.Size = New System.Drawing.Size(103, 13)
        Me.LabelResultsFileFormatChanged.TabIndex = 16
        Me.LabelResultsFileFormatChanged.Text = "Changes Not Saved"
        Me.ToolTip1.SetToolTip(Me.LabelResultsFileFormatChanged, "Shows whether any changes made to the results file format have been saved by the " & _
                "user")
        '
        'ButtonResultsFileLoad
        '
        Me.ButtonResultsFileLoad.Location = New System.Drawing.Point(179, 42)
        Me.ButtonResultsFileLoad.Name = "ButtonResultsFileLoad"
        Me.ButtonResultsFileLoad.Size = New System.Drawing.Size(75, 23)
        Me.ButtonResultsFileLoad.TabIndex = 15
        Me.ButtonResultsFileLoad.Text = "LOAD"
        Me.ToolTip1.SetToolTip(Me.ButtonResultsFileLoad, "Press to load the results file format from an existing file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opens a dialog allowing the user to select the f" & _
                "ile (the file must exist)")
        Me.ButtonResultsFileLoad.UseVisualStyleBackColor = True
        '
        'ButtonResultsFileSave
        '
        Me.ButtonResultsFileSave.Location = New System.Drawing.Point(179, 71)
        Me.ButtonResultsFileSave.Name = "ButtonResultsFileSave"
        Me.ButtonResultsFileSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonResultsFileSave.TabIndex = 14
        Me.ButtonResultsFileSave.Text = "SAVE"
        Me.ToolTip1.SetToolTip(Me.ButtonResultsFileSave, resources.GetString("ButtonResultsFileSave.ToolTip"))
        Me.ButtonResultsFileSave.UseVisualStyleBackColor = True
        '
        'LabelResultsFileFormatFile
        '
        Me.LabelResultsFileFormatFile.AutoSize = True
        Me.LabelResultsFileFormatFile.Location = New System.Drawing.Point(58, 47)
        Me.LabelResultsFileFormatFile.Name = "LabelResultsFileFormatFile"
        Me.LabelResultsFileFormatFile.Size = New System.Drawing.Size(115, 13)
        Me.LabelResultsFileFormatFile.TabIndex = 12
        Me.LabelResultsFileFormatFile.Text = "Results File Format File"
        '
        'CheckBoxResultsOnlyAttempted
        '
        Me.CheckBoxResultsOnlyAttempted.AutoSize = True
        Me.CheckBoxResultsOnlyAttempted.Location = New System.Drawing.Point(261, 208)
        Me.CheckBoxResultsOnlyAttempted.Name = "CheckBoxResultsOnlyAttempted"
        Me.CheckBoxResultsOnlyAttempted.Size = New System.Drawing.Size(166, 17)
        Me.CheckBoxResultsOnlyAttempted.TabIndex = 11
        Me.CheckBoxResultsOnlyAttempted.Text = "Only Include Attempted Steps"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsOnlyAttempted, "Checked - steps which were not attempted will not be included")
        Me.CheckBoxResultsOnlyAttempted.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeTestLevel
        '
        Me.CheckBoxResultsIncludeTestLevel.AutoSize = True
        Me.CheckBoxResultsIncludeTestLevel.Checked = True
        Me.CheckBoxResultsIncludeTestLevel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeTestLevel.Location = New System.Drawing.Point(261, 346)
        Me.CheckBoxResultsIncludeTestLevel.Name = "CheckBoxResultsIncludeTestLevel"
        Me.CheckBoxResultsIncludeTestLevel.Size = New System.Drawing.Size(187, 17)
        Me.CheckBoxResultsIncludeTestLevel.TabIndex = 10
        Me.CheckBoxResultsIncludeTestLevel.Text = "Include Field for Actual Test Level"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeTestLevel, "Checked - the final measured test level is included in each line")
        Me.CheckBoxResultsIncludeTestLevel.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsPadFields
        '
        Me.CheckBoxResultsPadFields.AutoSize = True
        Me.CheckBoxResultsPadFields.Checked = True
        Me.CheckBoxResultsPadFields.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsPadFields.Location = New System.Drawing.Point(261, 392)
        Me.CheckBoxResultsPadFields.Name = "CheckBoxResultsPadFields"
        Me.CheckBoxResultsPadFields.Size = New System.Drawing.Size(204, 17)
        Me.CheckBoxResultsPadFields.TabIndex = 9
        Me.CheckBoxResultsPadFields.Text = "All Lines have Same Number of Fields"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsPadFields, "Checked - all lines are padded with blank fields such that each line has the same " & _
                "number of fields")
        Me.CheckBoxResultsPadFields.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeNonMeas
        '
        Me.CheckBoxResultsIncludeNonMeas.AutoSize = True
        Me.CheckBoxResultsIncludeNonMeas.Checked = True
        Me.CheckBoxResultsIncludeNonMeas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeNonMeas.Location = New System.Drawing.Point(261, 231)
        Me.CheckBoxResultsIncludeNonMeas.Name = "CheckBoxResultsIncludeNonMeas"
        Me.CheckBoxResultsIncludeNonMeas.Size = New System.Drawing.Size(180, 17)
        Me.CheckBoxResultsIncludeNonMeas.TabIndex = 8
        Me.CheckBoxResultsIncludeNonMeas.Text = "Include Non-measurement Steps"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeNonMeas, "Checked - PAUSE, HOLD and SWITCH steps wiull only be included if they failed")
        Me.CheckBoxResultsIncludeNonMeas.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsUniqueHDRFields
        '
        Me.CheckBoxResultsUniqueHDRFields.AutoSize = True
        Me.CheckBoxResultsUniqueHDRFields.Checked = True
        Me.CheckBoxResultsUniqueHDRFields.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsUniqueHDRFields.Location = New System.Drawing.Point(261, 185)
        Me.CheckBoxResultsUniqueHDRFields.Name = "CheckBoxResultsUniqueHDRFields"
        Me.CheckBoxResultsUniqueHDRFields.Size = New System.Drawing.Size(140, 17)
        Me.CheckBoxResultsUniqueHDRFields.TabIndex = 7
        Me.CheckBoxResultsUniqueHDRFields.Text = "Unique HDR Line Fields"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsUniqueHDRFields, "Checked - the HDR fields are included as blank fields in all other lines")
        Me.CheckBoxResultsUniqueHDRFields.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeMeasType
        '
        Me.CheckBoxResultsIncludeMeasType.AutoSize = True
        Me.CheckBoxResultsIncludeMeasType.Checked = True
        Me.CheckBoxResultsIncludeMeasType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeMeasType.Location = New System.Drawing.Point(261, 369)
        Me.CheckBoxResultsIncludeMeasType.Name = "CheckBoxResultsIncludeMeasType"
        Me.CheckBoxResultsIncludeMeasType.Size = New System.Drawing.Size(205, 17)
        Me.CheckBoxResultsIncludeMeasType.TabIndex = 6
        Me.CheckBoxResultsIncludeMeasType.Text = "Include Step Measurement Type Field"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeMeasType, "Checked - the type of measurement is included in each line (DC, DCO or RMSO)")
        Me.CheckBoxResultsIncludeMeasType.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeAttempted
        '
        Me.CheckBoxResultsIncludeAttempted.AutoSize = True
        Me.CheckBoxResultsIncludeAttempted.Checked = True
        Me.CheckBoxResultsIncludeAttempted.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeAttempted.Location = New System.Drawing.Point(261, 254)
        Me.CheckBoxResultsIncludeAttempted.Name = "CheckBoxResultsIncludeAttempted"
        Me.CheckBoxResultsIncludeAttempted.Size = New System.Drawing.Size(162, 17)
        Me.CheckBoxResultsIncludeAttempted.TabIndex = 5
        Me.CheckBoxResultsIncludeAttempted.Text = "Include Step Attempted Field"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeAttempted, "Checked - each line includes a field indicating if the step was attempted or not")
        Me.CheckBoxResultsIncludeAttempted.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeHDR
        '
        Me.CheckBoxResultsIncludeHDR.AutoSize = True
        Me.CheckBoxResultsIncludeHDR.Checked = True
        Me.CheckBoxResultsIncludeHDR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeHDR.Location = New System.Drawing.Point(261, 162)
        Me.CheckBoxResultsIncludeHDR.Name = "CheckBoxResultsIncludeHDR"
        Me.CheckBoxResultsIncludeHDR.Size = New System.Drawing.Size(214, 17)
        Me.CheckBoxResultsIncludeHDR.TabIndex = 4
        Me.CheckBoxResultsIncludeHDR.Text = "Include HDR and END Lines and Fields"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeHDR, "Checked - a HDR and a END line is included")
        Me.CheckBoxResultsIncludeHDR.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsIncludeStepType
        '
        Me.CheckBoxResultsIncludeStepType.AutoSize = True
        Me.CheckBoxResultsIncludeStepType.Checked = True
        Me.CheckBoxResultsIncludeStepType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsIncludeStepType.Location = New System.Drawing.Point(261, 300)
        Me.CheckBoxResultsIncludeStepType.Name = "CheckBoxResultsIncludeStepType"
        Me.CheckBoxResultsIncludeStepType.Size = New System.Drawing.Size(138, 17)
        Me.CheckBoxResultsIncludeStepType.TabIndex = 3
        Me.CheckBoxResultsIncludeStepType.Text = "Include Step Type Field"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsIncludeStepType, "Checked - a field indicating the type of each step is included on each line")
        Me.CheckBoxResultsIncludeStepType.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsStepDefinition
        '
        Me.CheckBoxResultsStepDefinition.AutoSize = True
        Me.CheckBoxResultsStepDefinition.Checked = True
        Me.CheckBoxResultsStepDefinition.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsStepDefinition.Location = New System.Drawing.Point(261, 323)
        Me.CheckBoxResultsStepDefinition.Name = "CheckBoxResultsStepDefinition"
        Me.CheckBoxResultsStepDefinition.Size = New System.Drawing.Size(293, 17)
        Me.CheckBoxResultsStepDefinition.TabIndex = 2
        Me.CheckBoxResultsStepDefinition.Text = "Include Fields for Required Step Level, Timing and Limits"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsStepDefinition, "Checked - fields are included showing the test level, frequency, time and test li" & _
                "mits for each test step")
        Me.CheckBoxResultsStepDefinition.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsBlankFields
        '
        Me.CheckBoxResultsBlankFields.AutoSize = True
        Me.CheckBoxResultsBlankFields.Checked = True
        Me.CheckBoxResultsBlankFields.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxResultsBlankFields.Location = New System.Drawing.Point(261, 277)
        Me.CheckBoxResultsBlankFields.Name = "CheckBoxResultsBlankFields"
        Me.CheckBoxResultsBlankFields.Size = New System.Drawing.Size(217, 17)
        Me.CheckBoxResultsBlankFields.TabIndex = 1
        Me.CheckBoxResultsBlankFields.Text = "Include Blank Fields for 95x Compatibility"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsBlankFields, "Checked - blank fields are inserted for compatibility with QTPro-950")
        Me.CheckBoxResultsBlankFields.UseVisualStyleBackColor = True
        '
        'CheckBoxResultsStepNum
        '
        Me.CheckBoxResultsStepNum.AutoSize = True
        Me.CheckBoxResultsStepNum.Location = New System.Drawing.Point(261, 139)
        Me.CheckBoxResultsStepNum.Name = "CheckBoxResultsStepNum"
        Me.CheckBoxResultsStepNum.Size = New System.Drawing.Size(121, 17)
        Me.CheckBoxResultsStepNum.TabIndex = 0
        Me.CheckBoxResultsStepNum.Text = "Include Step # Field"
        Me.ToolTip1.SetToolTip(Me.CheckBoxResultsStepNum, "Checked - the first field of each line is the step number" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 is used for the HDR and END lines (if presen" & _
                "t)")
        Me.CheckBoxResultsStepNum.UseVisualStyleBackColor = True
        '
        'TextBoxButtonResultsFileDefName
        '
        Me.TextBoxButtonResultsFileDefName.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ResultsFormatFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxButtonResultsFileDefName.Location = New System.Drawing.Point(260, 43)
        Me.TextBoxButtonResultsFileDefName.Name = "TextBoxButtonResultsFileDefName"
        Me.TextBoxButtonResultsFileDefName.ReadOnly = True
        Me.TextBoxButtonResultsFileDefName.Size = New System.Drawing.Size(389, 20)
        Me.TextBoxButtonResultsFileDefName.TabIndex = 13
        Me.TextBoxButtonResultsFileDefName.Text = My.MySettings.Default.ResultsFormatFile
        Me.ToolTip1.SetToolTip(Me.TextBoxButtonResultsFileDefName, "Shows the filename (if any) associated with the present results file format" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can only be changed using the L" & _
                "OAD or SAVE buttons")
        '
        'CheckBoxDisableToolTips
        '
        Me.CheckBoxDisableToolTips.AutoSize = True
        Me.CheckBoxDisableToolTips.Checked = My.MySettings.Default.DisableToolTipsChecked
        Me.CheckBoxDisableToolTips.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DisableToolTipsChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxDisableToolTips.Location = New System.Drawing.Point(667, 7)
        Me.CheckBoxDisableToolTips.Name = "CheckBoxDisableToolTips"
        Me.CheckBoxDisableToolTips.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxDisableToolTips.TabIndex = 1
        Me.CheckBoxDisableToolTips.Text = "Disable ToolTips"
        Me.ToolTip1.SetToolTip(Me.CheckBoxDisableToolTips, "Disables all Tool Tips if checked")
        Me.CheckBoxDisableToolTips.UseVisualStyleBackColor = True
        '
        'RegistrationTimer
        '
        Me.RegistrationTimer.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.CheckBoxDisableToolTips)
        Me.Controls.Add(Me.TabControlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.TabControlMain.ResumeLayout(False)
        Me.UserLoginPage.ResumeLayout(False)
        Me.UserLoginPage.PerformLayout()
        Me.GroupBoxUserListFile.ResumeLayout(False)
        Me.GroupBoxUserListFile.PerformLayout()
        Me.SystemConfigurePage.ResumeLayout(False)
        Me.SystemConfigurePage.PerformLayout()
        Me.GroupBoxSysConfigTester.ResumeLayout(False)
        Me.GroupBoxSysConfigTester.PerformLayout()
        CType(Me.NumericUpDownConfigTesterRS232Delay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSysConfigTesterGPIBBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSysConfigTesterGPIBAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSysConfigSwitches.ResumeLayout(False)
        Me.GroupBoxSysConfigSwitches.PerformLayout()
        CType(Me.NumericUpDownSysConfigSwitchTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSysConfigSwitchInterface.ResumeLayout(False)
        Me.GroupBoxSysConfigSwitchInterface.PerformLayout()
        CType(Me.NumericUpDownSysConfigSwitchGPIBBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSysConfigSwitchGPIBAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSysConfigSwitchSelected, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TestSequencePage.ResumeLayout(False)
        Me.TestSequencePage.PerformLayout()
        Me.TabControlSequenceSetup.ResumeLayout(False)
        Me.TabPageTestSteps.ResumeLayout(False)
        Me.TabPageTestSteps.PerformLayout()
        Me.TabControlSequenceStep.ResumeLayout(False)
        Me.TabPageSequenceDCW.ResumeLayout(False)
        Me.TabPageSequenceDCW.PerformLayout()
        Me.GroupBoxStepDCWMeasurements.ResumeLayout(False)
        Me.GroupBoxStepDCWMeasurements.PerformLayout()
        CType(Me.NumericUpDownDCWMaxLeakage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCWArcCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCWMinLeakage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCWLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStepDCWTiming.ResumeLayout(False)
        Me.GroupBoxStepDCWTiming.PerformLayout()
        CType(Me.NumericUpDownDCWRampRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCWRampTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCWDwellTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceACW.ResumeLayout(False)
        Me.TabPageSequenceACW.PerformLayout()
        Me.GroupBoxACWMeasurements.ResumeLayout(False)
        Me.GroupBoxACWMeasurements.PerformLayout()
        CType(Me.NumericUpDownACWMaxLeakage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownACWArcCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownACWMinLeakage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownACWLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxACWTiming.ResumeLayout(False)
        Me.GroupBoxACWTiming.PerformLayout()
        CType(Me.NumericUpDownACWRampRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownACWRampTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownACWDwellTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceDCIR.ResumeLayout(False)
        Me.TabPageSequenceDCIR.PerformLayout()
        Me.GroupBoxStepDCIRMeasurements.ResumeLayout(False)
        Me.GroupBoxStepDCIRMeasurements.PerformLayout()
        CType(Me.NumericUpDownDCIRMaxLeakage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDCIRMinLeakage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStepDCIRTiming.ResumeLayout(False)
        Me.GroupBoxStepDCIRTiming.PerformLayout()
        CType(Me.NumericUpDownDCIRDwellTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceGB.ResumeLayout(False)
        Me.TabPageSequenceGB.PerformLayout()
        Me.GroupBoxStepGBMeasurements.ResumeLayout(False)
        Me.GroupBoxStepGBMeasurements.PerformLayout()
        CType(Me.NumericUpDownGBMaxLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownGBMinLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownGBLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStepGBTiming.ResumeLayout(False)
        Me.GroupBoxStepGBTiming.PerformLayout()
        CType(Me.NumericUpDownGBDwellTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceLowOhms.ResumeLayout(False)
        Me.TabPageSequenceLowOhms.PerformLayout()
        Me.GroupBoxStepLoOhmsMeasurements.ResumeLayout(False)
        Me.GroupBoxStepLoOhmsMeasurements.PerformLayout()
        CType(Me.NumericUpDownLoOhmsMaxLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownLoOhmsMinLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStepLoOhmsTiming.ResumeLayout(False)
        Me.GroupBoxStepLoOhmsTiming.PerformLayout()
        CType(Me.NumericUpDownLoOhmsTestTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceSwitch.ResumeLayout(False)
        Me.TabPageSequenceSwitch.PerformLayout()
        CType(Me.NumericUpDownSwitchPostDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSwitchPreDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxStepSwitchStates.ResumeLayout(False)
        Me.GroupBoxStepSwitchStates.PerformLayout()
        CType(Me.NumericUpDownSwitchSelectedNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxSwitchBank7.ResumeLayout(False)
        Me.GroupBoxSwitchBank7.PerformLayout()
        Me.GroupBoxSwitchBank6.ResumeLayout(False)
        Me.GroupBoxSwitchBank6.PerformLayout()
        Me.GroupBoxSwitchBank1.ResumeLayout(False)
        Me.GroupBoxSwitchBank1.PerformLayout()
        Me.GroupBoxSwitchBank5.ResumeLayout(False)
        Me.GroupBoxSwitchBank5.PerformLayout()
        Me.GroupBoxSwitchBank2.ResumeLayout(False)
        Me.GroupBoxSwitchBank2.PerformLayout()
        Me.GroupBoxSwitchBank4.ResumeLayout(False)
        Me.GroupBoxSwitchBank4.PerformLayout()
        Me.GroupBoxSwitchBank3.ResumeLayout(False)
        Me.GroupBoxSwitchBank3.PerformLayout()
        Me.GroupBoxSwitchBank0.ResumeLayout(False)
        Me.GroupBoxSwitchBank0.PerformLayout()
        Me.TabPageSequencePause.ResumeLayout(False)
        Me.TabPageSequencePause.PerformLayout()
        CType(Me.NumericUpDownPauseDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSequenceHold.ResumeLayout(False)
        Me.TabPageSequenceHold.PerformLayout()
        CType(Me.NumericUpDownHoldTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSequenceStepNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSaveReportResults.ResumeLayout(False)
        Me.GroupBoxSequenceReportResults.ResumeLayout(False)
        Me.GroupBoxSequenceReportResults.PerformLayout()
        Me.GroupBoxSequenceStart.ResumeLayout(False)
        Me.GroupBoxSequenceStart.PerformLayout()
        Me.GroupBoxSequenceDUTInfo.ResumeLayout(False)
        Me.GroupBoxSequenceDUTInfo.PerformLayout()
        Me.GroupBoxSequenceSaveResults.ResumeLayout(False)
        Me.GroupBoxSequenceSaveResults.PerformLayout()
        Me.RunTestSequencePage.ResumeLayout(False)
        Me.RunTestSequencePage.PerformLayout()
        Me.GroupBoxRunResults.ResumeLayout(False)
        Me.GroupBoxRunStatus.ResumeLayout(False)
        Me.GroupBoxRunStatus.PerformLayout()
        Me.UtilitiesPage.ResumeLayout(False)
        Me.GroupBoxUtilityRegistration.ResumeLayout(False)
        Me.GroupBoxUtilityRegistration.PerformLayout()
        Me.ResultFileFormatPage.ResumeLayout(False)
        Me.ResultFileFormatPage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
