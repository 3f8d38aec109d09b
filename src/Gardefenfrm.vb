Partial Public Class Gardefenfrm
    Private Sub Gardefenfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The board ID is quoted when asking for a key, which is checked against it.
        BoardIDTextBox.Text = MotherboardID
        KeyTextBox.Clear()
        Show_Status()
    End Sub

    Private Sub Show_Status()
        If LicenseKeyIsValid Then
            StatusLabel.Text = "Licensed"
        ElseIf Remaining_Days > 0 Then
            StatusLabel.Text = "Trial version: " & Remaining_Days & " days remaining"
        Else
            StatusLabel.Text = "The trial period has ended."
        End If
    End Sub

    Private Sub RegisterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterButton.Click
        ' Only a valid key is stored, as the LicenseKey value that Get_Registry_Settings reads.
        If IsValidLicenseKey(KeyTextBox.Text, MotherboardID) Then
            LicenseKey = KeyTextBox.Text
            LicenseKeyIsValid = True
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "LicenseKey", LicenseKey)
            Show_Status()
        Else
            MsgBox("Invalid license key.", , "License")
        End If
    End Sub
End Class
