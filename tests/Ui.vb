''' <summary>
''' What the tests share: settings at their defaults, a real, shown Form1 that is closed
''' again through Form1_FormClosing, and message pumping while a condition is awaited.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Form As Form1

    ''' <summary>
    ''' Each setting that the program writes back to its default. Under Mono, Reset keeps what the
    ''' last test saved. The homepage address LinkWWW, which nothing writes, stays as a start finds it.
    ''' </summary>
    Protected Sub New()
        For Each setting As Configuration.SettingsProperty In Global.MemFree.My.Settings.Properties
            If setting.Name = "LinkWWW" Then Continue For
            Global.MemFree.My.Settings(setting.Name) = ComponentModel.TypeDescriptor.GetConverter(setting.PropertyType).ConvertFromInvariantString(CStr(setting.DefaultValue))
        Next
    End Sub

    ''' <summary>
    ''' Shows a new Form1. TimerStart, which sends the window to the tray after 1.5 s, is stopped
    ''' unless the test is about it, so that the window stays as the test leaves it.
    ''' </summary>
    Protected Function ShowForm1(Optional keepStartTimer As Boolean = False) As Form1
        Form = New Form1()
        Form.Show()
        If Not keepStartTimer Then Form.TimerStart.Enabled = False
        Application.DoEvents()
        Return Form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then Form.Close()
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds; False when it still fails after timeoutMs.
    ''' </summary>
    Protected Shared Function PumpUntil(condition As Func(Of Boolean), Optional timeoutMs As Integer = 5000) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until condition()
            If watch.ElapsedMilliseconds > timeoutMs Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected or private On... method, where no public
    ''' call raises it, so that the handler the designer wires runs.
    ''' </summary>
    Protected Shared Sub Raise(target As Object, onEvent As String, args As EventArgs)
        target.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub

End Class

''' <summary>
''' Checks a modal dialog of type T from a timer once it shows, then closes it unless the check
''' did. Verify, called after the modal call returns, rethrows what the check threw.
''' </summary>
Public Class WhenShown(Of T As Form)

    Private ReadOnly Ticker As New Timer With {.Interval = 50}
    Private Failure As Exception
    Private Seen As Boolean

    Public Sub New(check As Action(Of T))
        AddHandler Ticker.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal)
                If dialog Is Nothing Then Return
                Ticker.Stop()
                Seen = True
                Try
                    check(dialog)
                Catch ex As Exception
                    Failure = ex
                End Try
                If dialog.Visible Then dialog.Close()
            End Sub
        Ticker.Start()
    End Sub

    Public Sub Verify()
        Ticker.Dispose()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
        Assert.True(Seen, GetType(T).Name & " did not show")
    End Sub

End Class
