''' <summary>
''' Main form that, on load, calls FrmRegistrationForm._Load and then reads AppStatus and
''' IsDemoOver: a nonzero status shows the registration dialog, then the form labels itself a
''' registered or demo copy and can flag an expired demo.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FrmRegistrationForm._Load()
        'If registration status <> 0 , meaning Software Not registered than open Registration form
        If AppStatus <> 0 Then FrmRegistrationForm.ShowDialog()
        ' When IsDemoOver is True the form shows Demo Copy even if AppStatus is 0.
        If AppStatus = 0 And IsDemoOver = False Then
            lblDemo.Text = "Registered Copy"
            ' Appends to lblDetail's existing text instead of replacing it.
            lblDetail.Text &= "Lic No : " & LicNo.ToString & vbCrLf
            lblDetail.Text &= "Software Type : " & SoftType.ToString & vbCrLf
        Else
            lblDemo.Text = "Demo Copy"
        End If
        If IsDemoOver Then lblDemoOver.Visible = True
    End Sub

    Private Sub lblGarrenor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblGarrenor.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendorsoft.example")
    End Sub
End Class
