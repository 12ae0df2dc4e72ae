Imports System.IO
Imports System.Reflection

' The main window's jobs, each tried from the program's own start as a user would.
Public Class MainWindowTests

    ''' <summary>
    ''' A dashless GUID prefix gives each call a fresh temp path; no file is created.
    ''' </summary>
    Private Shared Function NewPath(name As String) As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & name)
    End Function

    <Fact>
    Public Sub OpensUnregisteredWithItsButtons()
        Using program As New RunningProgram()
            Dim main = program.Main
            Assert.Equal("ZipObb (Unregistered)", program.OnUi(Function() main.Text))
            ' Only visible buttons are kept, so this fails if any of the three is hidden or if
            ' their order or captions differ; the Quit button reads Exit.
            Assert.Equal({"Convert", "Browse", "Exit"}, program.OnUi(Function() {main.Convert, main.Browse, main.Quit}.Where(Function(b) b.Visible).Select(Function(b) b.Text).ToArray()))
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Using program As New RunningProgram()
            program.Click(program.Main.Quit)
            ' Ends waits up to ten seconds for the program's UI thread to finish, so true means
            ' Exit ended its message loop.
            Assert.True(program.Ends())
        End Using
    End Sub

    <Fact>
    Public Sub BrowsePutsTheConfirmedFileInTheFileBox()
        Dim source = NewPath(".obb")
        File.WriteAllText(source, "obb")
        Using program As New RunningProgram()
            program.Click(program.Main.Browse)
            ' The last argument is one-based, so 1 picks the first filter, OBB; the call also
            ' returns every filter the dialog offered, in order.
            Dim types = program.AnswerFileDialog("Select Zip/OBB File", source, 1)
            Assert.Equal({"OBB Files(*.obb)", "Zip Files(*.zip)", "Rar Archives Files(*.rar)", "7z Archives Files(*.7z)"}, types)
            Assert.Equal(source, program.OnUi(Function() program.Main.FilenameBox.Text))
        End Using
    End Sub

    <Fact>
    Public Sub DroppedFilesLeaveTheLastFullPathInTheFileBox()
        Using program As New RunningProgram()
            Dim main = program.Main
            Dim files As New DataObject(DataFormats.FileDrop, New String() {"first.zip", "second.obb"})
            ' Builds DragEventArgs by hand and calls Control's protected OnDragEnter or OnDragDrop
            ' through reflection, raising the form's own drag handlers without a real drag; the
            ' returned Effect is what the handler chose.
            Dim drag = Function(handler As String, data As DataObject)
                           Dim e As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
                           GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, New Object() {e})
                           Return e.Effect
                       End Function
            ' Plain text must be refused with None, while a file-drop list is accepted with All.
            Assert.Equal(DragDropEffects.None, program.OnUi(Function() drag("OnDragEnter", New DataObject(DataFormats.Text, "text"))))
            Assert.Equal(DragDropEffects.All, program.OnUi(Function() drag("OnDragEnter", files)))
            program.OnUi(Function() drag("OnDragDrop", files))
            ' Both names are relative; the box keeps only the last one, made full against the
            ' current directory.
            Assert.Equal(Path.GetFullPath("second.obb"), program.OnUi(Function() main.FilenameBox.Text))
        End Using
    End Sub

    <Fact>
    Public Sub BrowseDestinationSetsTheBoxAndTheFormat()
        Dim destination = NewPath(".zip")
        Using program As New RunningProgram()
            Dim main = program.Main
            program.Click(main.Browse2)
            ' Filter 2 is the Zip type, and the format box must then read .zip beside the chosen
            ' path.
            program.AnswerFileDialog("Select Destination", destination, 2)
            Assert.Equal({destination, ".zip"}, program.OnUi(Function() {main.DestinationBox.Text, main.FormatType.Text}))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertRefusesEmptyBoxesAndStartsNothing()
        Using program As New RunningProgram()
            Dim main = program.Main
            program.OnUi(Sub() main.DestinationBox.Text = NewPath(".zip"))
            program.Click(main.Convert)
            ' Each refusal is a message box that Answer reads and closes with OK before the next
            ' step.
            Assert.Equal("No Zip/OBB is Selected", program.Answer())
            program.OnUi(Sub()
                             main.FilenameBox.Text = NewPath(".obb")
                             main.DestinationBox.Text = ""
                         End Sub)
            program.Click(main.Convert)
            Assert.Equal("Select destination first.", program.Answer())
            ' The timer still off shows that neither refusal started a conversion.
            Assert.False(program.OnUi(Function() main.Timer1.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub ConvertCopiesTheFileAtOneHundredAndResets()
        Dim source = NewPath(".obb")
        Dim destination = NewPath(".zip")
        ' The bytes are arbitrary; the copy must match them exactly.
        File.WriteAllBytes(source, New Byte() {80, 75, 3, 4, 0, 255})
        Using program As New RunningProgram()
            Dim main = program.Main
            program.OnUi(Sub() main.FilenameBox.Text = source)
            program.Click(main.Browse2)
            program.AnswerFileDialog("Select Destination", destination, 2)
            program.Click(main.Convert)
            Assert.Equal("Your File is being Converted into a .zip File", program.Answer())
            ' Waits until the bar reaches 3 mid-conversion: the label must mirror the bar, and no
            ' output may exist yet, since the copy is written only when progress completes.
            RunningProgram.WaitUntil(Function() program.OnUi(Function() main.ProgressBar1.Value >= 3))
            Assert.True(program.OnUi(Function() main.Percentage.Text = CStr(main.ProgressBar1.Value)))
            Assert.False(File.Exists(destination))
            Assert.Equal("Convert Complete", program.Answer())
            Assert.Equal(File.ReadAllBytes(source), File.ReadAllBytes(destination))
            ' Bar, label and timer are all back to their idle state.
            Assert.Equal({"0", "0", "False"}, program.OnUi(Function() {CStr(main.ProgressBar1.Value), main.Percentage.Text, CStr(main.Timer1.Enabled)}))
            ' With the source deleted, the first box is the usual start message and is dismissed
            ' unread; the second must report the failure, after which the same reset holds.
            File.Delete(source)
            program.Click(main.Convert)
            program.Answer()
            Assert.StartsWith("Convert failed", program.Answer())
            Assert.Equal({"0", "0", "False"}, program.OnUi(Function() {CStr(main.ProgressBar1.Value), main.Percentage.Text, CStr(main.Timer1.Enabled)}))
        End Using
    End Sub

    <Fact>
    Public Sub CancelStopsTheConversionAndWritesNothing()
        Dim source = NewPath(".obb")
        Dim destination = NewPath(".zip")
        File.WriteAllText(source, "obb")
        Using program As New RunningProgram()
            Dim main = program.Main
            program.OnUi(Sub()
                             main.FilenameBox.Text = source
                             main.DestinationBox.Text = destination
                         End Sub)
            program.Click(main.Convert)
            program.Answer()
            ' Cancel is pressed while the conversion runs, right after the start message is
            ' closed.
            program.Click(main.Cancel)
            Assert.Equal("Converting cancelled.", program.Answer())
            ' The half-second pause lets any queued timer tick fire before the reset is checked.
            Threading.Thread.Sleep(500)
            Assert.Equal({"0", "0", "False"}, program.OnUi(Function() {CStr(main.ProgressBar1.Value), main.Percentage.Text, CStr(main.Timer1.Enabled)}))
            Assert.False(File.Exists(destination))
        End Using
    End Sub
End Class
