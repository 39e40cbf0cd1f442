Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Registration"
    ' The first-run time and the accepted keys are kept in the registry, where they last across
    ' starts. Unregistered, the software runs for the grace period from its first start.

    Private Const GracePeriodDays As Integer = 30
    Private Const RegistrySubKey As String = "Software\JalneTix"

    ''' <summary>
    ''' CreateSubKey opens the subkey or creates it. On the first start TimeFirstRun therefore reads
    ''' as 0, and the present time in ticks is stored as the first run.
    ''' </summary>
    Private Sub LoadRegistration()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistrySubKey)
            TimeFirstRun = CLng(key.GetValue("TimeFirstRun", 0L))
            If TimeFirstRun = 0 Then
                TimeFirstRun = Now.Ticks
                key.SetValue("TimeFirstRun", TimeFirstRun, RegistryValueKind.QWord)
            End If
            ' RegistrationKeys and RegisteredProducts are parallel comma lists, where entry i of
            ' one belongs to entry i of the other, so the products list needs at least as many
            ' entries as the keys list. Missing values give empty arrays, and ProductRegistered
            ' then returns False.
            Dim keys() As String = CStr(key.GetValue("RegistrationKeys", "")).Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            Dim products() As String = CStr(key.GetValue("RegisteredProducts", "")).Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            ReDim RegistrationKey(keys.Length - 1)
            ReDim RegisteredProduct(keys.Length - 1)
            For i As Integer = 0 To keys.Length - 1
                RegistrationKey(i) = CLng(keys(i))
                RegisteredProduct(i) = CType(CInt(products(i)), Products)
            Next
        End Using
    End Sub

    Private Function ProductRegistered(ByVal model As Products) As Boolean
        For Each product As Products In RegisteredProduct
            ' Products.Any registers every model.
            If product = Products.Any Or product = model Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Works out whether the grace period has passed and shows the registration state.
    ''' </summary>
    Private Sub RegistrationTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationTimer.Tick
        ' The grace-extension key doubles the period to 60 days from the first run. Example: 45
        ' days after the first run, with that key, 15 days are left.
        Dim graceperiods As Integer = If(Array.IndexOf(RegistrationKey, ExtendGraceKey) >= 0, 2, 1)
        Dim timeleft As TimeSpan = New DateTime(TimeFirstRun).AddDays(GracePeriodDays * graceperiods) - Now
        RegistrationExpired = timeleft.Ticks <= 0
        Dim registered As New List(Of String)
        ' Extension keys are stored as Products.None, so only model registrations are listed.
        For Each product As Products In RegisteredProduct
            If product <> Products.None Then registered.Add(TesterModelStrings(product))
        Next
        If registered.Count > 0 Then
            LabelUtilityRegistrationStatus.Text = "Registered for tester models: " & Join(registered.ToArray(), ", ")
        ElseIf RegistrationExpired Then
            LabelUtilityRegistrationStatus.Text = "Unregistered: the grace period has expired"
        Else
            LabelUtilityRegistrationStatus.Text = "Unregistered: " & timeleft.Days & " days " & timeleft.Hours & " hours left in the grace period"
        End If
    End Sub

    Private Sub ButtonUtilityRegistrationKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUtilityRegistrationKey.Click
        If is_activated = True Then
            Dim entered As Long
            ' Only the two known key values are accepted, and a key already stored is refused, so
            ' each key is stored at most once.
            If Not Long.TryParse(Trim(TextBoxUtilityRegistrationKey.Text), entered) OrElse (entered <> UnrestrictedKey And entered <> ExtendGraceKey) Then
                MessageBox.Show("The registration key is not valid")
            ElseIf Array.IndexOf(RegistrationKey, entered) >= 0 Then
                MessageBox.Show("This registration key has already been accepted")
            Else
                ' Both arrays grow by one together to stay parallel, and both lists are written
                ' back whole.
                Dim n As Integer = RegistrationKey.Length
                ReDim Preserve RegistrationKey(n)
                ReDim Preserve RegisteredProduct(n)
                RegistrationKey(n) = entered
                RegisteredProduct(n) = If(entered = UnrestrictedKey, Products.Any, Products.None)
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistrySubKey)
                    key.SetValue("RegistrationKeys", Join(Array.ConvertAll(RegistrationKey, Function(k) CStr(k)), ","))
                    key.SetValue("RegisteredProducts", Join(Array.ConvertAll(RegisteredProduct, Function(p) CStr(CInt(p))), ","))
                End Using
                ' Recomputes RegistrationExpired and the label at once, so a new key takes effect
                ' without waiting for the timer.
                RegistrationTimer_Tick(sender, e)
                MessageBox.Show("The registration key has been accepted")
            End If
        End If
    End Sub

#End Region

End Class
