''' <summary>
''' Keeps the copy's registration and a 30-day demo under the current user's registry key, and
''' publishes the result through the LicenceStatus fields. _Load records the demo start on first
''' run, then lets Accept re-register the copy from any stored key before judging the demo. The
''' Register button checks a typed key through the same Accept and stores it only if it passes.
''' </summary>
Public Class FrmRegistrationForm

    Private Const RegKey As String = "HKEY_CURRENT_USER\Software\VendorSoft\YourSchoolApp"

    'Reads the copy's registration; the first run stores the demo's start date.
    Public Sub _Load()
        Dim demoStart As Object = My.Computer.Registry.GetValue(RegKey, "DemoStart", Nothing)
        If demoStart Is Nothing Then
            demoStart = Now.ToString("s")
            My.Computer.Registry.SetValue(RegKey, "DemoStart", demoStart)
        End If
        ' Set before Accept because Accept only ever sets it to 0, so a stored key that fails
        ' leaves the copy unregistered.
        AppStatus = 1
        Accept(My.Computer.Registry.GetValue(RegKey, "LicenceKey", ""))
        ' A registered copy is never over; otherwise the demo ends 30 days after the stored start.
        IsDemoOver = AppStatus <> 0 AndAlso Now > Date.Parse(demoStart).AddDays(30)
    End Sub

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        If txtLicenceKey.Text = "" Then
            lblMessage.Text = "Please enter the licence key"
        ElseIf Not Accept(txtLicenceKey.Text) Then
            lblMessage.Text = "Invalid licence key"
        Else
            My.Computer.Registry.SetValue(RegKey, "LicenceKey", txtLicenceKey.Text)
            IsDemoOver = False
            Close()
        End If
    End Sub

    'A key reads LicNo-SoftType-Check; only a key that passes registers the copy.
    Private Function Accept(ByVal key As String) As Boolean
        Dim part() As String = key.Split("-"c), n(2) As Integer
        If part.Length <> 3 Then Return False
        For i As Integer = 0 To 2
            If Not Integer.TryParse(part(i), n(i)) Then Return False
        Next
        If n(2) <> CheckOf(n(0), n(1)) Then Return False
        AppStatus = 0
        LicNo = n(0)
        SoftType = n(1)
        Return True
    End Function

    Private Function CheckOf(ByVal lic As Integer, ByVal soft As Integer) As Integer
        ' CLng keeps the products from overflowing Integer; for non-negative inputs the check lies
        ' between 0 and 99990.
        Return CInt((CLng(lic) * 7919 + CLng(soft) * 104729 + 12345) Mod 99991)
    End Function
End Class
