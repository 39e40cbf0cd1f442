Imports Microsoft.Win32

''' <summary>
''' Checks the unregistered grace period, counted from the first-run time kept under the current
''' user's registry key.
''' </summary>
Public Class RegistrationTests

    Private Shared Sub SetFirstRun(value As Object)
        Using key = Registry.CurrentUser.CreateSubKey("Software\JalneTix")
            ' Deleting TimeFirstRun, with no error when it is missing, makes the form start as a
            ' fresh install; any other value is stored as ticks in a QWord.
            If value Is Nothing Then key.DeleteValue("TimeFirstRun", False) Else key.SetValue("TimeFirstRun", value, RegistryValueKind.QWord)
        End Using
    End Sub

    <Fact>
    Public Sub FreshInstallIsInItsGracePeriodAndRefusesWrongKeys()
        SetFirstRun(Nothing)
        Using driver As New FormDriver()
            Dim f = driver.Form
            ' A fresh install has 30 days, and the hours shown depend on whether any time has
            ' passed since the first-run value was written, so both 30 days 0 and 29 days 23 hours
            ' are accepted.
            Assert.Matches("^Unregistered: (29 days 23|30 days 0) hours left in the grace period$", f.LabelUtilityRegistrationStatus.Text)
            UserTests.LogIn(f, "first", "")
            f.TabControlMain.SelectedIndex = 4
            f.TextBoxUtilityRegistrationKey.Text = "12345"
            f.ButtonUtilityRegistrationKey.PerformClick()
            f.TextBoxUtilityRegistrationKey.Text = ""
            f.ButtonUtilityRegistrationKey.PerformClick()
            Assert.Equal({"The registration key is not valid", "The registration key is not valid"}, driver.Messages)
            Assert.StartsWith("Unregistered", f.LabelUtilityRegistrationStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExpiredGracePeriodRefusesRunAndStateLastsAcrossStarts()
        ' A first run 31 days back lies past the 30-day grace period.
        SetFirstRun(DateTime.Now.AddDays(-31).Ticks)
        Try
            Using driver As New FormDriver()
                Dim f = driver.Form
                Assert.Equal("Unregistered: the grace period has expired", f.LabelUtilityRegistrationStatus.Text)
                RunTests.Configure(f, 3)
                SequenceTests.AddStep(f, 6)
                f.TabControlMain.SelectedIndex = 3
                f.ButtonRun.PerformClick()
                Assert.True(driver.WaitFor(Function() driver.Messages.Count = 1))
                Assert.Contains("grace period has expired", driver.Messages(0))
                ' The run status stays empty because the run never started.
                Assert.Equal("", f.TextBoxRunStatus.Text)
            End Using
            SetFirstRun(DateTime.Now.AddDays(-10).Ticks)
            Using driver As New FormDriver()
                ' A first run 10 days back leaves 30 − 10 = 20 days, less the time elapsed since,
                ' shown as 19 days and some hours.
                Assert.StartsWith("Unregistered: 19 days", driver.Form.LabelUtilityRegistrationStatus.Text)
            End Using
        Finally
            ' Removing the value keeps this test's first-run time from reaching later form starts.
            SetFirstRun(Nothing)
        End Try
    End Sub

End Class
