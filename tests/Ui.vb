Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: clicks, keys, and modal windows. Each test
''' starts with a fresh record of what reached espeak-ng and ends with every form closed.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    ' A recording espeak-ng first on PATH: it waits a little, then writes each text to a line.
    Private Shared ReadOnly Recorder As String = MakeRecorder()

    Private Shared Function MakeRecorder() As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "melvevel-speech-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(folder)
        Dim script As String = IO.Path.Combine(folder, "espeak-ng")
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "sleep 0.5" & vbLf & "cat >> ""$0.log""" & vbLf & "echo >> ""$0.log""" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Return script & ".log"
    End Function

    Protected Sub New()
        IO.File.Delete(Recorder)
    End Sub

    ''' <summary>The texts espeak-ng was given so far, in order.</summary>
    Protected Shared Function Spoken() As String()
        If Not IO.File.Exists(Recorder) Then Return New String() {}
        Return IO.File.ReadAllLines(Recorder)
    End Function

    Protected Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Protected Shared Sub Click(ByVal form As Form, ByVal name As String)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Find(form, name), New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Hands a key press to the focused control of form, as the message loop does.</summary>
    Protected Shared Sub Press(ByVal form As Form, ByVal key As String)
        Dim keyDown As Message = Message.Create(form.Handle, &H100, New IntPtr(CInt([Enum].Parse(GetType(Keys), key))), IntPtr.Zero)
        Dim focused As Control = If(form.ActiveControl, form)
        focused.PreProcessMessage(keyDown)
    End Sub

    Protected Shared Function OpenForms(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>
    ''' Runs action; when a new window comes up, runs onShown with it (which should close it, or
    ''' it is closed after), and returns it once action has ended.
    ''' </summary>
    Protected Shared Function WhenShown(ByVal action As Action, ByVal onShown As Action(Of Form)) As Form
        Dim before As List(Of Form) = OpenForms(Of Form)()
        Dim seen As Form = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       seen = OpenForms(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f))
                                       If seen Is Nothing Then Return
                                       timer.Stop()
                                       onShown(seen)
                                       If seen.Visible Then seen.Close()
                                   End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In OpenForms(Of Form)()
            form.Dispose()
        Next
    End Sub
End Class
