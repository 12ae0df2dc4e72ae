''' <summary>
''' Registers the program: the activate handler requires both text boxes to be filled, checks the
''' serial key against a fixed list of accepted keys, and on a match writes the registration to
''' application settings and restarts the application.
''' </summary>
Public Class ZipObb_Activate

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        If UsernameBox.Text = "" Then
            MsgBox("Username is Empty, you must fill the Username")
            Exit Sub
        ElseIf SerialKeyBox.Text = "" Then
            MsgBox("Serial Key is Empty, you must fill the Serial Key with the correct Serial Key")
            Exit Sub
        End If

        ' The match is exact and case-sensitive, and the username plays no part in whether a key
        ' is accepted.
        If SerialKeyBox.Text = "4KUM4UM3N74D1PR09R4MM3R" Or SerialKeyBox.Text = "B3RB4G11TU1ND4HS3K4LIII" Or SerialKeyBox.Text = "K3C3P4T4NK1L4TS3K4LIIII" Or SerialKeyBox.Text = "M4UT4UG4K1N1K4NS0FTW4R3" Or SerialKeyBox.Text = "Z1P0BBG3R4T1SG4KS1HK3P0" Then
            MsgBox("Username : " + UsernameBox.Text + "  Serial Key : " + SerialKeyBox.Text)
            MsgBox("ZipObb is Registered. Software will restarting.")

            My.Settings.IsRegistered = True
            My.Settings.Username = UsernameBox.Text
            My.Settings.SerialKey = SerialKeyBox.Text
            ' Saving before Application.Restart lets the restarted process read the stored
            ' IsRegistered flag.
            My.Settings.Save()
            My.Settings.Reload()
            Me.Close()
            Application.Restart()
        Else
            ' The form stays open so the user can correct the key and try again.
            MsgBox("Serial Key is Invalid. Fill the serial key with the correct Serial Key")
        End If
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub


End Class
