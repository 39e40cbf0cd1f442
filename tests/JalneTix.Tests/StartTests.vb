''' <summary>
''' Tests drive a fresh form through FormDriver and check how it starts. The private is_activated
''' field must read True, and the six tab captions must appear in the listed order. Ticking the
''' disable box must switch off ToolTip1 and save that choice in My.MySettings, so a second form
''' also starts with tooltips off.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub FormStartsActivatedWithSixTabs()
        Using driver As New FormDriver()
            Assert.True(CBool(driver.GetField("is_activated")))
            Dim tabs = driver.Form.TabControlMain.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
            Assert.Equal({"USER LOGIN", "SYSTEM CONFIGURE", "TEST SEQUENCE", "RUN TEST SEQUENCE", "UTILITIES", "RESULT FILE FORMAT"}, tabs)
        End Using
    End Sub

    <Fact>
    Public Sub DisableToolTipsTurnsToolTipsOffAndIsKept()
        Using driver As New FormDriver()
            driver.Form.CheckBoxDisableToolTips.Checked = True
            Assert.False(driver.Form.ToolTip1.Active)
            Assert.True(JalneTix.My.MySettings.Default.DisableToolTipsChecked)
        End Using
        Using driver As New FormDriver()
            Assert.False(driver.Form.ToolTip1.Active)
            driver.Form.CheckBoxDisableToolTips.Checked = False
            Assert.True(driver.Form.ToolTip1.Active)
        End Using
    End Sub

End Class
