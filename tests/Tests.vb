''' <summary>
''' Each test starts from a deleted registry key, so it sees a first run unless it writes values
''' itself. ShowMain shows the main form with the registration form closing as soon as it appears,
''' then drops that default instance so the next test gets a fresh one.
''' </summary>
Public Class Tests
    Private Const Path As String = "Software\VendorSoft\YourSchoolApp"

    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree(Path, False)
    End Sub

    Private Function ShowMain() As FrmMain
        ' The handler closes the registration form as soon as it is shown, so the test never waits
        ' on it.
        AddHandler Global.YourSchoolApp.My.MyProject.Forms.FrmRegistrationForm.Shown, Sub(s, e) s.Close()
        Dim main As New FrmMain
        main.Show()
        Global.YourSchoolApp.My.MyProject.Forms.FrmRegistrationForm = Nothing
        Return main
    End Function

    <Fact> Public Sub MainShowsDemoCopy()
        Dim main = ShowMain()
        Assert.Equal("Demo Copy", main.lblDemo.Text)
        Assert.False(main.lblDemoOver.Visible)
    End Sub

    <Fact> Public Sub MainShowsDemoOverAfterThirtyDays()
        ' A start 31 days back is past the 30-day window, so the copy counts as an expired demo.
        Registry.CurrentUser.CreateSubKey(Path).SetValue("DemoStart", Now.AddDays(-31).ToString("s"))
        Assert.True(ShowMain().lblDemoOver.Visible)
    End Sub

    <Fact> Public Sub FirstRunStoresStartUnregistered()
        Dim form As New FrmRegistrationForm
        form._Load()
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(Path).GetValue("DemoStart"))
        Assert.NotEqual(0, AppStatus)
        Assert.False(IsDemoOver)
    End Sub

    <Fact> Public Sub StoredWrongKeyLeavesUnregistered()
        ' "x" is not an integer, so Accept refuses the stored key before it computes any check.
        Registry.CurrentUser.CreateSubKey(Path).SetValue("LicenceKey", "1-x-3")
        Dim form As New FrmRegistrationForm
        form._Load()
        Assert.NotEqual(0, AppStatus)
    End Sub

    ''' <summary>
    ''' "" stops at the empty-text message, while "1-2-3" has a wrong check and "x" has only one
    ''' part, so both get the invalid-key message.
    ''' </summary>
    <Theory, InlineData("", "Please enter the licence key"), InlineData("1-2-3", "Invalid licence key"), InlineData("x", "Invalid licence key")>
    Public Sub RegisterRefuses(key As String, message As String)
        Dim form As New FrmRegistrationForm
        form._Load()
        form.Show()
        form.txtLicenceKey.Text = key
        form.btnRegister.PerformClick()
        Assert.Equal(message, form.lblMessage.Text)
        Assert.NotEqual(0, AppStatus)
        ' The key is written only after Accept passes, so a refused key leaves no value behind.
        Assert.Null(Registry.CurrentUser.OpenSubKey(Path).GetValue("LicenceKey"))
        form.Close()
    End Sub
End Class
