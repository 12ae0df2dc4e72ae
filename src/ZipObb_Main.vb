Imports System.IO

Public Class ZipObb_Main

    'determine file for selected file
    Private Sub OpenFile_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFile.FileOk
        FilenameBox.Text = OpenFile.FileName
    End Sub

    'determine destination for selected file using save file dialog
    Private Sub SaveFile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFile.FileOk
        DestinationBox.Text = SaveFile.FileName
    End Sub

    'convert file using timer so that progress bar is smooth
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Cancel.Enabled = True
        If Timer1.Enabled = True Then

            'if unregistered increase by one, else increase by four
            If My.Settings.IsRegistered = False Then
                ProgressBar1.Increment(1)
                ' The copy runs when Value reaches the bar's Maximum of 100; from 0 this takes
                ' 100 ticks, about 10 seconds at the timer's default 100 ms interval.
                If ProgressBar1.Value = ProgressBar1.Maximum Then
                    Timer1.Stop()
                    ProgressBar1.Value = 0
                    Cancel.Enabled = False
                    Percentage.Text = ProgressBar1.Value
                    ' The file bytes are copied unchanged; the chosen format only names the
                    ' destination and the message.
                    Try
                        FileCopy(FilenameBox.Text, DestinationBox.Text)
                        MsgBox("Convert Complete")
                    Catch ex As Exception
                        MsgBox("Convert failed: " + ex.Message)
                    End Try
                End If
            Else
                ' 100 is a multiple of 4, so this step also lands exactly on the Maximum, after
                ' 25 ticks (about 2.5 seconds).
                ProgressBar1.Increment(4)
                If ProgressBar1.Value = ProgressBar1.Maximum Then
                    Timer1.Stop()
                    ProgressBar1.Value = 0
                    Cancel.Enabled = False
                    Percentage.Text = ProgressBar1.Value
                    Try
                        FileCopy(FilenameBox.Text, DestinationBox.Text)
                        MsgBox("Convert Complete")
                    Catch ex As Exception
                        MsgBox("Convert failed: " + ex.Message)
                    End Try
                End If
            End If
        End If
        Percentage.Text = ProgressBar1.Value
    End Sub

    'load registration status and set the form title accordingly
    Private Sub ZipObb_Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If My.Settings.IsRegistered = False Then
            Me.Text = "ZipObb (Unregistered)"
        Else
            Me.Text = "ZipObb (Registered)"
        End If
    End Sub

    'enable drag for files
    Private Sub ZipObb_Main_DragEnter(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.DragEventArgs) _
           Handles Me.DragEnter

        'Only run the code if they pass an filedrop object
        If e.Data.GetDataPresent(DataFormats.FileDrop, False) = True Then
            'Set the effect to "all" so the cursor will change to a drop icon
            e.Effect = DragDropEffects.All
        End If
    End Sub

    'drop file
    Private Sub ZipObb_Main_DragDrop(ByVal sender As Object, _
           ByVal e As System.Windows.Forms.DragEventArgs) _
           Handles Me.DragDrop

        Dim FileList() As String
        Dim cFile As String
        FileList = e.Data.GetData(DataFormats.FileDrop)
        ' When several files are dropped, only the last one stays in the box.
        For Each cFile In FileList
            FilenameBox.Text = GetFullPath(cFile)
        Next
    End Sub

    Public Function GetFullPath(ByVal path As String) As String
        ' A relative path resolves against the current directory.
        Return System.IO.Path.GetFullPath(path)
    End Function

    'start converting
    Private Sub Convert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Convert.Click
        If FilenameBox.Text = "" Then
            MsgBox("No Zip/OBB is Selected")
        ElseIf DestinationBox.Text = "" Then
            MsgBox("Select destination first.")
        Else
            ' MsgBox with only an OK button returns MsgBoxResult.Ok (1), which converts to True,
            ' so the timer always starts here.
            If MsgBox("Your File is being Converted into a " + FormatType.Text + " File") Then
                Timer1.Enabled = True
            End If
        End If
    End Sub

    Private Sub Quit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Quit.Click
        Me.Close()
    End Sub

    'if unregistered, show activation form
    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        If My.Settings.IsRegistered = True Then
            MsgBox("This software already activate.")
        Else
            ZipObb_Activate.Show()
        End If
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        ZipObb_About.Show()
    End Sub

    'stop converting if user clicks cancel
    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Stop the timer before resetting, so no further tick can advance the bar or start a copy.
        Timer1.Stop()
        ProgressBar1.Value = 0
        Cancel.Enabled = False
        Percentage.Text = ProgressBar1.Value
        MsgBox("Converting cancelled.")
    End Sub

    'save file dialog
    Private Sub Browse2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse2.Click
        SaveFile.Title = "Select Destination"
        SaveFile.Filter = "OBB Files(*.obb)|*.obb|Zip Files(*.zip)|*.zip|Rar Archives Files(*.rar)|*.rar|7z Archives Files(*.7z)|*.7z"
        If SaveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' FilterIndex is 1-based and follows the order of the Filter above, so keep both lists
            ' in the same order.
            FormatType.Text = SaveFile.FilterIndex
            If FormatType.Text = "1" Then
                FormatType.Text = ".obb"
            ElseIf FormatType.Text = "2" Then
                FormatType.Text = ".zip"
            ElseIf FormatType.Text = "3" Then
                FormatType.Text = ".rar"
            ElseIf FormatType.Text = "4" Then
                FormatType.Text = ".7z"
            End If
        End If
    End Sub

    'open file dialog
    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        OpenFile.Title = "Select Zip/OBB File"
        OpenFile.Filter = "OBB Files(*.obb)|*.obb|Zip Files(*.zip)|*.zip|Rar Archives Files(*.rar)|*.rar|7z Archives Files(*.7z)|*.7z"
        ' Clear the designer's default name so the dialog opens with an empty name field.
        OpenFile.FileName = ""
        ' The result is ignored because FileOk fills the box only when the user confirms.
        OpenFile.ShowDialog()
    End Sub
End Class
