''' <summary>
''' What the tests share: settings back to their defaults, a real, shown Form1 that is closed
''' again through Form1_FormClosing, and message pumping while a condition is awaited.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Form As Form1

    Protected Sub New()
        Global.MemFree.My.Settings.Reset()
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

End Class
