' The activation and About windows, opened from the main window as a user does, always from the
' unregistered side.
Public Class OtherWindowTests

    <Fact>
    Public Sub ActivateOpensTheActivationWindow()
        Using program As New RunningProgram()
            program.Click(program.Main.ActivateButton)
            ' WaitForWindow skips the main form and windows of other threads, so only an
            ' activation form opened by this click matches.
            Dim activate = program.WaitForWindow(Function(f) TypeOf f Is Global.ZipObb.ZipObb_Activate)
            Assert.Equal("Activate", program.OnUi(Function() activate.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ActivationRefusesMissingOrUnknownEntriesAndCloses()
        Using program As New RunningProgram()
            program.Click(program.Main.ActivateButton)
            Dim activate = CType(program.WaitForWindow(Function(f) TypeOf f Is Global.ZipObb.ZipObb_Activate), Global.ZipObb.ZipObb_Activate)
            ' Each tuple pairs a username and serial key with the exact message expected for them.
            Dim tries = {({"", "ABC"}, "Username is Empty, you must fill the Username"),
                         ({"user", ""}, "Serial Key is Empty, you must fill the Serial Key with the correct Serial Key"),
                         ({"user", "ABC"}, "Serial Key is Invalid. Fill the serial key with the correct Serial Key")}
            For Each entry In tries
                program.OnUi(Sub()
                                 activate.UsernameBox.Text = entry.Item1(0)
                                 activate.SerialKeyBox.Text = entry.Item1(1)
                             End Sub)
                ' Each try is dismissed through Answer before the next entries are typed, since
                ' the box is modal.
                program.Click(activate.ActivateButton)
                Assert.Equal(entry.Item2, program.Answer())
                ' No refused entry may mark the program registered or store a username in the
                ' settings.
                Assert.False(Global.ZipObb.My.Settings.IsRegistered)
                Assert.Equal("", Global.ZipObb.My.Settings.Username)
            Next
            program.Click(activate.CloseButton)
            ' Closing disposes the form, which the wait polls for until it is true.
            RunningProgram.WaitUntil(Function() program.OnUi(Function() activate.IsDisposed))
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersionAndCloses()
        Using program As New RunningProgram()
            program.Click(program.Main.AboutButton)
            Dim about = CType(program.WaitForWindow(Function(f) TypeOf f Is Global.ZipObb.ZipObb_About), Global.ZipObb.ZipObb_About)
            ' The labels must show the program name and a fixed version string.
            Assert.Equal({"ZipObb", "Version : 1.0.3"}, program.OnUi(Function() {about.Label1.Text, about.Label2.Text}))
            program.Click(about.CloseButton)
            RunningProgram.WaitUntil(Function() program.OnUi(Function() about.IsDisposed))
        End Using
    End Sub
End Class
