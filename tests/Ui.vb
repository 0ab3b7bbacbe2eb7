Imports System.Collections.Generic
Imports System.IO
Imports System.Linq

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real form under Xvfb as a user would. Under Mono the file dialogs and message boxes
''' are forms in Application.OpenForms; they are answered from a Windows Forms timer, which runs
''' inside their modal loops.
''' </summary>
Friend Module Ui
    ''' <summary>Each dialog answered since Start, as "type: title".</summary>
    Friend ReadOnly Answered As New List(Of String)
    Private ReadOnly pending As New Queue(Of String())
    Private WithEvents answerTimer As Timer

    ''' <summary>
    ''' Shows a new main window, as the program starts it, answering its startup Load prompt with
    ''' the given button (and file name).
    ''' </summary>
    Function Start(button As String, Optional fileName As String = Nothing) As proAmpComm
        Answered.Clear()
        pending.Clear()
        answerTimer?.Dispose()
        answerTimer = New Timer With {.Interval = 50}
        answerTimer.Start()
        Answer(button, fileName)
        Dim form As New proAmpComm()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Queues the answer to the next dialog: the file name typed into its File name box, if any,
    ''' then a click on the button with this caption.
    ''' </summary>
    Sub Answer(button As String, Optional fileName As String = Nothing)
        pending.Enqueue({button, fileName})
    End Sub

    Private Sub answerTimer_Tick(sender As Object, e As EventArgs) Handles answerTimer.Tick
        If pending.Count = 0 Then Exit Sub
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) Not TypeOf f Is proAmpComm).ToArray()
            Dim button = AllControls(dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Visible AndAlso b.Text = pending.Peek()(0))
            If button Is Nothing Then Continue For
            Dim fileName = pending.Dequeue()(1)
            If fileName IsNot Nothing Then
                AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
            End If
            Answered.Add(dialog.GetType().Name & ": " & dialog.Text)
            ' Posted, so that a dialog that this click opens runs outside this Tick and is answered too.
            dialog.BeginInvoke(New Action(AddressOf button.PerformClick))
            Exit Sub
        Next
    End Sub

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The form's control with this designer name, such as ComboGain3, late-bound.</summary>
    Function Ctl(form As Form, name As String) As Object
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Channel n as the controls show it: gain, coupling +, coupling -, low-pass and notch indices,
    ''' offset, and audio route (1 or 2 for the checked button of that row, else 0).
    ''' </summary>
    Function Settings(form As Form, n As Integer) As String
        Dim audio = If(Ctl(form, "radio1Audio" & n).Checked, 1, If(Ctl(form, "radio2Audio" & n).Checked, 2, 0))
        Return String.Join(",", Ctl(form, "ComboGain" & n).SelectedIndex, Ctl(form, "ComboPos" & n).SelectedIndex,
                           Ctl(form, "ComboNeg" & n).SelectedIndex, Ctl(form, "ComboLP" & n).SelectedIndex,
                           Ctl(form, "ComboNotch" & n).SelectedIndex, Ctl(form, "upDnOffset" & n).Value, audio)
    End Function

    ''' <summary>Sets channel n's gain, coupling +, coupling -, low-pass and notch indices and offset.</summary>
    Sub SetChannel(form As Form, n As Integer, gain As Integer, pos As Integer, neg As Integer, lowPass As Integer, notch As Integer, offset As Integer)
        Ctl(form, "ComboGain" & n).SelectedIndex = gain
        Ctl(form, "ComboPos" & n).SelectedIndex = pos
        Ctl(form, "ComboNeg" & n).SelectedIndex = neg
        Ctl(form, "ComboLP" & n).SelectedIndex = lowPass
        Ctl(form, "ComboNotch" & n).SelectedIndex = notch
        Ctl(form, "upDnOffset" & n).Value = offset
    End Sub

    ''' <summary>The path to type into COM PORT to reach the amplifier's stand-in (stubs/amplifier.sh).</summary>
    ReadOnly Property AmpPort As String = Environment.GetEnvironmentVariable("AMP_PORT")

    ''' <summary>
    ''' Runs the action and returns the frames that the amplifier's stand-in printed meanwhile,
    ''' waiting until there are as many as expected, or for one second when none is expected.
    ''' </summary>
    Function Received(action As Action, Optional expected As Integer = 1) As String()
        Dim log = Environment.GetEnvironmentVariable("AMP_LOG")
        Dim before = File.ReadAllLines(log).Length
        action()
        Dim until = DateTime.Now.AddSeconds(If(expected = 0, 1, 5))
        Do
            Dim frames = File.ReadAllLines(log).Skip(before).ToArray()
            If (expected > 0 AndAlso frames.Length >= expected) OrElse DateTime.Now > until Then Return frames
            System.Threading.Thread.Sleep(50)
        Loop
    End Function

    ''' <summary>A new .cfg path in the temporary folder, with no file there yet.</summary>
    Function TempPath() As String
        Return System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cfg")
    End Function

    ''' <summary>A new file in the temporary folder with these lines.</summary>
    Function TempFile(ParamArray lines() As String) As String
        Dim path = TempPath()
        File.WriteAllLines(path, lines)
        Return path
    End Function
End Module
