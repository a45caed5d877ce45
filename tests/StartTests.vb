''' <summary>
''' Shows Form1 with its start timer left running. It checks that the first display agrees with the
''' platform's own memory figures and that the start tick then minimizes the window to the tray and
''' starts the refresh timer.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub ShownForm1ShowsTheFreeMemoryAndGoesToTheTray()
        Dim info As New Microsoft.VisualBasic.Devices.ComputerInfo()
        Dim f = ShowForm1(keepStartTimer:=True)

        Dim shown = Regex.Match(f.InfoP.Text, "^([\d,.]+) bytes$")
        Assert.True(shown.Success, f.InfoP.Text)
        Dim bytes = CLng(Regex.Replace(shown.Groups(1).Value, "\D", ""))
        ' Free memory moves between the two reads, hence the ±20% band.
        Assert.InRange(bytes, CLng(info.AvailablePhysicalMemory * 0.8), CLng(info.AvailablePhysicalMemory * 1.2))
        Dim percent = f.ProBar1.Value
        ' ±1 allows for rounding of the percentage.
        Assert.InRange(percent, CInt(100 * bytes / info.TotalPhysicalMemory) - 1, CInt(100 * bytes / info.TotalPhysicalMemory) + 1)
        Assert.Equal("Freier physikalischer Speicher (" & percent & "%): " & f.InfoP.Text, f.TaskIcon.Text)
        ' For example, MessH at 402 and 37% gives CInt(4.02 × 37) = CInt(148.74) = 149.
        Assert.Equal(CInt(f.MessH.Width / 100 * percent), f.BarB.Width)

        ' The window manager minimizes the window a moment after the tick.
        Assert.True(PumpUntil(Function() Not f.TimerStart.Enabled AndAlso Not f.Visible))
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
        Assert.False(f.Visible)
        Assert.True(f.M_Anzeigen.Available)
        Assert.False(f.M_Minimieren.Available)
        Assert.True(f.TimerRefresh.Enabled)
        ' Clearing the text and waiting proves that the refresh timer, not the start, rewrites it.
        f.InfoP.Text = ""
        Assert.True(PumpUntil(Function() f.InfoP.Text.EndsWith(" bytes")))
    End Sub

End Class
