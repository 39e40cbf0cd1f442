Imports System.IO

Public Class PrintTests

    ''' <summary>Does what prints, and returns the text of the PDF that the printer stand-in writes.</summary>
    Private Shared Function Printed(driver As FormDriver, print As Action) As String
        Dim folder = Environment.GetEnvironmentVariable("PDF_OUT")
        ' The files already there are counted, so a new PDF shows as a rise in the count.
        Dim before = Directory.GetFiles(folder).Length
        print()
        Dim pdf As String = Nothing
        Assert.True(driver.WaitFor(Function()
                                       ' Files are sorted by last write time, so the newest one is
                                       ' taken as this print's PDF.
                                       Dim files = Directory.GetFiles(folder).OrderBy(Function(p) File.GetLastWriteTime(p)).ToArray()
                                       If files.Length = before Then Return False
                                       pdf = files.Last()
                                       ' The PDF is read only once it has gone unwritten for over
                                       ' a second, so a file still being written is not converted
                                       ' half done; after 60 seconds the assert fails.
                                       Return DateTime.Now - File.GetLastWriteTime(pdf) > TimeSpan.FromSeconds(1)
                                   End Function, 60), "nothing was printed")
        Dim text = Path.GetTempFileName()
        ' pdftotext with -layout keeps the page layout, so words printed on one line stay on one
        ' text line.
        Process.Start("pdftotext", "-layout """ & pdf & """ """ & text & """").WaitForExit()
        Return File.ReadAllText(text)
    End Function

    <Fact>
    Public Sub EachDocumentPrintsItsText()
        Using driver As New FormDriver()
            Dim f = driver.Form
            UserTests.LogIn(f, "first", "")
            f.TabControlMain.SelectedIndex = 0
            UserTests.TypeUser(f, 1, "anna", "secret", 1)
            Dim text = Printed(driver, Sub() f.ButtonUserListPrint.PerformClick())
            Assert.Contains("anna", text)
            Assert.Contains("NORMAL USER", text)
            ' The password typed for the user must never be printed.
            Assert.DoesNotContain("secret", text)
            UserTests.TypeUser(f, 1, "", "", 0)
            RunTests.Configure(f, 3)
            f.TabControlMain.SelectedIndex = 1
            text = Printed(driver, Sub() f.ButtonSysConfigPrint.PerformClick())
            Assert.Contains("Tester model v63, GPIB NI controller 0 address 1", text)
            Assert.Contains("Unit 1: GPIB NI controller 0 address 2", text)
            f.TabControlMain.SelectedIndex = 2
            RunTests.MakeSequence(f)
            ' With MakeSequence's four steps, 60 pause steps become steps 5 to 64 and the hold
            ' step becomes step 65, enough to run onto a second page.
            For i = 1 To 60
                SequenceTests.AddStep(f, 6)
            Next
            Dim message = {"Connect the high voltage lead", "to the live terminal of the DUT", "and the return lead to its case,", "close the safety cover, then", "press CONTINUE to go on testing"}
            SequenceTests.AddStep(f, 7)
            f.TextBoxHoldMessageLine1.Text = message(0) : f.TextBoxHoldMessageLine2.Text = message(1) : f.TextBoxHoldMessageLine3.Text = message(2)
            f.TextBoxHoldMessageLine4.Text = message(3) : f.TextBoxHoldMessageLine5.Text = message(4)
            text = Printed(driver, Sub() f.ButtonSequencePrint.PerformClick())
            Assert.Contains("Step 2: GB 3 A, test time 0.5 s, load 0 to 10 mohm, continue on failure", text)
            ' Switch states print in groups of eight, one digit per switch, so switch 1 closed
            ' gives 10000000 as the first group.
            Assert.Contains("Unit 1 switches 1-64: 10000000 00000000", text)
            Assert.Contains("Page 2", text)
            Assert.Contains("Step 64: PAUSE 0 s", text)
            ' No line falls off the page: too long, it goes on over the next lines.
            Assert.All(Enumerable.Range(1, 65), Sub(n) Assert.Contains("Step " & n & ":", text))
            ' Collapsing all whitespace joins lines that were wrapped onto the next, so the checks
            ' below see each long line whole.
            Dim words = System.Text.RegularExpressions.Regex.Replace(text, "\s+", " ")
            ' Eight groups of eight cover switches 1 to 64: the first group starts with switch 1
            ' and the last ends with switch 64.
            Assert.Contains("Unit 1 switches 1-64: 10000000" & String.Concat(Enumerable.Repeat(" 00000000", 6)) & " 00000001", words)
            Assert.Contains("message: " & String.Join(" ", message), words)
        End Using
    End Sub

    <Fact>
    Public Sub ResultsPrintAtEachDetailLevelFromPageOne()
        Using driver As New FormDriver()
            Dim f = driver.Form
            RunTests.Configure(f, 3)
            RunTests.MakeSequence(f)
            RunTests.Run(driver)
            Dim texts As New List(Of String)
            For level = 0 To 2
                f.TabControlMain.SelectedIndex = 2
                f.TabControlSequenceSetup.SelectedIndex = 1
                ' Detail levels 0 to 2 are set in the sequence setup, then the run tab prints;
                ' each print must start again at Page 1.
                f.ComboBoxAutoPrintDetail.SelectedIndex = level
                f.TabControlMain.SelectedIndex = 3
                texts.Add(Printed(driver, Sub() f.ButtonRunPrint.PerformClick()))
                Assert.Contains("Result: FAIL", texts(level))
                Assert.Contains("Page 1", texts(level))
            Next
            ' Level 0 leaves out the step lines, level 1 adds each step's result, level and
            ' measurement without its settings, and level 2 adds the settings.
            Assert.DoesNotContain("Step 2", texts(0))
            Assert.Contains("Step 2 GB: >MAX, level 3 A, measured 40 mohm", texts(1))
            Assert.DoesNotContain("test time 0.5 s", texts(1))
            Assert.Contains("GB 3 A, test time 0.5 s", texts(2))
        End Using
    End Sub

End Class
