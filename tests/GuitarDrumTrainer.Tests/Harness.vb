Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main form as Main builds it: made, shown (Load starts the audio stand-in), and its
''' messages pumped while a test waits. The stand-in's device lines on standard error are kept.
''' </summary>
Public MustInherit Class Harness
    Implements IDisposable

    Protected ReadOnly Device As New StringWriter
    Protected ReadOnly f As Guitar_Drum_Trainer_2

    Protected Sub New()
        Console.SetError(Device)
        f = New Guitar_Drum_Trainer_2()
        f.Show()
        Pump(50)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not f.IsDisposed Then f.Close()
        Console.SetError(New StreamWriter(Console.OpenStandardError()) With {.AutoFlush = True})
    End Sub

    Protected Shared Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While Now < until
    End Sub

    Protected Shared Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim until As Date = Now.AddMilliseconds(ms)
        Do Until condition() OrElse Now > until
            Pump(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Runs the action on the modal window of that type (a dialog or a message box) once it shows.
    ''' </summary>
    Protected Shared Function WhenModal(ByVal typeName As String, ByVal action As Action(Of Form)) As IDisposable
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim m As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Modal And o.GetType().Name = typeName)
                               If m Is Nothing Then Exit Sub
                               t.Dispose()
                               action(m)
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Opens a file the way a person does: btnOpen, then Open in the file dialog. Returns the text
    ''' of a message box that came up, or Nothing.
    ''' </summary>
    Protected Function OpenFile(ByVal path As String) As String
        Dim message As String = Nothing
        f.dlgOpen.FileName = path
        WhenModal("DialogForm", Sub(dlg) dlg.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick())
        Using WhenModal("MessageBoxForm", Sub(box)
                                              message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                              box.Close()
                                          End Sub)
            f.btnOpen.PerformClick()
        End Using
        Return message
    End Function

    Protected Sub OpenAndPlay(ByVal path As String)
        OpenFile(path)
        f.btnPlay.PerformClick()
        WaitFor(Function() f.Label1.Text.Contains("Elapsed"))
    End Sub

    ''' <summary>
    ''' The playing position in bytes, as Label1 shows it on the timer's next tick.
    ''' </summary>
    Protected Function Position() As Long
        f.Label1.Text = ""
        WaitFor(Function() f.Label1.Text.Contains("Samples"))
        Dim line As String = f.Label1.Text.Split(ControlChars.Lf).First(Function(l) l.StartsWith("Samples: "))
        Return Long.Parse(line.Substring(9).Trim(), Globalization.NumberStyles.AllowThousands)
    End Function

    ''' <summary>
    ''' Moves a bar as the user does: its value, then its Scroll event.
    ''' </summary>
    Protected Shared Sub UserScroll(ByVal bar As Infragistics.Win.UltraWinScrollBar.UltraScrollBar, ByVal value As Integer)
        Dim old As Integer = bar.Value
        bar.Value = value
        GetType(Infragistics.Win.UltraWinScrollBar.UltraScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, old, value)})
    End Sub

    Protected Shared Sub ClickLabel(ByVal label As Label)
        GetType(Label).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A stereo 16-bit WAV file of a 440 Hz tone, made in the temp folder.
    ''' </summary>
    Protected Shared Function MakeWav(ByVal seconds As Double, Optional ByVal rate As Integer = 44100) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "gdt-" & seconds & "s-" & rate & ".wav")
        Dim frames As Integer = CInt(seconds * rate)
        Using w As New BinaryWriter(File.Create(path))
            w.Write("RIFF".ToCharArray()) : w.Write(36 + frames * 4) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(2)) : w.Write(rate) : w.Write(rate * 4) : w.Write(CShort(4)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(frames * 4)
            For i As Integer = 0 To frames - 1
                Dim s As Short = CShort(12000 * Math.Sin(2 * Math.PI * 440 * i / rate))
                w.Write(s) : w.Write(s)
            Next
        End Using
        Return path
    End Function

    Protected Shared Function Fixture(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fixtures", name)
    End Function
End Class
