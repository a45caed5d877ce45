''' <summary>
''' One test for each job of Form1's menu, driven as a user drives it, then the rules they rest on.
''' </summary>
Public Class Form1Tests
    Inherits FormTest

    ''' <summary>
    ''' Returns the same settings object the program reads and writes, so each assertion on it
    ''' checks what a menu click stored.
    ''' </summary>
    Private Shared ReadOnly Property Settings As Global.MemFree.My.MySettings
        Get
            Return Global.MemFree.My.Settings
        End Get
    End Property

    <Fact>
    Public Sub LanguageItemsSwitchTheTexts()
        Dim f = ShowForm1()
        ' The English item stores 2 in Sprache and rewrites the labels and menu texts at once. The
        ' tray text changes only on a refresh tick.
        f.M_Englisch.PerformClick()
        Assert.Equal(2, Settings.Sprache)
        Assert.Equal("Free Physical Memory:", f.BezP.Text)
        Assert.Equal("&Exit", f.M_Schließen.Text)
        Assert.Equal("View &Processes", f.M_Prozess.Text)
        Assert.True(f.M_Englisch.Checked)
        Assert.False(f.M_Deutsch.Checked)
        ' ShowForm1 stops TimerStart, and TimerRefresh only runs after that timer's tick (as
        ' StartTests checks), so the refresh timer is switched on here to get a tick.
        f.TimerRefresh.Enabled = True
        Assert.True(PumpUntil(Function() f.TaskIcon.Text.StartsWith("Free Physical Memory (")))
        ' The byte count may carry commas or dots, depending on the culture's group separator.
        Assert.Matches("^Free Physical Memory \(\d+%\): [\d,.]+ bytes$", f.TaskIcon.Text)

        f.M_Deutsch.PerformClick()
        Assert.Equal(1, Settings.Sprache)
        Assert.Equal("Freier physikalischer Speicher:", f.BezP.Text)
        Assert.Equal("&Beenden", f.M_Schließen.Text)
        Assert.True(f.M_Deutsch.Checked)
        Assert.False(f.M_Englisch.Checked)
    End Sub

    <Fact>
    Public Sub ColourItemsSetTheColourOfTheBar()
        Dim f = ShowForm1()
        ' The three arrays run in parallel: index i is the item whose setting value is i + 1. For
        ' example, i = 0 clicks the first item, expects SymbolFarbe 1, a bar of ARGB 62,150,234
        ' and a white label.
        Dim items = {f.M_Blau, f.M_Grun, f.M_Gelb, f.M_Weis, f.M_Redd, f.M_Oran, f.M_Viol}
        Dim bars = {Color.FromArgb(62, 150, 234), Color.FromArgb(0, 215, 0), Color.FromArgb(255, 255, 127), Color.FromArgb(255, 255, 255), Color.FromArgb(255, 0, 0), Color.FromArgb(249, 132, 65), Color.FromArgb(142, 18, 196)}
        Dim labels = {Color.White, Color.Black, Color.Black, Color.Black, Color.White, Color.White, Color.White}
        For i = 0 To 6
            items(i).PerformClick()
            Assert.Equal(i + 1, Settings.SymbolFarbe)
            ' Single fails unless exactly one item is checked, so a click must also uncheck the
            ' other six.
            Assert.Same(items(i), items.Single(Function(item) item.Checked))
            ' Colours are compared through ToArgb because Color equality also compares names, and
            ' a named Color.White is not Equal to FromArgb(255, 255, 255).
            Assert.Equal(bars(i).ToArgb(), f.BarB.BackColor.ToArgb())
            Assert.Equal(labels(i).ToArgb(), f.BarBLabel.ForeColor.ToArgb())
        Next
    End Sub

    <Fact>
    Public Sub RangeItemAndDoubleClicksSwitchTheRange()
        Dim f = ShowForm1()
        f.M_Halb.PerformClick()
        Assert.True(Settings.Messung)
        ' With Messung set, MessB takes half of ProBar1's width by integer division. For example,
        ' 402 gives 201.
        Assert.Equal(f.ProBar1.Width \ 2, f.MessB.Width)
        Assert.True(f.M_Halb.Checked)
        Assert.False(f.M_Voll.Checked)

        ' Each double-click on MessB or MessH flips the range, so the full range comes first and
        ' then the half range again.
        Raise(f.MessB, "OnDoubleClick", EventArgs.Empty)
        Assert.False(Settings.Messung)
        Assert.Equal(f.ProBar1.Width, f.MessB.Width)
        Assert.True(f.M_Voll.Checked)

        Raise(f.MessH, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Settings.Messung)
        Assert.Equal(f.ProBar1.Width \ 2, f.MessB.Width)
    End Sub

    <Fact>
    Public Sub RefreshItemsSetTheInterval()
        Dim f = ShowForm1()
        Dim items = {f.M_Refresh05, f.M_Refresh10, f.M_Refresh20}
        ' The intervals are in milliseconds. Both the setting, spelled Refesh, and the timer
        ' itself must take the same value.
        Dim intervals = {500, 1000, 2000}
        For i = 0 To 2
            items(i).PerformClick()
            Assert.Equal(intervals(i), Settings.Refesh)
            Assert.Equal(intervals(i), f.TimerRefresh.Interval)
            Assert.Same(items(i), items.Single(Function(item) item.Checked))
        Next
    End Sub

    <Fact>
    Public Sub WindowHidesAndShowsAgain()
        Dim f = ShowForm1()
        ' Minimieren hides the window instead of leaving it on the taskbar. The menu then offers
        ' Anzeigen in place of Minimieren and disables the process item until the window is back.
        f.M_Minimieren.PerformClick()
        Assert.False(f.Visible)
        Assert.True(f.M_Anzeigen.Available)
        Assert.False(f.M_Minimieren.Available)
        Assert.False(f.M_Prozess.Enabled)

        f.M_Anzeigen.PerformClick()
        Assert.True(f.Visible)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        Assert.True(f.M_Minimieren.Available)
        Assert.False(f.M_Anzeigen.Available)
        Assert.True(f.M_Prozess.Enabled)

        ' Minimizing through WindowState, without the menu, also hides the window. This happens in
        ' a later message, hence the pumping.
        f.WindowState = FormWindowState.Minimized
        Assert.True(PumpUntil(Function() Not f.Visible))
        Assert.True(f.M_Anzeigen.Available)
        Assert.False(f.M_Prozess.Enabled)

        ' Under Mono, showing a minimized window raises Resize first, so that Visible reads False
        ' even though the window manager restores the window.
        Raise(f.TaskIcon, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        ' The wait is on WindowState, not Visible, for the reason given in the comment above.
        Assert.True(PumpUntil(Function() f.WindowState = FormWindowState.Normal))
        Assert.True(f.M_Minimieren.Available)
        Assert.True(f.M_Prozess.Enabled)
    End Sub

    <Fact>
    Public Sub InfoShowsTheVersion()
        Dim f = ShowForm1()
        ' Info reads the entry assembly, which is MemFree.exe when it runs and the runner here.
        GetType(ApplicationServices.ApplicationBase).GetField("m_AssemblyInfo", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Global.MemFree.My.Application, New ApplicationServices.AssemblyInfo(GetType(Form1).Assembly))
        ' The checker is armed before the click because ShowDialog blocks. The check runs from its
        ' timer inside the dialog's modal loop.
        Dim check As New WhenShown(Of Form9)(Sub(info) Assert.Equal("Version 1.8.0.0", info.BEZ2.Text))
        f.M_Info.PerformClick()
        check.Verify()
    End Sub

    <Fact>
    Public Sub NoteShowsTheDonationTextAndCopiesIt()
        Dim f = ShowForm1()
        Dim check As New WhenShown(Of Form91)(
            Sub(note)
                ' Spenden is RTF, so a throwaway RichTextBox turns it into the plain text the note
                ' should show.
                Using plain As New RichTextBox With {.Rtf = Global.MemFree.My.Resources.Spenden}
                    Assert.Equal(plain.Text, note.RichBox1.Text)
                End Using
                ' Selects the first seven characters and ends with a mouse-up, as a user's drag
                ' would, before Copy.
                note.RichBox1.Select(0, 7)
                Raise(note.RichBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                note.But_Copy.PerformClick()
                Assert.Equal(note.RichBox1.Text.Substring(0, 7), Clipboard.GetText())
                ' With nothing selected, Copy puts the whole text on the clipboard.
                note.RichBox1.Select(0, 0)
                note.But_Copy.PerformClick()
                Assert.Equal(note.RichBox1.Text, Clipboard.GetText())
                note.But_OK.PerformClick()
                Assert.False(note.Visible)
            End Sub)
        f.M_Hinweis.PerformClick()
        check.Verify()
    End Sub

    <Fact>
    Public Sub FreewareItemShowsThePicture()
        Dim f = ShowForm1()
        Dim check As New WhenShown(Of Werbung)(
            Sub(ad)
                ' The picture box must show an image at exactly that image's size.
                Assert.NotNull(ad.PopupPic.Image)
                Assert.Equal(ad.PopupPic.Image.Size, ad.PopupPic.Size)
            End Sub)
        f.M_Werbung.PerformClick()
        check.Verify()
    End Sub

    <Fact>
    Public Sub HomepageThatCannotOpenNamesTheAddressAlsoAfterARestart()
        Dim f = ShowForm1()
        ' Opening the homepage fails here, so a message box shows. It is caught as a plain Form
        ' and must quote the address.
        Dim takeHomepage = Sub()
                               Dim check As New WhenShown(Of Form)(
                                   Sub(box)
                                       ' Mono's message box keeps its text in this field.
                                       Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                       Assert.Contains("""https://www.example.com/""", CStr(text))
                                   End Sub)
                               f.M_Homepage.PerformClick()
                               check.Verify()
                           End Sub
        ' The second call runs after Beenden has saved the settings and Reload has read them back.
        ' FormTest never resets LinkWWW, so the address must survive that round trip.
        takeHomepage()
        ' "Beenden" saves the settings, and the next start reads them back.
        f.M_Schließen.PerformClick()
        Settings.Reload()
        f = ShowForm1()
        takeHomepage()
    End Sub

    <Fact>
    Public Sub ExitSavesThePositionOfANormalWindowOnly()
        Dim f = ShowForm1()
        ' DoEvents lets the window manager apply the move. Left and Top are then read back because
        ' the manager may shift the window, and the saved values must match what it applied.
        f.Location = New Point(150, 160)
        Application.DoEvents()
        Dim left = f.Left, top = f.Top
        f.M_Schließen.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.False(f.TaskIcon.Visible)
        Settings.Reload()
        Assert.Equal(150, left)
        Assert.Equal(left, Settings.FormLeft)
        Assert.Equal(top, Settings.FormTop)

        ' A minimized window's position (300, 310) must not be saved. The settings still hold the
        ' first window's values.
        f = ShowForm1()
        f.Location = New Point(300, 310)
        f.WindowState = FormWindowState.Minimized
        Assert.True(PumpUntil(Function() Not f.Visible))
        f.M_Schließen.PerformClick()
        Settings.Reload()
        Assert.Equal(left, Settings.FormLeft)
        Assert.Equal(top, Settings.FormTop)
    End Sub

    <Fact>
    Public Sub BarLabelShowsOnlyWhereTheBarIsWideEnough()
        Dim f = ShowForm1()
        f.TimerRefresh.Enabled = True
        ' SET_Messung gives MessH the width of ProBar1, and the bar is its free share.
        f.ProBar1.Width = 20
        f.M_Voll.PerformClick()
        Assert.True(PumpUntil(Function() f.BarB.Width <= 20))
        Assert.False(f.BarBLabel.Visible)
        ' Clicking M_Voll again reapplies the width. At 402 pixels the bar reaches past the
        ' label's right edge, so the label shows.
        f.ProBar1.Width = 402
        f.M_Voll.PerformClick()
        Assert.True(PumpUntil(Function() f.BarB.Width >= f.BarBLabel.Right))
        Assert.True(f.BarBLabel.Visible)
    End Sub

    <Fact>
    Public Sub UnknownLanguageAndColourLeaveTheDesignerState()
        ' Values outside the handled ones (3 for language, 8 for colour) leave the designer's
        ' texts, checks and white bar untouched. &Schließen is the designer's text, unlike the
        ' &Beenden the German language sets.
        Settings.Sprache = 3
        Settings.SymbolFarbe = 8
        Dim f = ShowForm1()
        Assert.Equal("&Schließen", f.M_Schließen.Text)
        Assert.Equal("NotifyIcon1", f.TaskIcon.Text)
        Assert.False(f.M_Deutsch.Checked OrElse f.M_Englisch.Checked)
        Assert.DoesNotContain({f.M_Blau, f.M_Grun, f.M_Gelb, f.M_Weis, f.M_Redd, f.M_Oran, f.M_Viol}, Function(item) item.Checked)
        Assert.Equal(Color.White.ToArgb(), f.BarB.BackColor.ToArgb())
    End Sub

End Class
