Imports System.IO

Public Class UserTests

    ''' <summary>Types a user into row (1 to 12) of the user list page.</summary>
    Friend Shared Sub TypeUser(form As JalneTix.Form1, row As Integer, name As String, password As String, level As Integer)
        ' Controls.Find with True searches nested containers for the control whose name ends in
        ' the row number. A row outside 1 to 12 finds nothing, so indexing (0) throws. Level is
        ' the list index, and in these tests 0 is FULL USER, 1 is NORMAL USER and 2 is RUN ONLY
        ' USER.
        CType(form.Controls.Find("TextBoxUserListName" & row, True)(0), TextBox).Text = name
        CType(form.Controls.Find("TextBoxUserListPassword" & row, True)(0), TextBox).Text = password
        CType(form.Controls.Find("ComboBoxUserListLevel" & row, True)(0), ComboBox).SelectedIndex = level
    End Sub

    ''' <summary>
    ''' The login is judged when the tab changes from 0 to 2. A refused login leaves SelectedIndex
    ''' at 0, and an accepted one stays at 2.
    ''' </summary>
    Friend Shared Sub LogIn(form As JalneTix.Form1, name As String, password As String)
        form.TabControlMain.SelectedIndex = 0
        form.TextBoxLoginUserName.Text = name
        form.TextBoxLoginPassword.Text = password
        form.TabControlMain.SelectedIndex = 2
    End Sub

    <Fact>
    Public Sub UserListSavedAndLoadedHoldsTheSameUsers()
        Dim file = Path.GetTempFileName()
        Using driver As New FormDriver()
            LogIn(driver.Form, "first", "")
            driver.Form.TabControlMain.SelectedIndex = 0
            ' The leading and trailing spaces and the comma in the password check that the saved
            ' file keeps it unchanged, as the reload asserts.
            TypeUser(driver.Form, 1, "anna", " pw,1 ", 0)
            TypeUser(driver.Form, 2, "bert", "pw2", 2)
            ' The status label shows while edits are unsaved and hides after the save.
            Assert.True(driver.Form.LabelUserListStatus.Visible)
            driver.CallPrivate("SaveUserListFile", file)
            Assert.False(driver.Form.LabelUserListStatus.Visible)
        End Using
        Using driver As New FormDriver()
            ' Saving stored the path in settings, and the new form loaded the users from that file
            ' as it started.
            Assert.Equal(file, JalneTix.My.MySettings.Default.UserListFileName)
            Assert.Equal("anna", driver.Form.TextBoxUserListName1.Text)
            Assert.Equal(" pw,1 ", driver.Form.TextBoxUserListPassword1.Text)
            Assert.Equal("RUN ONLY USER", driver.Form.ComboBoxUserListLevel2.Text)
            Assert.Equal("", driver.Form.TextBoxUserListName3.Text)
            driver.AssertFileBoxesFollow("SaveUserListFile", "LoadUserListFile", file, driver.Form.TextBoxUserListFile)
        End Using
        ' Resetting the stored user list name stops later forms from reading this temp file.
        JalneTix.My.MySettings.Default.UserListFileName = ""
    End Sub

    <Fact>
    Public Sub RightPasswordLogsInAtItsLevelWrongOneDoesNot()
        Using driver As New FormDriver()
            Assert.False(driver.Form.GroupBoxUserListFile.Visible)
            TypeUser(driver.Form, 1, "anna", "secret", 1)
            TypeUser(driver.Form, 2, "boss", "b", 0)
            TypeUser(driver.Form, 3, "runner", "r", 2)
            LogIn(driver.Form, "anna", "wrong")
            Assert.Equal(0, driver.Form.TabControlMain.SelectedIndex)
            Assert.Equal("Not Logged In", driver.Form.LabelLoginStatus.Text)
            ' Messages(0) is the first message the driver recorded, and it must name the refusal.
            Assert.Contains("Login refused", driver.Messages(0))
            ' An empty name is refused the same way.
            LogIn(driver.Form, "", "")
            Assert.Equal(0, driver.Form.TabControlMain.SelectedIndex)
            LogIn(driver.Form, "anna", "secret")
            Assert.Equal(2, driver.Form.TabControlMain.SelectedIndex)
            Assert.Contains("anna (NORMAL USER)", driver.Form.LabelLoginStatus.Text)
            ' A NORMAL USER reaches the sequence tab but cannot edit the tester settings.
            Assert.False(driver.Form.GroupBoxSysConfigTester.Enabled)
            driver.Form.TabControlMain.SelectedIndex = 0
            driver.Form.ButtonLogout.PerformClick()
            ' After logout, choosing tab 1 sends the form back to tab 0.
            driver.Form.TabControlMain.SelectedIndex = 1
            Assert.Equal(0, driver.Form.TabControlMain.SelectedIndex)
            Assert.Equal("Not Logged In", driver.Form.LabelLoginStatus.Text)
            ' Only a FULL USER sees the user list, and only while logged in.
            LogIn(driver.Form, "runner", "r")
            driver.Form.TabControlMain.SelectedIndex = 0
            Assert.False(driver.Form.GroupBoxUserListFile.Visible)
            driver.Form.ButtonLogout.PerformClick()
            LogIn(driver.Form, "boss", "b")
            driver.Form.TabControlMain.SelectedIndex = 0
            Assert.True(driver.Form.GroupBoxUserListFile.Visible)
            driver.Form.ButtonLogout.PerformClick()
            Assert.False(driver.Form.GroupBoxUserListFile.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollBarSecondPageShowsEntries13To24()
        Using driver As New FormDriver()
            For row = 1 To 12
                TypeUser(driver.Form, row, "user" & row, "p", 1)
            Next
            ' The list holds 24 entries shown 12 at a time. Scrollbar value 12 maps row 1 to entry
            ' 13, which is empty, and row 12 to entry 24.
            driver.Form.VScrollBarUserList.Value = 12
            Assert.Equal("", driver.Form.TextBoxUserListName1.Text)
            TypeUser(driver.Form, 12, "user24", "p", 2)
            ' Scrolling away and back checks that each edit stays with its entry rather than with
            ' the row.
            driver.Form.VScrollBarUserList.Value = 0
            Assert.Equal("user1", driver.Form.TextBoxUserListName1.Text)
            driver.Form.VScrollBarUserList.Value = 12
            Assert.Equal("user24", driver.Form.TextBoxUserListName12.Text)
            Assert.Equal("RUN ONLY USER", driver.Form.ComboBoxUserListLevel12.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RunOnlyUserCannotEditASequence()
        Using driver As New FormDriver()
            TypeUser(driver.Form, 1, "runner", "r", 2)
            ' A RUN ONLY USER may load a sequence but may not add steps, edit the step tabs or
            ' change CheckBoxSwitch1.
            LogIn(driver.Form, "runner", "r")
            Assert.Equal(2, driver.Form.TabControlMain.SelectedIndex)
            Assert.False(driver.Form.TabControlSequenceStep.Enabled)
            Assert.False(driver.Form.ButtonSequenceNewStep.Enabled)
            Assert.True(driver.Form.ButtonSequenceLoadFile.Enabled)
            Assert.False(driver.Form.CheckBoxSwitch1.Enabled)
        End Using
    End Sub

End Class
