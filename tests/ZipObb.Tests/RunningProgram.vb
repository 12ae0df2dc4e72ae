Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Starts ZipObb through its own entry point, on a thread of its own as when a user starts it, and
' answers its modal message boxes and file dialogs as a user would.
Public NotInheritable Class RunningProgram
    Implements IDisposable

    Friend ReadOnly Main As Global.ZipObb.ZipObb_Main
    Private ReadOnly UiThread As Thread

    Public Sub New()
        Dim entry = GetType(Global.ZipObb.ZipObb_Main).Assembly.EntryPoint
        UiThread = New Thread(Sub() entry.Invoke(Nothing, New Object() {New String() {}}))
        UiThread.IsBackground = True
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        Main = WaitFor(Function() Application.OpenForms.OfType(Of Global.ZipObb.ZipObb_Main)().FirstOrDefault(Function(f) f.IsHandleCreated))
    End Sub

    ' Runs on the program's own thread, after all that the user did before.
    Public Function OnUi(Of T)(f As Func(Of T)) As T
        Return CType(Main.Invoke(f), T)
    End Function

    Public Sub OnUi(action As Action)
        Main.Invoke(action)
    End Sub

    ' Waits, as a user does, until the button can be clicked; the click may open a modal box, so
    ' this does not wait for its handler to return.
    Public Sub Click(button As Button)
        WaitUntil(Function() OnUi(Function() button.CanSelect))
        Main.BeginInvoke(New Action(AddressOf button.PerformClick))
    End Sub

    ' A window of this start's thread: one that an earlier start left open is not its.
    Public Function WaitForWindow(match As Func(Of Form, Boolean)) As Form
        Return WaitFor(Function() OnUi(Function() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Main AndAlso Not f.InvokeRequired AndAlso f.Visible AndAlso match(f))))
    End Function

    ' Reads the message box that the program shows and closes it with its OK button.
    Public Function Answer() As String
        Dim box = WaitForWindow(Function(f) f.GetType().Name = "MessageBoxForm")
        Dim text = OnUi(Function()
                            box.Controls.OfType(Of Button)().First().PerformClick()
                            Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                        End Function)
        WaitUntil(Function() OnUi(Function() Not box.Visible))
        Return text
    End Function

    ' Picks the file type in the dialog with that title, types the path and confirms; returns the
    ' file types that the dialog offered.
    Public Function AnswerFileDialog(title As String, path As String, fileType As Integer) As String()
        Dim dialog = WaitForWindow(Function(f) f.Text = title)
        Dim types = OnUi(Function()
                             Dim boxes = dialog.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).ToList()
                             Dim typeBox = boxes.First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDownList)
                             typeBox.SelectedIndex = fileType - 1
                             boxes.First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                             dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                             Return typeBox.Items.Cast(Of Object)().Select(Function(i) i.ToString()).ToArray()
                         End Function)
        WaitUntil(Function() OnUi(Function() Not dialog.Visible))
        Return types
    End Function

    Public Function Ends() As Boolean
        Return UiThread.Join(10000)
    End Function

    Public Shared Function WaitFor(Of T As Class)(find As Func(Of T)) As T
        Dim found As T = Nothing
        WaitUntil(Function()
                      found = find()
                      Return found IsNot Nothing
                  End Function)
        Return found
    End Function

    Public Shared Sub WaitUntil(done As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(30)
        Do While DateTime.Now < until
            Try
                If done() Then Return
            Catch ex As InvalidOperationException
            End Try
            Thread.Sleep(50)
        Loop
        Throw New TimeoutException()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If UiThread.IsAlive Then Main.BeginInvoke(New Action(AddressOf Main.Close))
        UiThread.Join(10000)
    End Sub
End Class
