''' <summary>
''' Checks the trial licence. The first start writes today's install date under the program's
''' registry key and grants 30 days, and the License dialog shows that status with the board ID.
''' Registering a key is refused and changes nothing. Remaining days follow from the stored install
''' date, so seeding that date and restarting with Keep:=True moves the count, down past zero once
''' the trial is over.
''' </summary>
Public Class LicenseTests
    Private Const Key = "HKEY_CURRENT_USER\Software\Gardefen"

    <Fact>
    Public Sub First_start_records_the_install_date_and_opens_in_trial()
        Start()

        ' Only the date part is compared, so the time of day in the stored value does not matter.
        Assert.Equal(Now.Date, CDate(Microsoft.Win32.Registry.GetValue(Key, "Demo210InstallDate", Nothing)).Date)
        Assert.False(Global.Gardefen.UNITS.LicenseKeyIsValid)
        Assert.Equal(30L, Global.Gardefen.UNITS.Remaining_Days)
    End Sub

    <Fact>
    Public Sub The_License_dialog_shows_the_trial_and_refuses_keys_it_cannot_check()
        Start()
        Dim Status As String = Nothing, Board As String = Nothing, StatusAfter As String = Nothing

        Dim Messages = Answering(Sub() Main.LicenseToolStripMenuItem.PerformClick(),
                                 Sub(Dialog)
                                     Dim License = CType(Dialog, Global.Gardefen.Gardefenfrm)
                                     Status = License.StatusLabel.Text
                                     Board = License.BoardIDTextBox.Text
                                     ' Register is pressed once with an empty key and once with a
                                     ' typed one. Each press brings a message captioned License,
                                     ' and neither changes the status or writes a LicenseKey
                                     ' value.
                                     License.RegisterButton.PerformClick()
                                     License.KeyTextBox.Text = "ABCD-1234-EFGH-5678"
                                     License.RegisterButton.PerformClick()
                                     StatusAfter = License.StatusLabel.Text
                                     License.CloseButton.PerformClick()
                                 End Sub)

        Assert.Equal("Trial version: 30 days remaining", Status)
        Assert.Equal(Global.Gardefen.UNITS.MotherboardID, Board)
        Assert.Equal({"License", "License"}, Messages)
        Assert.Equal(Status, StatusAfter)
        Assert.Null(Microsoft.Win32.Registry.GetValue(Key, "LicenseKey", Nothing))
    End Sub

    <Fact>
    Public Sub Remaining_days_count_down_from_the_install_date_to_the_end_of_the_trial()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("Software\Gardefen", False)
        ' Ten days before now leaves 30 − 10 = 20. Keep:=True stops Start from deleting the seeded
        ' date.
        Microsoft.Win32.Registry.SetValue(Key, "Demo210InstallDate", Now.AddDays(-10))
        Start(Keep:=True)
        Assert.Equal(20L, Global.Gardefen.UNITS.Remaining_Days)

        ' 31 days back is one day past the trial, so the count reads −1 and the dialog reports the
        ' end.
        Microsoft.Win32.Registry.SetValue(Key, "Demo210InstallDate", Now.AddDays(-31))
        Start(Keep:=True)
        Assert.Equal(-1L, Global.Gardefen.UNITS.Remaining_Days)
        Dim Status As String = Nothing
        Answering(Sub() Main.LicenseToolStripMenuItem.PerformClick(),
                  Sub(Dialog)
                      Status = CType(Dialog, Global.Gardefen.Gardefenfrm).StatusLabel.Text
                      CType(Dialog, Global.Gardefen.Gardefenfrm).CloseButton.PerformClick()
                  End Sub)
        Assert.Equal("The trial period has ended.", Status)
    End Sub
End Class
