Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Users: login, logout and the user list"

    ''' <summary>
    ''' The twelve rows of the user list show UserList from the scroll bar's value on.
    ''' </summary>
    Private Function UserListRows() As Control()()
        ' Indexed as column then row: column 0 holds the name boxes, 1 the password boxes and 2
        ' the level combo boxes, each for rows 0 to 11, so rows(1)(3) is the fourth row's
        ' password.
        Return {New Control() {TextBoxUserListName1, TextBoxUserListName2, TextBoxUserListName3, TextBoxUserListName4, TextBoxUserListName5, TextBoxUserListName6, TextBoxUserListName7, TextBoxUserListName8, TextBoxUserListName9, TextBoxUserListName10, TextBoxUserListName11, TextBoxUserListName12},
                New Control() {TextBoxUserListPassword1, TextBoxUserListPassword2, TextBoxUserListPassword3, TextBoxUserListPassword4, TextBoxUserListPassword5, TextBoxUserListPassword6, TextBoxUserListPassword7, TextBoxUserListPassword8, TextBoxUserListPassword9, TextBoxUserListPassword10, TextBoxUserListPassword11, TextBoxUserListPassword12},
                New Control() {ComboBoxUserListLevel1, ComboBoxUserListLevel2, ComboBoxUserListLevel3, ComboBoxUserListLevel4, ComboBoxUserListLevel5, ComboBoxUserListLevel6, ComboBoxUserListLevel7, ComboBoxUserListLevel8, ComboBoxUserListLevel9, ComboBoxUserListLevel10, ComboBoxUserListLevel11, ComboBoxUserListLevel12}}
    End Function

    ''' <summary>
    ''' Keeps what is typed in each row in its entry. A blank name removes the entry.
    ''' </summary>
    Private Sub UserListRow_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxUserListName1.TextChanged, TextBoxUserListPassword1.TextChanged, ComboBoxUserListLevel1.SelectedIndexChanged, TextBoxUserListName2.TextChanged, TextBoxUserListPassword2.TextChanged, ComboBoxUserListLevel2.SelectedIndexChanged, TextBoxUserListName3.TextChanged, TextBoxUserListPassword3.TextChanged, ComboBoxUserListLevel3.SelectedIndexChanged, TextBoxUserListName4.TextChanged, TextBoxUserListPassword4.TextChanged, ComboBoxUserListLevel4.SelectedIndexChanged, TextBoxUserListName5.TextChanged, TextBoxUserListPassword5.TextChanged, ComboBoxUserListLevel5.SelectedIndexChanged, TextBoxUserListName6.TextChanged, TextBoxUserListPassword6.TextChanged, ComboBoxUserListLevel6.SelectedIndexChanged, TextBoxUserListName7.TextChanged, TextBoxUserListPassword7.TextChanged, ComboBoxUserListLevel7.SelectedIndexChanged, TextBoxUserListName8.TextChanged, TextBoxUserListPassword8.TextChanged, ComboBoxUserListLevel8.SelectedIndexChanged, TextBoxUserListName9.TextChanged, TextBoxUserListPassword9.TextChanged, ComboBoxUserListLevel9.SelectedIndexChanged, TextBoxUserListName10.TextChanged, TextBoxUserListPassword10.TextChanged, ComboBoxUserListLevel10.SelectedIndexChanged, TextBoxUserListName11.TextChanged, TextBoxUserListPassword11.TextChanged, ComboBoxUserListLevel11.SelectedIndexChanged, TextBoxUserListName12.TextChanged, TextBoxUserListPassword12.TextChanged, ComboBoxUserListLevel12.SelectedIndexChanged
        ' A change in any row re-reads all twelve rows; rows that still match their entry change
        ' nothing, so only a real edit shows the unsaved label.
        If is_activated = True Then
            Dim rows As Control()() = UserListRows()
            For row As Integer = 0 To 11
                Dim entry As New UserItem
                ' The name is trimmed and cut to usernamelength characters; the password is cut to
                ' the same length but not trimmed.
                entry.username = Strings.Left(Trim(rows(0)(row).Text), usernamelength)
                If entry.username <> "" Then
                    entry.password = Strings.Left(rows(1)(row).Text, usernamelength)
                    ' No selection (-1) is raised to 0, so a name typed before a level is picked
                    ' is stored as Full.
                    entry.useraccess = CType(Math.Max(CType(rows(2)(row), ComboBox).SelectedIndex, 0), AccessLevels)
                End If
                ' Row 0 shows the entry at the scroll bar's value: with the bar at 5, row 3 edits
                ' UserList(8).
                Dim i As Integer = VScrollBarUserList.Value + row
                If entry.username <> UserList(i).username Or entry.password <> UserList(i).password Or entry.useraccess <> UserList(i).useraccess Then
                    UserList(i) = entry
                    LabelUserListStatus.Visible = True
                End If
            Next
        End If
    End Sub

    Private Sub ShowUserList()
        Dim wasactivated As Boolean = is_activated
        ' The flag is cleared while the boxes are filled; otherwise each TextChanged would run
        ' UserListRow_Changed and write a row's new name with its old password back into the list.
        is_activated = False
        Dim rows As Control()() = UserListRows()
        For row As Integer = 0 To 11
            Dim entry As UserItem = UserList(VScrollBarUserList.Value + row)
            rows(0)(row).Text = entry.username
            rows(1)(row).Text = entry.password
            ' A blank name shows no level at all, matching how UserListRow_Changed stores blank
            ' rows.
            CType(rows(2)(row), ComboBox).SelectedIndex = If(entry.username = "", -1, CInt(entry.useraccess))
        Next
        is_activated = wasactivated
    End Sub

    Private Sub VScrollBarUserList_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBarUserList.ValueChanged
        ' Scrolling only redisplays and writes nothing, so it runs whatever is_activated is.
        ShowUserList()
    End Sub

    Private Sub ButtonUserListFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserListFileNew.Click
        If is_activated = True Then
            ' ReDim without Preserve replaces every entry with an empty one; the label is shown
            ' because the empty list is not yet saved.
            ReDim UserList(userlistlength - 1)
            ShowUserList()
            LabelUserListStatus.Visible = True
        End If
    End Sub

    Private Sub ButtonUserListFileLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserListFileLoad.Click
        If is_activated = True Then
            Dim filename As String = AskFileName(New OpenFileDialog, "Load User List", My.Settings.UserListFileName)
            If filename <> "" Then LoadUserListFile(filename)
        End If
    End Sub

    Private Sub ButtonUserListFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserListFileSave.Click
        If is_activated = True Then
            Dim filename As String = AskFileName(New SaveFileDialog, "Save User List", My.Settings.UserListFileName)
            If filename <> "" Then SaveUserListFile(filename)
        End If
    End Sub

    ''' <summary>
    ''' One line per user: name, password, access level.
    ''' </summary>
    Private Sub SaveUserListFile(ByVal filename As String)
        Using writer As New StreamWriter(filename)
            For Each entry As UserItem In UserList
                If entry.username <> "" Then
                    ' Access is written as its integer, so a Normal user's line ends with 1.
                    writer.WriteLine(Quoted(entry.username) & "," & Quoted(entry.password) & "," & CInt(entry.useraccess))
                End If
            Next
        End Using
        My.Settings.UserListFileName = filename
        ' Reached only once the Using block has closed the file without an exception.
        LabelUserListStatus.Visible = False
    End Sub

    Private Sub LoadUserListFile(ByVal filename As String)
        ' The list is cleared first, so a file with fewer users than userlistlength leaves the
        ' remaining slots empty; records past userlistlength are read but dropped.
        ReDim UserList(userlistlength - 1)
        Dim i As Integer = 0
        For Each fields As String() In ReadCommaFile(filename)
            If i < userlistlength Then
                ' Cut to usernamelength, as UserListRow_Changed cuts typed values.
                UserList(i).username = Strings.Left(fields(0), usernamelength)
                UserList(i).password = Strings.Left(fields(1), usernamelength)
                UserList(i).useraccess = CType(CInt(fields(2)), AccessLevels)
                i = i + 1
            End If
        Next
        My.Settings.UserListFileName = filename
        ' The list is shown at the current scroll position. ShowUserList does not run
        ' UserListRow_Changed, so the label stays hidden.
        ShowUserList()
        LabelUserListStatus.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving USER LOGIN checks the typed name and password against UserList. While the list
    ''' holds no name at all (the very first start), any name logs in as a FULL USER, so that the
    ''' list can be made.
    ''' </summary>
    Private Sub TabControlMain_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlMain.SelectedIndexChanged
        ' Index 0 is USER LOGIN. The check runs on every move to another page, not just the first,
        ' so each later move rechecks whatever the login boxes hold at that moment.
        If is_activated = True And TabControlMain.SelectedIndex <> 0 Then
            Dim found As Boolean = False
            Dim listempty As Boolean = True
            For Each entry As UserItem In UserList
                If entry.username <> "" Then
                    listempty = False
                    ' The loop does not stop at a match, so if two entries share a name and
                    ' password, the later one becomes the user.
                    If entry.username = TextBoxLoginUserName.Text And entry.password = TextBoxLoginPassword.Text Then
                        LoggedOnUser = entry
                        found = True
                    End If
                End If
            Next
            ' In this case the password is not checked, and a blank name is still refused.
            If listempty And TextBoxLoginUserName.Text <> "" Then
                LoggedOnUser.username = TextBoxLoginUserName.Text
                LoggedOnUser.useraccess = AccessLevels.Full
                found = True
            End If
            If found Then
                ' The level's text comes from the first level combo box's items at the access
                ' value: Normal, 1, shows item 1.
                LabelLoginStatus.Text = "Logged in: " & LoggedOnUser.username & " (" & ComboBoxUserListLevel1.Items(LoggedOnUser.useraccess).ToString() & ")"
                ApplyUserAccess()
            Else
                ' Rights are removed before the page is changed back; setting index 0 raises this
                ' handler again, but index 0 skips the check.
                LoggedOnUser = New UserItem
                ApplyUserAccess()
                LabelLoginStatus.Text = "Not Logged In"
                TabControlMain.SelectedIndex = 0
                MessageBox.Show("Login refused: the user name or password is not correct")
            End If
        End If
    End Sub

    Private Sub ButtonLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogout.Click
        LoggedOnUser = New UserItem
        ApplyUserAccess()
        ' The name stays for the next login; clearing the password means the next page change is
        ' checked against an empty password.
        TextBoxLoginPassword.Text = ""
        LabelLoginStatus.Text = "Not Logged In"
        TabControlMain.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The one place where the logged on user's access level limits the pages: a FULL USER may
    ''' change everything, a NORMAL USER may edit and run sequences, a RUN ONLY USER may only load,
    ''' view, print and run them. Only a FULL USER sees the user list with its passwords. No user
    ''' logged in has no rights.
    ''' </summary>
    Private Sub ApplyUserAccess()
        ' A name is required first, since a New UserItem's useraccess is Full: with no one logged
        ' in, full and edit are both False.
        Dim loggedin As Boolean = LoggedOnUser.username <> ""
        Dim full As Boolean = loggedin And LoggedOnUser.useraccess = AccessLevels.Full
        ' edit holds for Full and Normal users.
        Dim edit As Boolean = loggedin And LoggedOnUser.useraccess <> AccessLevels.RunOnly
        GroupBoxUserListFile.Visible = full
        GroupBoxSysConfigTester.Enabled = full
        GroupBoxSysConfigSwitches.Enabled = full
        ButtonSysConfigLoad.Enabled = full
        ButtonSysConfigSave.Enabled = full
        TabControlSequenceStep.Enabled = edit
        TabPageSaveReportResults.Enabled = edit
        ButtonSequenceNew.Enabled = edit
        ButtonSequenceSaveFile.Enabled = edit
        ButtonSequenceNewStep.Enabled = edit
        ButtonSequenceInsertStep.Enabled = edit
        ButtonSequenceDeleteStep.Enabled = edit
        ResultFileFormatPage.Enabled = edit
        SetupSwitchStateCheckBoxes()
    End Sub

#End Region

End Class
