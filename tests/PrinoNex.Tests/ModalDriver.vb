<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal windows from a test: each step waits, on a WinForms timer of the
''' test's thread, for an open form that fits and then acts on it, as a user would.
''' </summary>
Public Class ModalDriver
    Implements IDisposable

    Private ReadOnly steps As New Queue(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private WithEvents tmr As New Timer With {.Interval = 50}

    ''' <summary>Form type names, in the order the steps met them.</summary>
    Public ReadOnly Seen As New List(Of String)

    Public Function OnForm(Of T As Form)(ByVal act As Action(Of T)) As ModalDriver
        steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) TypeOf f Is T, Sub(f) act(CType(f, T))))
        tmr.Start()
        Return Me
    End Function

    ''' <summary>Closes the next message box (Mono's MessageBox is a form of its own).</summary>
    Public Function OnMessageBox() As ModalDriver
        steps.Enqueue(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) f.GetType.Name.Contains("MessageBox"), Sub(f) f.Close()))
        tmr.Start()
        Return Me
    End Function

    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
        If steps.Count = 0 Then
            tmr.Stop()
            Exit Sub
        End If
        Dim stp = steps.Peek()
        Dim frm As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso stp.Key(f))
        If frm Is Nothing Then Exit Sub
        steps.Dequeue()
        Seen.Add(frm.GetType.Name)
        ' Mono does not tick a timer again while its Tick runs: the step runs after this one, so a
        ' window it opens can be driven by the next step.
        frm.BeginInvoke(stp.Value, frm)
    End Sub

    ''' <summary>Runs the message loop until the condition holds or the time is out.</summary>
    Public Shared Function PumpUntil(ByVal condition As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 20000) As Boolean
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While Not condition()
            If sw.ElapsedMilliseconds > timeoutMs Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>Clicks any control as the mouse would (a Label has no PerformClick).</summary>
    Public Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Stops driving; ProgramTest closes the windows left open after the test.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Stop()
        tmr.Dispose()
    End Sub

End Class
