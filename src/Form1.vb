' === Version 1.0 vom 20.02.2011 Stand: 06.03.2011 - Win 7 x64 ===
' === Version 1.1 vom 12.03.2011 Stand: 13.03.2011 - Win 7 x64 ===
' === Version 1.2 vom 16.03.2011 Stand: 16.03.2011 - Win 7 x64 ===
' === Version 1.3 vom 27.03.2011 Stand: 27.03.2011 - Win 7 x64 ===
' === Version 1.4 vom 01.04.2011 Stand: 01.04.2011 - Win 7 x64 ===
' === Version 1.5 vom 01.04.2011 Stand: 06.04.2011 - Win 7 x64 ===
' === Version 1.6 vom 13.04.2011 Stand: 01.06.2011 - Win 7 x64 ===
' === Version 1.7 vom 13.04.2011 Stand: 12.06.2011 - Win 7 x64 ===
' === Version 1.8 vom 13.04.2011 Stand: 08.08.2011 - Win 7 x64 ===

Public Class Form1

#Region "---Declarations---"

  ''' <summary>
  ''' Holds a single double-quote character (four quotes in VB source yield one), used to wrap the
  ''' web address in the message of M_Homepage_Click.
  ''' </summary>
  Const ANF As String = """"
  ''' <summary>
  ''' True only while Show_Process has Form2 open as a modal dialog; TaskIcon_MouseDoubleClick reads
  ''' it to decide whether a double-click closes that dialog or restores this form.
  ''' </summary>
  Dim Form2Go As Boolean

#End Region

#Region "---Form1_Load---"

  ''' <summary>
  ''' Restores the saved position, lays out the bars, then applies each stored setting before the
  ''' first memory reading. SET_Messung has to run before SET_MemFree because SET_MemFree sizes BarB
  ''' from MessH.Width, which SET_Messung sets to ProBar1's width; with the order swapped, the first
  ''' bar width would come from MessH's design-time width.
  ''' </summary>
  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Debug.Print is compiled only into debug builds, so release builds skip this trace.
    Debug.Print("LOAD --------------------------------------")
    ' FormClosing stores these coordinates only in the Normal window state, so a minimized
    ' position is never restored here.
    Me.Left = My.Settings.FormLeft
    Me.Top = My.Settings.FormTop
    ' --- Movebar ---
    BarH.Left = BarB.Left
    ' With the Left assignment above, BarH takes BarB's design-time bounds before SET_MemFree
    ' first resizes BarB; from then on BarH keeps the full bar extent while only BarB's width
    ' follows the free memory share.
    BarH.Top = BarB.Top
    BarH.Width = BarB.Width
    BarH.Height = BarB.Height
    ' Each SET_ routine reads its own value from My.Settings and applies it to menu check marks,
    ' captions, images or control sizes.
    SET_Sprache()
    SET_Farbe()
    SET_Messung()
    SET_Refresh()
    ' Takes the first reading right away, so tray text, bar and icon are filled before
    ' TimerRefresh starts ticking.
    SET_MemFree()
  End Sub

#End Region

#Region "---Form1_FormClosing---"

  ''' <summary>
  ''' Runs on every close path, including M_Schließen_Click, so this is where the settings are
  ''' written to disk.
  ''' </summary>
  Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' A minimized window reports placeholder coordinates far off screen; storing only in the
    ' Normal state keeps the last usable position. A form hidden through M_Minimieren stays
    ' Normal, so its position is still saved.
    If Me.WindowState = FormWindowState.Normal Then
      My.Settings.FormLeft = Me.Left
      My.Settings.FormTop = Me.Top
    End If
    ' Saves all My.Settings values at once, including language, color, range and refresh interval
    ' chosen through the menus since startup.
    My.Settings.Save()
    ' Mono's NotifyIcon does not join the designer's components, so it is removed from the tray here.
    TaskIcon.Visible = False
  End Sub

#End Region

#Region "---Form1_Resize---"

  ''' <summary>
  ''' Reacts only to minimizing; the way back to a visible window goes through M_Anzeigen_Click or a
  ''' tray double-click, which set Visible and the Normal state themselves.
  ''' </summary>
  Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
    If WindowState = FormWindowState.Minimized Then
      ' Hiding the minimized form takes it off the taskbar, leaving only the tray icon.
      Me.Visible = False
      ' Swaps the minimize and show menu items so only the one matching the current state is
      ' offered, and disables the process item while the window is hidden; M_Minimieren_Click
      ' applies the same three settings.
      M_Minimieren.Visible = False
      M_Anzeigen.Visible = True
      M_Prozess.Enabled = False
    End If
  End Sub

#End Region

#Region "---MemFree Anzeigen---"

  ''' <summary>
  ''' One measuring pass, called at load and on each TimerRefresh tick: formats the free bytes,
  ''' turns them into a whole percentage, sizes the free bar, picks the tray icon for that
  ''' percentage in the chosen color and writes the tray tooltip.
  ''' </summary>
  Private Sub SET_MemFree()
    InfoP.Text = Format(My.Computer.Info.AvailablePhysicalMemory, "###,###,###,##0") & " bytes"
    ' Free share as a percentage of total RAM; the Double result is rounded to a whole number when
    ' stored in the progress bar. Example: 3,020,000,000 free of 8,000,000,000 gives 37.75, stored
    ' as 38. This one value drives the bar width, the icon choice and the tooltip.
    ProBar1.Value = (100 / My.Computer.Info.TotalPhysicalMemory) * My.Computer.Info.AvailablePhysicalMemory
    ' MessH is as wide as ProBar1 (set in SET_Messung), so BarB gets the same share of that width:
    ' with MessH 200 px wide and a value of 38, BarB becomes 2 * 38 = 76 px. This uses the full
    ' width in both range modes.
    BarB.Width = (MessH.Width / 100) * ProBar1.Value
    ' The caption inside BarB is shown only while its right edge still fits inside the bar; at 76
    ' px, a label starting at 4 px and 40 px wide (ending at 44) stays visible.
    If BarBLabel.Width + BarBLabel.Left > BarB.Width Then
      BarBLabel.Visible = False
    Else
      BarBLabel.Visible = True
    End If
    ' Chooses the icon set by the stored color number 1 to 7, matching the cases of SET_Farbe; any
    ' other value calls no setter and the tray icon keeps its previous image.
    Select Case My.Settings.SymbolFarbe
      Case Is = 1 : SET_BLAU()
      Case Is = 2 : SET_GRUN()
      Case Is = 3 : SET_GELB()
      Case Is = 4 : SET_WEIS()
      Case Is = 5 : SET_REDD()
      Case Is = 6 : SET_ORAN()
      Case Is = 7 : SET_VIOL()
    End Select
    ' The window icon mirrors the tray icon, so the title bar shows the same gauge; Show_Process
    ' passes it on to Form2.
    Me.Icon = Me.TaskIcon.Icon
    ' Sprache 1 gives German and 2 English text; with another value the tooltip is not updated.
    Select Case My.Settings.Sprache
      Case Is = 1
        Me.TaskIcon.Text = "Freier physikalischer Speicher" & " (" & ProBar1.Value & "%): " & InfoP.Text
      Case Is = 2
        Me.TaskIcon.Text = "Free Physical Memory" & " (" & ProBar1.Value & "%): " & InfoP.Text
    End Select
  End Sub

#End Region

#Region "---TimerStart_Tick---"

  ''' <summary>
  ''' Runs once: disabling the timer first keeps later ticks from repeating the start sequence.
  ''' </summary>
  Private Sub TimerStart_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStart.Tick
    TimerStart.Enabled = False
    ' Minimizing raises Form1_Resize, which hides the window and switches the menu to its hidden
    ' state, so the program continues in the tray.
    Me.WindowState = FormWindowState.Minimized
    ' Lets the pending window messages from minimizing and hiding be handled before the refresh
    ' timer begins.
    My.Application.DoEvents()
    ' From here SET_MemFree runs every TimerRefresh.Interval milliseconds, as set by SET_Refresh.
    TimerRefresh.Enabled = True
  End Sub

#End Region

#Region "---TimerRefresh_Tick---"

  Private Sub TimerRefresh_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefresh.Tick
    ' The refresh timer does no work of its own; each tick is one full pass of SET_MemFree.
    SET_MemFree()
  End Sub

#End Region

#Region "---TaskIcon_MouseDoubleClick---"

  ''' <summary>
  ''' Double-clicking the tray icon does one of two things, chosen by Form2Go: restore the hidden
  ''' main window, or, while the process dialog is open, close that dialog. Both end with the same
  ''' menu state and bring the form to the front.
  ''' </summary>
  Private Sub TaskIcon_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TaskIcon.MouseDoubleClick
    If Form2Go = False Then
      ' Visible has to be set along with the Normal state because Form1_Resize hid the window when
      ' it was minimized.
      Me.Visible = True
      Me.WindowState = FormWindowState.Normal
      M_Minimieren.Visible = True
      M_Anzeigen.Visible = False
      M_Prozess.Enabled = True
    Else
      ' Closing Form2 ends its ShowDialog call inside Show_Process, which then releases the dialog
      ' and puts the tray menu back.
      Form2.Close()
      ' Cleared here at once; Show_Process clears it again after ShowDialog returns.
      Form2Go = False
      M_Minimieren.Visible = True
      M_Anzeigen.Visible = False
      M_Prozess.Enabled = True
    End If
    ' DoEvents before and after switching TopMost on lets the window come up and be raised above
    ' other windows; switching it off right after keeps the form from staying on top permanently.
    My.Application.DoEvents()
    Me.TopMost = True
    My.Application.DoEvents()
    Me.TopMost = False
  End Sub

#End Region

#Region "---M_Werbung_Click---"

  Private Sub M_Werbung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Werbung.Click
    ' Shown modally, so this handler waits until the dialog is closed.
    Werbung.ShowDialog()
    ' Assigning Nothing to a My.Forms default instance disposes it, so the next menu click opens a
    ' newly created dialog rather than the closed one.
    Werbung = Nothing
  End Sub

#End Region

#Region "---M_Minimieren_Click---"

  Private Sub M_Minimieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Minimieren.Click
    ' Hides without minimizing, so WindowState stays Normal and FormClosing still saves the
    ' position; the menu swap matches Form1_Resize.
    Me.Visible = False
    M_Minimieren.Visible = False
    M_Anzeigen.Visible = True
    M_Prozess.Enabled = False
  End Sub

#End Region

#Region "---M_Anzeigen_Click---"

  Private Sub M_Anzeigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Anzeigen.Click
    ' The Normal state is set along with Visible because a window hidden through Form1_Resize is
    ' still minimized.
    Me.Visible = True
    Me.WindowState = FormWindowState.Normal
    M_Minimieren.Visible = True
    M_Anzeigen.Visible = False
    M_Prozess.Enabled = True
  End Sub

#End Region

#Region "---M_Deutsch_Click---"

  Private Sub M_Deutsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Deutsch.Click
    ' Sprache 1 selects German texts in SET_Sprache; the choice is persisted when FormClosing
    ' saves the settings.
    My.Settings.Sprache = 1
    SET_Sprache()
  End Sub

#End Region

#Region "---M_Englisch_Click---"

  Private Sub M_Englisch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Englisch.Click
    ' Sprache 2 selects English texts in SET_Sprache.
    My.Settings.Sprache = 2
    SET_Sprache()
  End Sub

#End Region

#Region "---SET_Sprache---"

  ''' <summary>
  ''' Rewrites every language-dependent text: labels, menu captions, tooltips and the language flag
  ''' image. The tray tooltip is not set here; the next SET_MemFree pass rebuilds it in the chosen
  ''' language.
  ''' </summary>
  Private Sub SET_Sprache()
    ' Only 1 (German) and 2 (English) are handled; any other stored value leaves the design-time
    ' texts in place.
    Select Case My.Settings.Sprache
      Case Is = 1
        BezP.Text = "Freier physikalischer Speicher:"
        M_Schließen.Text = "&Beenden"
        M_Sprache.Text = "&Sprache"
        M_Deutsch.Text = "&Deutsch"
        M_Englisch.Text = "&Englisch"
        M_Farbe.Text = "Symbol&farbe (freier Speicher)"
        M_Blau.Text = "&Blau"
        M_Grun.Text = "&Grün"
        M_Gelb.Text = "&Gelb"
        M_Weis.Text = "&Weiß"
        M_Redd.Text = "&Rot"
        M_Oran.Text = "&Orange"
        M_Viol.Text = "&Violett"
        M_Messung.Text = "&Messbereich (freier Speicher)"
        M_Halb.Text = "&Halb (0% - 50%)"
        M_Voll.Text = "&Voll (0% - 100%)"
        M_Anzeigen.Text = "&Anzeigen"
        M_Minimieren.Text = "&M&inimieren"
        ToolN.SetToolTip(MessB, "Messbereich ...")
        ToolN.SetToolTip(ProBar1, "Freier physikalischer Speicher")
        ToolN.SetToolTip(BarB, "Freier physikalischer Speicher ...")
        ToolN.SetToolTip(BarH, "Belegter physikalischer Speicher ...")
        M_Homepage.Text = "&Homepage"
        M_Refresh.Text = "A&ktualisieren"
        M_Refresh05.Text = "0,&5 s."
        M_Refresh10.Text = "&1,0 s."
        M_Refresh20.Text = "&2,0 s."
        BarBLabel.Text = "Frei"
        M_Prozess.Text = "&Prozesse anzeigen"
        ' The two language items are checked as a pair so exactly one shows a check mark.
        M_Deutsch.Checked = True
        M_Englisch.Checked = False
        M_Sprache.Image = My.Resources.flag_de
      Case Is = 2
        BezP.Text = "Free Physical Memory:"
        M_Schließen.Text = "&Exit"
        M_Sprache.Text = "&Language"
        M_Deutsch.Text = "&German"
        M_Englisch.Text = "&English"
        M_Farbe.Text = "&Icon color (free memory)"
        M_Blau.Text = "&Blue"
        M_Grun.Text = "&Green"
        M_Gelb.Text = "&Yellow"
        M_Weis.Text = "&White"
        M_Redd.Text = "&Red"
        M_Oran.Text = "&Orange"
        M_Viol.Text = "&Violet"
        M_Messung.Text = "&Measurement Range (free memory)"
        M_Halb.Text = "&Half (0% - 50%)"
        M_Voll.Text = "&Full (0% - 100%)"
        M_Anzeigen.Text = "&View"
        M_Minimieren.Text = "M&inimize"
        ToolN.SetToolTip(MessB, "Measurement Range ...")
        ToolN.SetToolTip(ProBar1, "Free Physical Memory")
        ToolN.SetToolTip(BarB, "Free Physical Memory ...")
        ToolN.SetToolTip(BarH, "Physical Memory in use ...")
        M_Homepage.Text = "&Website"
        M_Refresh.Text = "R&efresh"
        M_Refresh05.Text = "0,&5 sec."
        M_Refresh10.Text = "&1,0 sec."
        M_Refresh20.Text = "&2,0 sec."
        BarBLabel.Text = "Free"
        M_Prozess.Text = "View &Processes"
        M_Deutsch.Checked = False
        M_Englisch.Checked = True
        M_Sprache.Image = My.Resources.flag_en
    End Select

  End Sub

#End Region

#Region "--- Farbeinstellungen ---"

  Private Sub M_Blau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Blau.Click
    ' The seven color handlers store a number from 1 to 7 and reapply the menu state; the number
    ' also selects the icon setter in SET_MemFree.
    My.Settings.SymbolFarbe = 1
    SET_Farbe()
  End Sub

  Private Sub M_Grun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Grun.Click
    My.Settings.SymbolFarbe = 2
    SET_Farbe()
  End Sub

  Private Sub M_Gelb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Gelb.Click
    My.Settings.SymbolFarbe = 3
    SET_Farbe()
  End Sub

  Private Sub M_Weis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Weis.Click
    My.Settings.SymbolFarbe = 4
    SET_Farbe()
  End Sub

  Private Sub M_Redd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Redd.Click
    My.Settings.SymbolFarbe = 5
    SET_Farbe()
  End Sub

  Private Sub M_Oran_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Oran.Click
    My.Settings.SymbolFarbe = 6
    SET_Farbe()
  End Sub

  Private Sub M_Viol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Viol.Click
    My.Settings.SymbolFarbe = 7
    SET_Farbe()
  End Sub

  ''' <summary>
  ''' Marks the chosen color item and tints BarB; the tray icon itself changes on the next
  ''' SET_MemFree pass, which picks the icon set by the same number.
  ''' </summary>
  Private Sub SET_Farbe()
    ' Each case checks exactly one of the seven color items and clears the other six, then sets
    ' the color menu image, the show-item image and BarB's color.
    Select Case My.Settings.SymbolFarbe
      Case Is = 1
        M_Blau.Checked = True
        M_Grun.Checked = False
        M_Gelb.Checked = False
        M_Weis.Checked = False
        M_Redd.Checked = False
        M_Oran.Checked = False
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.ram0251
        M_Anzeigen.Image = My.Resources.view01
        BarB.BackColor = Color.FromArgb(62, 150, 234)
        ' The caption color follows the bar color: white on blue, red, orange and violet, black on
        ' green, yellow and white.
        BarBLabel.ForeColor = Color.White
      Case Is = 2
        M_Blau.Checked = False
        M_Grun.Checked = True
        M_Gelb.Checked = False
        M_Weis.Checked = False
        M_Redd.Checked = False
        M_Oran.Checked = False
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.vir0251
        M_Anzeigen.Image = My.Resources.view02
        BarB.BackColor = Color.FromArgb(0, 215, 0)
        BarBLabel.ForeColor = Color.Black
      Case Is = 3
        M_Blau.Checked = False
        M_Grun.Checked = False
        M_Gelb.Checked = True
        M_Weis.Checked = False
        M_Redd.Checked = False
        M_Oran.Checked = False
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.yel0251
        M_Anzeigen.Image = My.Resources.view03
        BarB.BackColor = Color.FromArgb(255, 255, 127)
        BarBLabel.ForeColor = Color.Black
      Case Is = 4
        M_Blau.Checked = False
        M_Grun.Checked = False
        M_Gelb.Checked = False
        M_Weis.Checked = True
        M_Redd.Checked = False
        M_Oran.Checked = False
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.wit0251
        M_Anzeigen.Image = My.Resources.view04
        BarB.BackColor = Color.FromArgb(255, 255, 255)
        BarBLabel.ForeColor = Color.Black
      Case Is = 5
        M_Blau.Checked = False
        M_Grun.Checked = False
        M_Gelb.Checked = False
        M_Weis.Checked = False
        M_Redd.Checked = True
        M_Oran.Checked = False
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.red0251
        M_Anzeigen.Image = My.Resources.view05
        BarB.BackColor = Color.FromArgb(255, 0, 0)
        BarBLabel.ForeColor = Color.White
      Case Is = 6
        M_Blau.Checked = False
        M_Grun.Checked = False
        M_Gelb.Checked = False
        M_Weis.Checked = False
        M_Redd.Checked = False
        M_Oran.Checked = True
        M_Viol.Checked = False
        M_Farbe.Image = My.Resources.ora0251
        M_Anzeigen.Image = My.Resources.view06
        BarB.BackColor = Color.FromArgb(249, 132, 65)
        BarBLabel.ForeColor = Color.White
      Case Is = 7
        M_Blau.Checked = False
        M_Grun.Checked = False
        M_Gelb.Checked = False
        M_Weis.Checked = False
        M_Redd.Checked = False
        M_Oran.Checked = False
        M_Viol.Checked = True
        M_Farbe.Image = My.Resources.vio0251
        M_Anzeigen.Image = My.Resources.view07
        BarB.BackColor = Color.FromArgb(142, 18, 196)
        BarBLabel.ForeColor = Color.White
    End Select
  End Sub
#End Region

#Region "--- Icon Darstellung BLAU ---"

  ''' <summary>
  ''' Picks one of 25 blue gauge icons (ram001 to ram025) from ProBar1.Value; the color setters that
  ''' follow use the same steps with their own sets.
  ''' </summary>
  Private Sub SET_BLAU()
    Select Case My.Settings.Messung
      ' Full range: steps of four percent, so icon n covers values 4n-3 to 4n. Example: 38 lies in
      ' 37..40, giving ram010; 100 gives ram025.
      Case False ' --- 0 - 100% ---
        ' A value of 0 matches no case in either range, so the icon keeps its previous image.
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.ram001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.ram002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.ram003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.ram004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.ram005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.ram006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.ram007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.ram008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.ram009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.ram010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.ram011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.ram012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.ram013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.ram014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.ram015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.ram016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.ram017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.ram018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.ram019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.ram020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.ram021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.ram022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.ram023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.ram024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.ram025
        End Select
      ' Half range: steps of two percent up to 48, so icon n covers 2n-1 to 2n for n up to 24;
      ' every value from 49 on shows the last icon. Example: 38 lies in 37..38, giving ram019,
      ' while 60 gives ram025.
      Case True ' --- 50% - 100% ---
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.ram001
          Case 3, 4 : TaskIcon.Icon = My.Resources.ram002
          Case 5, 6 : TaskIcon.Icon = My.Resources.ram003
          Case 7, 8 : TaskIcon.Icon = My.Resources.ram004
          Case 9, 10 : TaskIcon.Icon = My.Resources.ram005
          Case 11, 12 : TaskIcon.Icon = My.Resources.ram006
          Case 13, 14 : TaskIcon.Icon = My.Resources.ram007
          Case 15, 16 : TaskIcon.Icon = My.Resources.ram008
          Case 17, 18 : TaskIcon.Icon = My.Resources.ram009
          Case 19, 20 : TaskIcon.Icon = My.Resources.ram010
          Case 21, 22 : TaskIcon.Icon = My.Resources.ram011
          Case 23, 24 : TaskIcon.Icon = My.Resources.ram012
          Case 25, 26 : TaskIcon.Icon = My.Resources.ram013
          Case 27, 28 : TaskIcon.Icon = My.Resources.ram014
          Case 29, 30 : TaskIcon.Icon = My.Resources.ram015
          Case 31, 32 : TaskIcon.Icon = My.Resources.ram016
          Case 33, 34 : TaskIcon.Icon = My.Resources.ram017
          Case 35, 36 : TaskIcon.Icon = My.Resources.ram018
          Case 37, 38 : TaskIcon.Icon = My.Resources.ram019
          Case 39, 40 : TaskIcon.Icon = My.Resources.ram020
          Case 41, 42 : TaskIcon.Icon = My.Resources.ram021
          Case 43, 44 : TaskIcon.Icon = My.Resources.ram022
          Case 45, 46 : TaskIcon.Icon = My.Resources.ram023
          Case 47, 48 : TaskIcon.Icon = My.Resources.ram024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.ram025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung GRUEN ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the green icon set vir001 to vir025.
  ''' </summary>
  Private Sub SET_GRUN()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.vir001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.vir002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.vir003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.vir004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.vir005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.vir006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.vir007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.vir008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.vir009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.vir010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.vir011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.vir012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.vir013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.vir014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.vir015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.vir016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.vir017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.vir018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.vir019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.vir020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.vir021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.vir022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.vir023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.vir024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.vir025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.vir001
          Case 3, 4 : TaskIcon.Icon = My.Resources.vir002
          Case 5, 6 : TaskIcon.Icon = My.Resources.vir003
          Case 7, 8 : TaskIcon.Icon = My.Resources.vir004
          Case 9, 10 : TaskIcon.Icon = My.Resources.vir005
          Case 11, 12 : TaskIcon.Icon = My.Resources.vir006
          Case 13, 14 : TaskIcon.Icon = My.Resources.vir007
          Case 15, 16 : TaskIcon.Icon = My.Resources.vir008
          Case 17, 18 : TaskIcon.Icon = My.Resources.vir009
          Case 19, 20 : TaskIcon.Icon = My.Resources.vir010
          Case 21, 22 : TaskIcon.Icon = My.Resources.vir011
          Case 23, 24 : TaskIcon.Icon = My.Resources.vir012
          Case 25, 26 : TaskIcon.Icon = My.Resources.vir013
          Case 27, 28 : TaskIcon.Icon = My.Resources.vir014
          Case 29, 30 : TaskIcon.Icon = My.Resources.vir015
          Case 31, 32 : TaskIcon.Icon = My.Resources.vir016
          Case 33, 34 : TaskIcon.Icon = My.Resources.vir017
          Case 35, 36 : TaskIcon.Icon = My.Resources.vir018
          Case 37, 38 : TaskIcon.Icon = My.Resources.vir019
          Case 39, 40 : TaskIcon.Icon = My.Resources.vir020
          Case 41, 42 : TaskIcon.Icon = My.Resources.vir021
          Case 43, 44 : TaskIcon.Icon = My.Resources.vir022
          Case 45, 46 : TaskIcon.Icon = My.Resources.vir023
          Case 47, 48 : TaskIcon.Icon = My.Resources.vir024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.vir025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung GELB ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the yellow icon set yel001 to yel025.
  ''' </summary>
  Private Sub SET_GELB()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.yel001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.yel002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.yel003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.yel004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.yel005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.yel006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.yel007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.yel008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.yel009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.yel010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.yel011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.yel012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.yel013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.yel014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.yel015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.yel016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.yel017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.yel018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.yel019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.yel020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.yel021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.yel022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.yel023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.yel024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.yel025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.yel001
          Case 3, 4 : TaskIcon.Icon = My.Resources.yel002
          Case 5, 6 : TaskIcon.Icon = My.Resources.yel003
          Case 7, 8 : TaskIcon.Icon = My.Resources.yel004
          Case 9, 10 : TaskIcon.Icon = My.Resources.yel005
          Case 11, 12 : TaskIcon.Icon = My.Resources.yel006
          Case 13, 14 : TaskIcon.Icon = My.Resources.yel007
          Case 15, 16 : TaskIcon.Icon = My.Resources.yel008
          Case 17, 18 : TaskIcon.Icon = My.Resources.yel009
          Case 19, 20 : TaskIcon.Icon = My.Resources.yel010
          Case 21, 22 : TaskIcon.Icon = My.Resources.yel011
          Case 23, 24 : TaskIcon.Icon = My.Resources.yel012
          Case 25, 26 : TaskIcon.Icon = My.Resources.yel013
          Case 27, 28 : TaskIcon.Icon = My.Resources.yel014
          Case 29, 30 : TaskIcon.Icon = My.Resources.yel015
          Case 31, 32 : TaskIcon.Icon = My.Resources.yel016
          Case 33, 34 : TaskIcon.Icon = My.Resources.yel017
          Case 35, 36 : TaskIcon.Icon = My.Resources.yel018
          Case 37, 38 : TaskIcon.Icon = My.Resources.yel019
          Case 39, 40 : TaskIcon.Icon = My.Resources.yel020
          Case 41, 42 : TaskIcon.Icon = My.Resources.yel021
          Case 43, 44 : TaskIcon.Icon = My.Resources.yel022
          Case 45, 46 : TaskIcon.Icon = My.Resources.yel023
          Case 47, 48 : TaskIcon.Icon = My.Resources.yel024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.yel025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung WEIß ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the white icon set wit001 to wit025.
  ''' </summary>
  Private Sub SET_WEIS()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.wit001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.wit002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.wit003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.wit004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.wit005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.wit006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.wit007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.wit008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.wit009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.wit010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.wit011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.wit012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.wit013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.wit014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.wit015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.wit016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.wit017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.wit018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.wit019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.wit020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.wit021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.wit022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.wit023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.wit024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.wit025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.wit001
          Case 3, 4 : TaskIcon.Icon = My.Resources.wit002
          Case 5, 6 : TaskIcon.Icon = My.Resources.wit003
          Case 7, 8 : TaskIcon.Icon = My.Resources.wit004
          Case 9, 10 : TaskIcon.Icon = My.Resources.wit005
          Case 11, 12 : TaskIcon.Icon = My.Resources.wit006
          Case 13, 14 : TaskIcon.Icon = My.Resources.wit007
          Case 15, 16 : TaskIcon.Icon = My.Resources.wit008
          Case 17, 18 : TaskIcon.Icon = My.Resources.wit009
          Case 19, 20 : TaskIcon.Icon = My.Resources.wit010
          Case 21, 22 : TaskIcon.Icon = My.Resources.wit011
          Case 23, 24 : TaskIcon.Icon = My.Resources.wit012
          Case 25, 26 : TaskIcon.Icon = My.Resources.wit013
          Case 27, 28 : TaskIcon.Icon = My.Resources.wit014
          Case 29, 30 : TaskIcon.Icon = My.Resources.wit015
          Case 31, 32 : TaskIcon.Icon = My.Resources.wit016
          Case 33, 34 : TaskIcon.Icon = My.Resources.wit017
          Case 35, 36 : TaskIcon.Icon = My.Resources.wit018
          Case 37, 38 : TaskIcon.Icon = My.Resources.wit019
          Case 39, 40 : TaskIcon.Icon = My.Resources.wit020
          Case 41, 42 : TaskIcon.Icon = My.Resources.wit021
          Case 43, 44 : TaskIcon.Icon = My.Resources.wit022
          Case 45, 46 : TaskIcon.Icon = My.Resources.wit023
          Case 47, 48 : TaskIcon.Icon = My.Resources.wit024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.wit025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung ROT ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the red icon set red001 to red025.
  ''' </summary>
  Private Sub SET_REDD()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.red001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.red002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.red003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.red004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.red005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.red006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.red007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.red008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.red009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.red010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.red011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.red012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.red013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.red014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.red015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.red016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.red017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.red018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.red019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.red020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.red021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.red022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.red023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.red024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.red025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.red001
          Case 3, 4 : TaskIcon.Icon = My.Resources.red002
          Case 5, 6 : TaskIcon.Icon = My.Resources.red003
          Case 7, 8 : TaskIcon.Icon = My.Resources.red004
          Case 9, 10 : TaskIcon.Icon = My.Resources.red005
          Case 11, 12 : TaskIcon.Icon = My.Resources.red006
          Case 13, 14 : TaskIcon.Icon = My.Resources.red007
          Case 15, 16 : TaskIcon.Icon = My.Resources.red008
          Case 17, 18 : TaskIcon.Icon = My.Resources.red009
          Case 19, 20 : TaskIcon.Icon = My.Resources.red010
          Case 21, 22 : TaskIcon.Icon = My.Resources.red011
          Case 23, 24 : TaskIcon.Icon = My.Resources.red012
          Case 25, 26 : TaskIcon.Icon = My.Resources.red013
          Case 27, 28 : TaskIcon.Icon = My.Resources.red014
          Case 29, 30 : TaskIcon.Icon = My.Resources.red015
          Case 31, 32 : TaskIcon.Icon = My.Resources.red016
          Case 33, 34 : TaskIcon.Icon = My.Resources.red017
          Case 35, 36 : TaskIcon.Icon = My.Resources.red018
          Case 37, 38 : TaskIcon.Icon = My.Resources.red019
          Case 39, 40 : TaskIcon.Icon = My.Resources.red020
          Case 41, 42 : TaskIcon.Icon = My.Resources.red021
          Case 43, 44 : TaskIcon.Icon = My.Resources.red022
          Case 45, 46 : TaskIcon.Icon = My.Resources.red023
          Case 47, 48 : TaskIcon.Icon = My.Resources.red024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.red025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung Orange ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the orange icon set ora001 to ora025.
  ''' </summary>
  Private Sub SET_ORAN()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.ora001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.ora002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.ora003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.ora004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.ora005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.ora006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.ora007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.ora008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.ora009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.ora010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.ora011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.ora012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.ora013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.ora014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.ora015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.ora016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.ora017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.ora018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.ora019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.ora020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.ora021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.ora022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.ora023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.ora024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.ora025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.ora001
          Case 3, 4 : TaskIcon.Icon = My.Resources.ora002
          Case 5, 6 : TaskIcon.Icon = My.Resources.ora003
          Case 7, 8 : TaskIcon.Icon = My.Resources.ora004
          Case 9, 10 : TaskIcon.Icon = My.Resources.ora005
          Case 11, 12 : TaskIcon.Icon = My.Resources.ora006
          Case 13, 14 : TaskIcon.Icon = My.Resources.ora007
          Case 15, 16 : TaskIcon.Icon = My.Resources.ora008
          Case 17, 18 : TaskIcon.Icon = My.Resources.ora009
          Case 19, 20 : TaskIcon.Icon = My.Resources.ora010
          Case 21, 22 : TaskIcon.Icon = My.Resources.ora011
          Case 23, 24 : TaskIcon.Icon = My.Resources.ora012
          Case 25, 26 : TaskIcon.Icon = My.Resources.ora013
          Case 27, 28 : TaskIcon.Icon = My.Resources.ora014
          Case 29, 30 : TaskIcon.Icon = My.Resources.ora015
          Case 31, 32 : TaskIcon.Icon = My.Resources.ora016
          Case 33, 34 : TaskIcon.Icon = My.Resources.ora017
          Case 35, 36 : TaskIcon.Icon = My.Resources.ora018
          Case 37, 38 : TaskIcon.Icon = My.Resources.ora019
          Case 39, 40 : TaskIcon.Icon = My.Resources.ora020
          Case 41, 42 : TaskIcon.Icon = My.Resources.ora021
          Case 43, 44 : TaskIcon.Icon = My.Resources.ora022
          Case 45, 46 : TaskIcon.Icon = My.Resources.ora023
          Case 47, 48 : TaskIcon.Icon = My.Resources.ora024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.ora025
        End Select
    End Select
  End Sub

#End Region

#Region "--- Icon Darstellung VIOLETT ---"

  ''' <summary>
  ''' Same mapping as SET_BLAU, using the violet icon set vio001 to vio025.
  ''' </summary>
  Private Sub SET_VIOL()
    Select Case My.Settings.Messung
      Case False
        Select Case ProBar1.Value
          Case 1, 2, 3, 4 : TaskIcon.Icon = My.Resources.vio001
          Case 5, 6, 7, 8 : TaskIcon.Icon = My.Resources.vio002
          Case 9, 10, 11, 12 : TaskIcon.Icon = My.Resources.vio003
          Case 13, 14, 15, 16 : TaskIcon.Icon = My.Resources.vio004
          Case 17, 18, 19, 20 : TaskIcon.Icon = My.Resources.vio005
          Case 21, 22, 23, 24 : TaskIcon.Icon = My.Resources.vio006
          Case 25, 26, 27, 28 : TaskIcon.Icon = My.Resources.vio007
          Case 29, 30, 31, 32 : TaskIcon.Icon = My.Resources.vio008
          Case 33, 34, 35, 36 : TaskIcon.Icon = My.Resources.vio009
          Case 37, 38, 39, 40 : TaskIcon.Icon = My.Resources.vio010
          Case 41, 42, 43, 44 : TaskIcon.Icon = My.Resources.vio011
          Case 45, 46, 47, 48 : TaskIcon.Icon = My.Resources.vio012
          Case 49, 50, 51, 52 : TaskIcon.Icon = My.Resources.vio013
          Case 53, 54, 55, 56 : TaskIcon.Icon = My.Resources.vio014
          Case 57, 58, 59, 60 : TaskIcon.Icon = My.Resources.vio015
          Case 61, 62, 63, 64 : TaskIcon.Icon = My.Resources.vio016
          Case 65, 66, 67, 68 : TaskIcon.Icon = My.Resources.vio017
          Case 69, 70, 71, 72 : TaskIcon.Icon = My.Resources.vio018
          Case 73, 74, 75, 76 : TaskIcon.Icon = My.Resources.vio019
          Case 77, 78, 79, 80 : TaskIcon.Icon = My.Resources.vio020
          Case 81, 82, 83, 84 : TaskIcon.Icon = My.Resources.vio021
          Case 85, 86, 87, 88 : TaskIcon.Icon = My.Resources.vio022
          Case 89, 90, 91, 92 : TaskIcon.Icon = My.Resources.vio023
          Case 93, 94, 95, 96 : TaskIcon.Icon = My.Resources.vio024
          Case 97, 98, 99, 100 : TaskIcon.Icon = My.Resources.vio025
        End Select
      Case True
        Select Case ProBar1.Value
          Case 1, 2 : TaskIcon.Icon = My.Resources.vio001
          Case 3, 4 : TaskIcon.Icon = My.Resources.vio002
          Case 5, 6 : TaskIcon.Icon = My.Resources.vio003
          Case 7, 8 : TaskIcon.Icon = My.Resources.vio004
          Case 9, 10 : TaskIcon.Icon = My.Resources.vio005
          Case 11, 12 : TaskIcon.Icon = My.Resources.vio006
          Case 13, 14 : TaskIcon.Icon = My.Resources.vio007
          Case 15, 16 : TaskIcon.Icon = My.Resources.vio008
          Case 17, 18 : TaskIcon.Icon = My.Resources.vio009
          Case 19, 20 : TaskIcon.Icon = My.Resources.vio010
          Case 21, 22 : TaskIcon.Icon = My.Resources.vio011
          Case 23, 24 : TaskIcon.Icon = My.Resources.vio012
          Case 25, 26 : TaskIcon.Icon = My.Resources.vio013
          Case 27, 28 : TaskIcon.Icon = My.Resources.vio014
          Case 29, 30 : TaskIcon.Icon = My.Resources.vio015
          Case 31, 32 : TaskIcon.Icon = My.Resources.vio016
          Case 33, 34 : TaskIcon.Icon = My.Resources.vio017
          Case 35, 36 : TaskIcon.Icon = My.Resources.vio018
          Case 37, 38 : TaskIcon.Icon = My.Resources.vio019
          Case 39, 40 : TaskIcon.Icon = My.Resources.vio020
          Case 41, 42 : TaskIcon.Icon = My.Resources.vio021
          Case 43, 44 : TaskIcon.Icon = My.Resources.vio022
          Case 45, 46 : TaskIcon.Icon = My.Resources.vio023
          Case 47, 48 : TaskIcon.Icon = My.Resources.vio024
          Case 49 To 99, 100 : TaskIcon.Icon = My.Resources.vio025
        End Select
    End Select
  End Sub

#End Region

#Region "---Messbereich---"

  Private Sub M_Halb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Halb.Click
    ' True selects the half range (0 to 50 percent) in SET_Messung and in the icon setters.
    My.Settings.Messung = True
    SET_Messung()
  End Sub

  Private Sub M_Voll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Voll.Click
    ' False selects the full range (0 to 100 percent).
    My.Settings.Messung = False
    SET_Messung()
  End Sub

  ''' <summary>
  ''' Messung True means the half range and False the full range. The tray icon picks up the new
  ''' range on the next TimerRefresh tick, because SET_MemFree is not called here.
  ''' </summary>
  Private Sub SET_Messung()
    ' --- Movebar ---
    MessH.Left = ProBar1.Left
    ' MessH takes ProBar1's horizontal extent and MessB's vertical one, forming the full-width
    ' track that MessB lies in; SET_MemFree also reads MessH.Width to size BarB.
    MessH.Top = MessB.Top
    MessH.Width = ProBar1.Width
    MessH.Height = MessB.Height
    Select Case My.Settings.Messung
      Case False
        M_Halb.Checked = False
        M_Voll.Checked = True
        ' In the full range MessB spans the whole track.
        MessB.Width = ProBar1.Width
        M_Messung.Image = My.Resources.messfull
      Case True
        M_Halb.Checked = True
        M_Voll.Checked = False
        ' In the half range MessB covers half the track, e.g. 100 px of a 200 px ProBar1; the
        ' division result is rounded to whole pixels.
        MessB.Width = ProBar1.Width / 2
        M_Messung.Image = My.Resources.messhalf
    End Select
  End Sub

  Private Sub MessB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessB.DoubleClick
    ' Double-clicking the range bar flips between half and full range, the same as choosing the
    ' other menu item.
    If My.Settings.Messung = True Then
      My.Settings.Messung = False
    Else
      My.Settings.Messung = True
    End If
    SET_Messung()
  End Sub

  Private Sub MessLabel_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ' Flips the range in the same way as the MessB and MessH handlers.
    If My.Settings.Messung = True Then
      My.Settings.Messung = False
    Else
      My.Settings.Messung = True
    End If
    SET_Messung()
  End Sub

  ''' <summary>
  ''' Double-clicking the track behind the range bar toggles too, so a click on either part of the
  ''' gauge works.
  ''' </summary>
  Private Sub MessH_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessH.DoubleClick
    If My.Settings.Messung = True Then
      My.Settings.Messung = False
    Else
      My.Settings.Messung = True
    End If
    SET_Messung()
  End Sub

#End Region

#Region "---Refreshzeiten---"

  Private Sub M_Refresh05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Refresh05.Click
    ' Refesh holds the refresh period in milliseconds; the three menu items offer 500, 1000 and
    ' 2000.
    My.Settings.Refesh = 500
    SET_Refresh()
  End Sub

  Private Sub M_Refresh10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Refresh10.Click
    My.Settings.Refesh = 1000
    SET_Refresh()
  End Sub

  Private Sub M_Refresh20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Refresh20.Click
    My.Settings.Refesh = 2000
    SET_Refresh()
  End Sub

  Private Sub SET_Refresh()
    ' The interval is applied before the Select, so any stored value takes effect even if it
    ' matches none of the three cases and no item is checked.
    TimerRefresh.Interval = My.Settings.Refesh
    Select Case My.Settings.Refesh
      ' Each case checks one refresh item, clears the other two and sets the matching menu image.
      Case 500 : M_Refresh05.Checked = True : M_Refresh10.Checked = False : M_Refresh20.Checked = False : M_Refresh.Image = My.Resources.aktuell01
      Case 1000 : M_Refresh05.Checked = False : M_Refresh10.Checked = True : M_Refresh20.Checked = False : M_Refresh.Image = My.Resources.aktuell02
      Case 2000 : M_Refresh05.Checked = False : M_Refresh10.Checked = False : M_Refresh20.Checked = True : M_Refresh.Image = My.Resources.aktuell03
    End Select
  End Sub

#End Region

#Region "--- Show Process ---"

  ''' <summary>
  ''' Opens the process dialog modally and blocks here until it closes, whether the user closes it
  ''' or TaskIcon_MouseDoubleClick does.
  ''' </summary>
  Private Sub Show_Process()
    ' While the dialog is open the tray icon has no context menu; only the double-click in
    ' TaskIcon_MouseDoubleClick still reacts.
    TaskIcon.ContextMenuStrip = Nothing
    Form2Go = True
    ' Form2 shows the same gauge icon the main window currently has.
    Form2.Icon = Me.Icon
    Form2.ShowDialog()
    ' Disposes the default instance, so each call opens a fresh Form2.
    Form2 = Nothing
    Form2Go = False
    ' Restores the tray menu to ContextM, the strip used at all other times.
    TaskIcon.ContextMenuStrip = ContextM
  End Sub

#End Region

#Region "---M_Prozess_Click---"

  Private Sub M_Prozess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Prozess.Click
    ' The menu item and the BarB and BarH double-clicks all lead to Show_Process; the menu item is
    ' disabled while the main window is hidden.
    Show_Process()
  End Sub

#End Region

#Region "--- Show_Process ---"

  Private Sub BarB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarB.DoubleClick
    Show_Process()
  End Sub

  Private Sub BarH_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarH.DoubleClick
    Show_Process()
  End Sub

#End Region

#Region "--- Homepage ---"

  Private Sub M_Homepage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Homepage.Click
    ' On failure the user sees a message naming the address, wrapped in double quotes through ANF.
    If OpenDocument(My.Settings.LinkWWW) = False Then
      MsgBox("Die Internetseite " & ANF & My.Settings.LinkWWW & ANF & " kann nicht angezeigt werden!", MsgBoxStyle.Information, My.Application.Info.Title & " 3.0")
    End If
  End Sub

#End Region

#Region "--- Informationen ---"

  Private Sub M_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Info.Click
    ' Modal, then disposed through the default instance like the other dialogs.
    Form9.ShowDialog()
    Form9 = Nothing
  End Sub

#End Region

#Region "--- OpenDocument ---"

  ''' <summary>
  ''' Hands a file name or web address to the system shell with the "open" verb and reports success
  ''' as a Boolean; any exception, such as a missing associated program, is caught and turned into
  ''' False instead of reaching the caller.
  ''' </summary>
  Private Function OpenDocument(ByVal DocumentFile As String) As Boolean
    Dim Start As ProcessStartInfo
    Try
      Start = New ProcessStartInfo
      With Start
        .FileName = DocumentFile
        .Verb = "open"
      End With
      ' The started process is not kept or waited for; the method returns as soon as the start
      ' request succeeds.
      Process.Start(Start)
      ' --- Return (Wert oder Variable) ---
      Return True
    Catch ex As Exception
      ' The exception details are dropped; callers only learn that opening failed.
      Return False
    End Try
  End Function

#End Region

#Region "---M_Schließen_Click---"

  Private Sub M_Schließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Schließen.Click

    ' Closing raises Form1_FormClosing, which stores the window position and settings and removes
    ' the tray icon.
    Me.Close()

  End Sub

#End Region

#Region "--- Hinweis ---"

  Private Sub M_Hinweis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_Hinweis.Click
    ' Modal display followed by disposal of the default instance, as for the other dialogs.
    Form91.ShowDialog()
    Form91 = Nothing
  End Sub

#End Region

End Class
