Imports System.IO

''' <summary>
''' Checks the results file written after a run: its default lines, how each format option changes
''' them, the saved format file, and auto-save after each run.
''' </summary>
Public Class ResultsTests

    Private Shared Function SavedLines(driver As FormDriver) As String()
        Dim file = Path.GetTempFileName()
        ' Writes the last run's results to a fresh temporary file and returns its lines.
        driver.CallPrivate("SaveResultsFile", file, False)
        Return IO.File.ReadAllLines(file)
    End Function

    <Fact>
    Public Sub ResultsSavedInTheDefaultFormat()
        Using driver As New FormDriver()
            Dim f = driver.Form
            RunTests.Configure(f, 3)
            RunTests.MakeSequence(f)
            f.TextBoxDUTModelNum.Text = "M1"
            RunTests.Run(driver)
            Dim lines = SavedLines(driver)
            ' Only the DCW and GB steps become lines besides HDR and END; the passing switch and
            ' pause steps are not written.
            Assert.Equal(4, lines.Length)
            ' Both empty quoted fields are turned into "M1" in the pattern and in the line alike,
            ' so either quoted field may hold the model; with the 12 empty fields the padded
            ' header has 18.
            Assert.Matches("^HDR,\d{4}-\d\d-\d\d,\d\d:\d\d:\d\d,"""","""",FAIL,{12}$".Replace("""""", """M1"""), lines(0).Replace("""""", """M1"""))
            Assert.Equal(",,,,,,DCW,,100,,0.5,0,0.1,100,0.0005,DC,ATTEMPTED,PASS", lines(1))
            Assert.Equal(",,,,,,GB,,3,,0.5,0,10,3,40,RMSO,ATTEMPTED,>MAX", lines(2))
            Assert.StartsWith("END,", lines(3))
            ' The END line is padded to the same 18 fields as the header.
            Assert.Equal(18, lines(3).Split(","c).Length)
        End Using
    End Sub

    <Fact>
    Public Sub FormatSavedAndLoadedSetsTheSameBoxes()
        Dim file = Path.GetTempFileName()
        Using driver As New FormDriver()
            UserTests.LogIn(driver.Form, "first", "")
            driver.Form.TabControlMain.SelectedIndex = 5
            driver.Form.CheckBoxResultsStepNum.Checked = True
            driver.Form.CheckBoxResultsIncludeHDR.Checked = False
            ' Leaving out HDR disables the box for unique HDR fields.
            Assert.False(driver.Form.CheckBoxResultsUniqueHDRFields.Enabled)
            Assert.True(driver.Form.LabelResultsFileFormatChanged.Visible)
            driver.CallPrivate("SaveResultsFormatFile", file)
            Assert.False(driver.Form.LabelResultsFileFormatChanged.Visible)
        End Using
        ' A new form shows the format as saved, because the setting cleared at the end names this
        ' file.
        Using driver As New FormDriver()
            Assert.True(driver.Form.CheckBoxResultsStepNum.Checked)
            Assert.False(driver.Form.CheckBoxResultsIncludeHDR.Checked)
            Assert.True(driver.Form.CheckBoxResultsPadFields.Checked)
            UserTests.LogIn(driver.Form, "first", "")
            driver.Form.TabControlMain.SelectedIndex = 5
            ' The defaults reset the boxes, then the file round trip must update the default-name
            ' box.
            driver.Form.ButtonREsultsFormatDefault.PerformClick()
            Assert.False(driver.Form.CheckBoxResultsStepNum.Checked)
            Assert.True(driver.Form.CheckBoxResultsIncludeHDR.Checked)
            driver.AssertFileBoxesFollow("SaveResultsFormatFile", "LoadResultsFormatFile", file, driver.Form.TextBoxButtonResultsFileDefName)
        End Using
        ' Clearing the setting keeps later forms from starting with this file.
        JalneTix.My.MySettings.Default.ResultsFormatFile = ""
    End Sub

    <Fact>
    Public Sub FormatOptionsChangeTheLines()
        Using driver As New FormDriver()
            Dim f = driver.Form
            RunTests.Configure(f, 3)
            SequenceTests.AddStep(f, 0)
            SequenceTests.AddStep(f, 3) : f.NumericUpDownGBMaxLoad.Value = 10
            SequenceTests.AddStep(f, 0)
            RunTests.Run(driver)
            ' The GB step fails without continue, so the third step is written as NOT ATTEMPTED
            ' with empty results.
            Assert.Equal(",,,,,,DCW,,100,,0.5,0,0.1,,,DC,NOT ATTEMPTED,", SavedLines(driver)(3))
            f.CheckBoxResultsOnlyAttempted.Checked = True
            ' Leaving out steps that were not attempted drops the third step, leaving HDR, two
            ' steps and END.
            Assert.Equal(4, SavedLines(driver).Length)
            f.CheckBoxResultsStepNum.Checked = True
            ' The step-number column gives 0 to the HDR and END lines and each step its own
            ' number.
            Assert.Equal({"0", "1", "2", "0"}, SavedLines(driver).Select(Function(l) l.Split(","c)(0)))
            f.CheckBoxResultsPadFields.Checked = False
            ' Without padding the header keeps only its 7 filled fields, step number included.
            Assert.Equal(7, SavedLines(driver)(0).Split(","c).Length)
            f.CheckBoxResultsIncludeHDR.Checked = False
            ' Without HDR the END line goes too, and unpadded step lines lose their six leading
            ' empty fields.
            Assert.Equal({"1,DCW,,100,,0.5,0,0.1,100,0.0005,DC,ATTEMPTED,PASS", "2,GB,,3,,0.5,0,10,3,40,RMSO,ATTEMPTED,>MAX"}, SavedLines(driver))
            ' A failed non-measurement step is included only with its box checked.
            f.TabControlMain.SelectedIndex = 2
            f.ButtonSequenceNew.PerformClick()
            SequenceTests.AddStep(f, 7)
            RunTests.Run(driver)
            ' The hold times out, so it fails and is written while its box is checked.
            Assert.Equal({"1,HOLD,,,,0,,,,,,ATTEMPTED,TIMEOUT"}, SavedLines(driver))
            f.CheckBoxResultsIncludeNonMeas.Checked = False
            Assert.Empty(SavedLines(driver))
        End Using
    End Sub

    <Fact>
    Public Sub AutoSaveAddsEachRunToTheFile()
        Dim file = Path.GetTempFileName()
        Using driver As New FormDriver()
            Dim f = driver.Form
            RunTests.Configure(f, 3)
            SequenceTests.AddStep(f, 6)
            f.TabControlSequenceSetup.SelectedIndex = 1
            f.CheckBoxAutoSavePass.Checked = True
            f.TextBoxAutoSaveFileName.Text = file
            RunTests.Run(driver)
            RunTests.Run(driver)
            ' Each auto-saved run appends its own HDR line, so two runs give two.
            Assert.Equal(2, IO.File.ReadAllLines(file).Count(Function(l) l.StartsWith("HDR,")))
            ' A file that cannot be written leaves the run's result as it was, and says so.
            f.TextBoxAutoSaveFileName.Text = Path.Combine(Path.GetTempPath(), "no such folder", "results.csv")
            RunTests.Run(driver)
            Assert.Equal("PASS", f.LabelRunPassFail.Text)
            Assert.Equal({"Step 1 PAUSE: PASS", ""}, f.TextBoxRunStatus.Lines)
            ' The failed write gives one message but leaves PASS and the status lines as the run
            ' set them.
            Assert.Single(driver.Messages)
        End Using
    End Sub

End Class
