Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Results file format and saving results"

    ''' <summary>
    ''' The designer's initial states of the format check boxes: the default format.
    ''' </summary>
    Private ResultsFormatDefaults() As Boolean

    ''' <summary>
    ''' This order indexes ResultsFormatDefaults for the default button. The format file, by
    ''' contrast, matches boxes by name.
    ''' </summary>
    Private Function ResultsFormatBoxes() As CheckBox()
        Return {CheckBoxResultsStepNum, CheckBoxResultsIncludeHDR, CheckBoxResultsUniqueHDRFields, CheckBoxResultsOnlyAttempted, CheckBoxResultsIncludeNonMeas, CheckBoxResultsBlankFields, CheckBoxResultsIncludeStepType, CheckBoxResultsStepDefinition, CheckBoxResultsIncludeTestLevel, CheckBoxResultsIncludeMeasType, CheckBoxResultsIncludeAttempted, CheckBoxResultsPadFields}
    End Function

    Private Sub ResultsFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxResultsStepNum.CheckedChanged, CheckBoxResultsIncludeHDR.CheckedChanged, CheckBoxResultsUniqueHDRFields.CheckedChanged, CheckBoxResultsOnlyAttempted.CheckedChanged, CheckBoxResultsIncludeNonMeas.CheckedChanged, CheckBoxResultsBlankFields.CheckedChanged, CheckBoxResultsIncludeStepType.CheckedChanged, CheckBoxResultsStepDefinition.CheckedChanged, CheckBoxResultsIncludeTestLevel.CheckedChanged, CheckBoxResultsIncludeMeasType.CheckedChanged, CheckBoxResultsIncludeAttempted.CheckedChanged, CheckBoxResultsPadFields.CheckedChanged
        ' Unique header fields only pad step lines when HDR lines are written, so that box is
        ' enabled only with Include HDR.
        CheckBoxResultsUniqueHDRFields.Enabled = CheckBoxResultsIncludeHDR.Checked
        ' Any change, including those made by the default button, shows the label until the format
        ' is next saved or loaded.
        If is_activated = True Then LabelResultsFileFormatChanged.Visible = True
    End Sub

    Private Sub ButtonREsultsFormatDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonREsultsFormatDefault.Click
        If is_activated = True Then
            Dim boxes() As CheckBox = ResultsFormatBoxes()
            For i As Integer = 0 To boxes.Length - 1
                ' Setting Checked raises CheckedChanged for each box whose state changes.
                boxes(i).Checked = ResultsFormatDefaults(i)
            Next
        End If
    End Sub

    Private Sub ButtonResultsFileLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResultsFileLoad.Click
        If is_activated = True Then
            Dim filename As String = AskFileName(New OpenFileDialog, "Load Results File Format", My.Settings.ResultsFormatFile)
            If filename <> "" Then LoadResultsFormatFile(filename)
        End If
    End Sub

    Private Sub ButtonResultsFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResultsFileSave.Click
        If is_activated = True Then
            Dim filename As String = AskFileName(New SaveFileDialog, "Save Results File Format", My.Settings.ResultsFormatFile)
            If filename <> "" Then SaveResultsFormatFile(filename)
        End If
    End Sub

    ''' <summary>
    ''' A line per option: the check box's name and its state.
    ''' </summary>
    Private Sub SaveResultsFormatFile(ByVal filename As String)
        Using writer As New StreamWriter(filename)
            For Each box As CheckBox In ResultsFormatBoxes()
                ' Checked is written as True or False, which CBool reads back on load.
                writer.WriteLine(box.Name & "," & box.Checked)
            Next
        End Using
        My.Settings.ResultsFormatFile = filename
        LabelResultsFileFormatChanged.Visible = False
    End Sub

    Private Sub LoadResultsFormatFile(ByVal filename As String)
        Dim boxes() As CheckBox = ResultsFormatBoxes()
        ' Each record's first field is matched against the box names. Unknown names are ignored,
        ' and boxes missing from the file keep their state.
        For Each f As String() In ReadCommaFile(filename)
            For Each box As CheckBox In boxes
                If box.Name = f(0) Then box.Checked = CBool(f(1))
            Next
        Next
        My.Settings.ResultsFormatFile = filename
        ' The label is hidden after the loop because each box the load changed has just shown it
        ' through CheckedChanged.
        LabelResultsFileFormatChanged.Visible = False
    End Sub

    Private Sub ButtonRunSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRunSave.Click
        If TestDate = DateTime.MinValue Or SequenceRunState <> SequenceRunStates.Idle Then
            MessageBox.Show("Test results can only be saved after the test sequence has been completed")
        Else
            Dim filename As String = AskFileName(New SaveFileDialog, "Save Test Results", "")
            ' False overwrites the chosen file with this run alone.
            If filename <> "" Then SaveResultsFile(filename, False)
        End If
    End Sub

    ''' <summary>
    ''' After a run: auto-save adds the run to AutoSaveFileName, auto-print prints the results, as
    ''' the sequence's General Settings ask for a run that failed or passed.
    ''' </summary>
    Private Sub AutoSaveAndPrintResults()
        Dim passed As Boolean = OverallTestStatus = StatusPass
        ' Auto-save appends, so AutoSaveFileName gathers one block of lines per run. It is skipped
        ' while no auto-save file is named.
        If ((AutoSaveFail And Not passed) Or (AutoSavePass And passed)) And AutoSaveFileName <> "" Then SaveResultsFile(AutoSaveFileName, True)
        ' The print dialog is skipped only when the sequence asks for the default printer.
        If (AutoPrintFail And Not passed) Or (AutoPrintPass And passed) Then PrintReport(PrintType.PrintTestResults, "Test Results", Not AutoPrintDefault)
    End Sub

    Private Sub SaveResultsFile(ByVal filename As String, ByVal append As Boolean)
        ' With append False an existing file is emptied first; with True the lines go to its end.
        Using writer As New StreamWriter(filename, append)
            For Each line As List(Of String) In ResultLines()
                writer.WriteLine(Join(line.ToArray(), ","))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' The results of the last run as fields of lines, in the format that the RESULT FILE FORMAT
    ''' page sets.
    ''' </summary>
    Private Function ResultLines() As List(Of List(Of String))
        Dim lines As New List(Of List(Of String))
        ' The header fields are test date, time, sequence file, DUT model, the serial only when
        ' one was entered, and the overall result. The HDR and END lines carry all of them.
        Dim header As New List(Of String) From {TestDate.ToString("yyyy-MM-dd"), TestDate.ToString("HH:mm:ss"), Quoted(My.Settings.TestSequenceFile), Quoted(DUTModelString)}
        If Trim(TextBoxRunDUTSerial.Text) <> "" Then header.Add(Quoted(Trim(TextBoxRunDUTSerial.Text)))
        header.Add(If(OverallTestStatus = StatusPass, "PASS", "FAIL"))
        If CheckBoxResultsIncludeHDR.Checked Then lines.Add(New List(Of String)({"HDR"}.Concat(header)))
        For n As Integer = 1 To MaxStepNum
            Dim result As TestResult = TestResults(n)
            Dim measured As Boolean = StepType(n) <= TestStepType.LoOhms
            ' A step is written if it was attempted or Only Attempted is off, and if either it
            ' measures (DCW through CONT) or Include Non-Meas is on and it was attempted and
            ' failed. Example: a HOLD that timed out appears only with Include Non-Meas, while a
            ' PAUSE that ran to its end passes and never appears.
            If (result.Attempted Or Not CheckBoxResultsOnlyAttempted.Checked) And (measured Or (CheckBoxResultsIncludeNonMeas.Checked And result.Attempted And Not result.Passed)) Then
                Dim line As New List(Of String)
                ' The blanks fill the HDR line's columns (its tag plus the header fields), so step
                ' fields start after them. Example: six header fields give seven blanks.
                If CheckBoxResultsIncludeHDR.Checked And CheckBoxResultsUniqueHDRFields.Checked Then line.AddRange(Enumerable.Repeat("", header.Count + 1))
                If CheckBoxResultsIncludeStepType.Checked Then line.Add(StepTypeNames(StepType(n)))
                If CheckBoxResultsBlankFields.Checked Then line.Add("")
                If CheckBoxResultsStepDefinition.Checked Then line.AddRange(StepDefinitionFields(n))
                If CheckBoxResultsIncludeTestLevel.Checked Then line.Add(If(measured And result.Attempted, CStr(result.TestLevel), ""))
                ' The measurement field is always present, blank for unmeasured or unattempted
                ' steps.
                line.Add(If(measured And result.Attempted, CStr(result.Measurement), ""))
                ' This array is indexed by step type: its eight entries follow TestStepType order
                ' and are blank for the non-measuring types.
                If CheckBoxResultsIncludeMeasType.Checked Then line.Add({"DC", "RMSO", "DCO", "RMSO", "DCO", "", "", ""}(StepType(n)))
                If CheckBoxResultsIncludeAttempted.Checked Then line.Add(If(result.Attempted, "ATTEMPTED", "NOT ATTEMPTED"))
                line.Add(result.Status)
                ' The step number is inserted last so it leads the line, ahead of any
                ' unique-header blanks.
                If CheckBoxResultsStepNum.Checked Then line.Insert(0, CStr(n))
                lines.Add(line)
            End If
        Next
        If CheckBoxResultsIncludeHDR.Checked Then
            lines.Add(New List(Of String)({"END"}.Concat(header)))
            If CheckBoxResultsStepNum.Checked Then
                ' The HDR line is lines(0) because it was added before any step line. HDR and END
                ' both take step number 0.
                lines(0).Insert(0, "0")
                lines(lines.Count - 1).Insert(0, "0")
            End If
        End If
        If CheckBoxResultsPadFields.Checked Then
            ' Every line is padded with blank fields to the longest line's count, so all records
            ' have the same number of columns.
            Dim fields As Integer = lines.Max(Function(l) l.Count)
            For Each line As List(Of String) In lines
                line.AddRange(Enumerable.Repeat("", fields - line.Count))
            Next
        End If
        Return lines
    End Function

    ''' <summary>
    ''' The step's required level, frequency, time, and minimum and maximum limits.
    ''' </summary>
    Private Function StepDefinitionFields(ByVal n As Integer) As String()
        ' Always five fields, in the order level, frequency, time, minimum, maximum, with blanks
        ' where the step type has no such setting, so columns line up across step types.
        Select Case StepType(n)
            Case TestStepType.DCW
                With DCWSteps(n)
                    Return {CStr(.Level), "", CStr(.DwellTime), CStr(.MinLeakage), CStr(.MaxLeakage)}
                End With
            Case TestStepType.ACW
                With ACWSteps(n)
                    ' Val keeps the number at the start of the frequency item's text.
                    Return {CStr(.Level), CStr(Val(ComboBoxACWFrequency.Items(.Frequency))), CStr(.DwellTime), CStr(.MinLeakage), CStr(.MaxLeakage)}
                End With
            Case TestStepType.DCIR
                With DCIRSteps(n)
                    ' With no maximum the max field is left blank.
                    Return {CStr(Val(ComboBoxDCIRLevel.Items(.Level))), "", CStr(.DwellTime), CStr(.MinLeakage), If(.NoMaxLeakage, "", CStr(.MaxLeakage))}
                End With
            Case TestStepType.GB
                With GBSteps(n)
                    Return {CStr(.Level), "", CStr(.DwellTime), CStr(.MinLoad), CStr(.MaxLoad)}
                End With
            Case TestStepType.LoOhms
                With LoOhmsSteps(n)
                    Return {"", "", CStr(.TestTime), CStr(.MinLimit), CStr(.MaxLimit)}
                End With
            Case TestStepType.Pause
                Return {"", "", CStr(PauseSteps(n)), "", ""}
            Case TestStepType.Hold
                Return {"", "", CStr(HoldSteps(n).Timeout), "", ""}
            Case Else
                ' The remaining type is SWITCH, whose time is the sum of both delays.
                Return {"", "", CStr(SwitchSteps(n).PreDelay + SwitchSteps(n).PostDelay), "", ""}
        End Select
    End Function

#End Region

End Class
