<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
  Inherits System.Windows.Forms.Form

  'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      MyBase.Dispose(disposing)
    End Try
  End Sub

  'Wird vom Windows Form-Designer benötigt.
  Private components As System.ComponentModel.IContainer

  'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
  'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
  'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    Me.TaskIcon = New System.Windows.Forms.NotifyIcon(Me.components)
    Me.ContextM = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.M_Werbung = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Anzeigen = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Minimieren = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep0 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Sprache = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Deutsch = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep11 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Englisch = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep1 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Farbe = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Blau = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep21 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Grun = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep22 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Gelb = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep23 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Weis = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep24 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Redd = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep25 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Oran = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep26 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Viol = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep2 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Messung = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Halb = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Voll = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep3 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Refresh = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Refresh05 = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Refresh10 = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Refresh20 = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep4 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Prozess = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep5 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Homepage = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Hinweis = New System.Windows.Forms.ToolStripMenuItem()
    Me.M_Info = New System.Windows.Forms.ToolStripMenuItem()
    Me.Sep6 = New System.Windows.Forms.ToolStripSeparator()
    Me.M_Schließen = New System.Windows.Forms.ToolStripMenuItem()
    Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
    Me.BezP = New System.Windows.Forms.Label()
    Me.InfoP = New System.Windows.Forms.Label()
    Me.ProBar1 = New System.Windows.Forms.ProgressBar()
    Me.ToolN = New System.Windows.Forms.ToolTip(Me.components)
    Me.MessB = New System.Windows.Forms.Panel()
    Me.MessH = New System.Windows.Forms.Panel()
    Me.BarB = New System.Windows.Forms.Panel()
    Me.BarBLabel = New System.Windows.Forms.Label()
    Me.BarH = New System.Windows.Forms.Panel()
    Me.TimerStart = New System.Windows.Forms.Timer(Me.components)
    Me.Sep7 = New System.Windows.Forms.ToolStripSeparator()
    Me.ContextM.SuspendLayout()
    Me.BarB.SuspendLayout()
    Me.SuspendLayout()
    '
    'TaskIcon
    '
    Me.TaskIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
    Me.TaskIcon.BalloonTipTitle = "MemFree 1.0"
    Me.TaskIcon.ContextMenuStrip = Me.ContextM
    Me.TaskIcon.Icon = CType(resources.GetObject("TaskIcon.Icon"), System.Drawing.Icon)
    Me.TaskIcon.Text = "NotifyIcon1"
    Me.TaskIcon.Visible = True
    '
    'ContextM
    '
    Me.ContextM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Anzeigen, Me.M_Minimieren, Me.Sep0, Me.M_Sprache, Me.Sep1, Me.M_Farbe, Me.Sep2, Me.M_Messung, Me.Sep3, Me.M_Refresh, Me.Sep4, Me.M_Prozess, Me.Sep5, Me.M_Homepage, Me.M_Hinweis, Me.M_Info, Me.Sep6, Me.M_Werbung, Me.Sep7, Me.M_Schließen})
    Me.ContextM.Name = "ContextMenuStrip1"
    Me.ContextM.Size = New System.Drawing.Size(185, 316)
    '
    'M_Werbung
    '
    Me.M_Werbung.Image = My.Resources.Resources.Freeware_de_Icon
    Me.M_Werbung.Name = "M_Werbung"
    Me.M_Werbung.Size = New System.Drawing.Size(184, 22)
    Me.M_Werbung.Text = "Freeware.de"
    '
    'M_Anzeigen
    '
    Me.M_Anzeigen.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.M_Anzeigen.Image = My.Resources.Resources.view04
    Me.M_Anzeigen.Name = "M_Anzeigen"
    Me.M_Anzeigen.Size = New System.Drawing.Size(184, 22)
    Me.M_Anzeigen.Text = "&Anzeigen"
    '
    'M_Minimieren
    '
    Me.M_Minimieren.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.M_Minimieren.Image = My.Resources.Resources.totray
    Me.M_Minimieren.Name = "M_Minimieren"
    Me.M_Minimieren.Size = New System.Drawing.Size(184, 22)
    Me.M_Minimieren.Text = "&Minimieren"
    '
    'Sep0
    '
    Me.Sep0.Name = "Sep0"
    Me.Sep0.Size = New System.Drawing.Size(181, 6)
    '
    'M_Sprache
    '
    Me.M_Sprache.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Deutsch, Me.Sep11, Me.M_Englisch})
    Me.M_Sprache.Image = My.Resources.Resources.flag_de
    Me.M_Sprache.Name = "M_Sprache"
    Me.M_Sprache.Size = New System.Drawing.Size(184, 22)
    Me.M_Sprache.Text = "&Sprache"
    '
    'M_Deutsch
    '
    Me.M_Deutsch.Name = "M_Deutsch"
    Me.M_Deutsch.Size = New System.Drawing.Size(123, 22)
    Me.M_Deutsch.Text = "&Deutsch"
    '
    'Sep11
    '
    Me.Sep11.Name = "Sep11"
    Me.Sep11.Size = New System.Drawing.Size(120, 6)
    '
    'M_Englisch
    '
    Me.M_Englisch.Name = "M_Englisch"
    Me.M_Englisch.Size = New System.Drawing.Size(123, 22)
    Me.M_Englisch.Text = "&Englisch"
    '
    'Sep1
    '
    Me.Sep1.Name = "Sep1"
    Me.Sep1.Size = New System.Drawing.Size(181, 6)
    '
    'M_Farbe
    '
    Me.M_Farbe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Blau, Me.Sep21, Me.M_Grun, Me.Sep22, Me.M_Gelb, Me.Sep23, Me.M_Weis, Me.Sep24, Me.M_Redd, Me.Sep25, Me.M_Oran, Me.Sep26, Me.M_Viol})
    Me.M_Farbe.Image = My.Resources.Resources.wit0251
    Me.M_Farbe.Name = "M_Farbe"
    Me.M_Farbe.Size = New System.Drawing.Size(184, 22)
    Me.M_Farbe.Text = "Symbol&farbe"
    '
    'M_Blau
    '
    Me.M_Blau.Name = "M_Blau"
    Me.M_Blau.Size = New System.Drawing.Size(120, 22)
    Me.M_Blau.Text = "&Blau"
    '
    'Sep21
    '
    Me.Sep21.Name = "Sep21"
    Me.Sep21.Size = New System.Drawing.Size(117, 6)
    '
    'M_Grun
    '
    Me.M_Grun.Name = "M_Grun"
    Me.M_Grun.Size = New System.Drawing.Size(120, 22)
    Me.M_Grun.Text = "&Grün"
    '
    'Sep22
    '
    Me.Sep22.Name = "Sep22"
    Me.Sep22.Size = New System.Drawing.Size(117, 6)
    '
    'M_Gelb
    '
    Me.M_Gelb.Name = "M_Gelb"
    Me.M_Gelb.Size = New System.Drawing.Size(120, 22)
    Me.M_Gelb.Text = "G&elb"
    '
    'Sep23
    '
    Me.Sep23.Name = "Sep23"
    Me.Sep23.Size = New System.Drawing.Size(117, 6)
    '
    'M_Weis
    '
    Me.M_Weis.Name = "M_Weis"
    Me.M_Weis.Size = New System.Drawing.Size(120, 22)
    Me.M_Weis.Text = "&Weiss"
    '
    'Sep24
    '
    Me.Sep24.Name = "Sep24"
    Me.Sep24.Size = New System.Drawing.Size(117, 6)
    '
    'M_Redd
    '
    Me.M_Redd.Name = "M_Redd"
    Me.M_Redd.Size = New System.Drawing.Size(120, 22)
    Me.M_Redd.Text = "&Rot"
    '
    'Sep25
    '
    Me.Sep25.Name = "Sep25"
    Me.Sep25.Size = New System.Drawing.Size(117, 6)
    '
    'M_Oran
    '
    Me.M_Oran.Name = "M_Oran"
    Me.M_Oran.Size = New System.Drawing.Size(120, 22)
    Me.M_Oran.Text = "&Orange"
    '
    'Sep26
    '
    Me.Sep26.Name = "Sep26"
    Me.Sep26.Size = New System.Drawing.Size(117, 6)
    '
    'M_Viol
    '
    Me.M_Viol.Name = "M_Viol"
    Me.M_Viol.Size = New System.Drawing.Size(120, 22)
    Me.M_Viol.Text = "&Violett"
    '
    'Sep2
    '
    Me.Sep2.Name = "Sep2"
    Me.Sep2.Size = New System.Drawing.Size(181, 6)
    '
    'M_Messung
    '
    Me.M_Messung.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Halb, Me.M_Voll})
    Me.M_Messung.Image = My.Resources.Resources.messfull
    Me.M_Messung.Name = "M_Messung"
    Me.M_Messung.Size = New System.Drawing.Size(184, 22)
    Me.M_Messung.Text = "&Messbereich"
    '
    'M_Halb
    '
    Me.M_Halb.Name = "M_Halb"
    Me.M_Halb.Size = New System.Drawing.Size(127, 22)
    Me.M_Halb.Text = "&50-100%"
    '
    'M_Voll
    '
    Me.M_Voll.Name = "M_Voll"
    Me.M_Voll.Size = New System.Drawing.Size(127, 22)
    Me.M_Voll.Text = "0-&100%"
    '
    'Sep3
    '
    Me.Sep3.Name = "Sep3"
    Me.Sep3.Size = New System.Drawing.Size(181, 6)
    '
    'M_Refresh
    '
    Me.M_Refresh.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_Refresh05, Me.M_Refresh10, Me.M_Refresh20})
    Me.M_Refresh.Image = My.Resources.Resources.aktuell02
    Me.M_Refresh.Name = "M_Refresh"
    Me.M_Refresh.Size = New System.Drawing.Size(184, 22)
    Me.M_Refresh.Text = "A&ktualisieren"
    '
    'M_Refresh05
    '
    Me.M_Refresh05.Name = "M_Refresh05"
    Me.M_Refresh05.Size = New System.Drawing.Size(143, 22)
    Me.M_Refresh05.Text = "alle 0,5 sec."
    '
    'M_Refresh10
    '
    Me.M_Refresh10.Name = "M_Refresh10"
    Me.M_Refresh10.Size = New System.Drawing.Size(143, 22)
    Me.M_Refresh10.Text = "alle 1,0 sec."
    '
    'M_Refresh20
    '
    Me.M_Refresh20.Name = "M_Refresh20"
    Me.M_Refresh20.Size = New System.Drawing.Size(143, 22)
    Me.M_Refresh20.Text = "alle 2,0 sec"
    '
    'Sep4
    '
    Me.Sep4.Name = "Sep4"
    Me.Sep4.Size = New System.Drawing.Size(181, 6)
    '
    'M_Prozess
    '
    Me.M_Prozess.Image = My.Resources.Resources.run
    Me.M_Prozess.Name = "M_Prozess"
    Me.M_Prozess.Size = New System.Drawing.Size(184, 22)
    Me.M_Prozess.Text = "&Prozesse anzeigen"
    '
    'Sep5
    '
    Me.Sep5.Name = "Sep5"
    Me.Sep5.Size = New System.Drawing.Size(181, 6)
    '
    'M_Homepage
    '
    Me.M_Homepage.Image = My.Resources.Resources.download
    Me.M_Homepage.Name = "M_Homepage"
    Me.M_Homepage.Size = New System.Drawing.Size(184, 22)
    Me.M_Homepage.Text = "&Homepage"
    '
    'M_Hinweis
    '
    Me.M_Hinweis.Name = "M_Hinweis"
    Me.M_Hinweis.Size = New System.Drawing.Size(184, 22)
    Me.M_Hinweis.Text = "Hin&weis"
    '
    'M_Info
    '
    Me.M_Info.Image = My.Resources.Resources.info
    Me.M_Info.Name = "M_Info"
    Me.M_Info.Size = New System.Drawing.Size(184, 22)
    Me.M_Info.Text = "&Info"
    '
    'Sep6
    '
    Me.Sep6.Name = "Sep6"
    Me.Sep6.Size = New System.Drawing.Size(181, 6)
    '
    'M_Schließen
    '
    Me.M_Schließen.Image = CType(resources.GetObject("M_Schließen.Image"), System.Drawing.Image)
    Me.M_Schließen.Name = "M_Schließen"
    Me.M_Schließen.Size = New System.Drawing.Size(184, 22)
    Me.M_Schließen.Text = "&Schließen"
    '
    'TimerRefresh
    '
    Me.TimerRefresh.Interval = 1000
    '
    'BezP
    '
    Me.BezP.AutoSize = True
    Me.BezP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BezP.Location = New System.Drawing.Point(12, 19)
    Me.BezP.Name = "BezP"
    Me.BezP.Size = New System.Drawing.Size(152, 13)
    Me.BezP.TabIndex = 0
    Me.BezP.Text = "Freier physikalischer Speicher:"
    '
    'InfoP
    '
    Me.InfoP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.InfoP.Location = New System.Drawing.Point(168, 15)
    Me.InfoP.Name = "InfoP"
    Me.InfoP.Size = New System.Drawing.Size(249, 17)
    Me.InfoP.TabIndex = 1
    Me.InfoP.Text = "0 Bytes"
    Me.InfoP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'ProBar1
    '
    Me.ProBar1.Location = New System.Drawing.Point(12, 156)
    Me.ProBar1.Name = "ProBar1"
    Me.ProBar1.Size = New System.Drawing.Size(402, 23)
    Me.ProBar1.TabIndex = 2
    '
    'ToolN
    '
    Me.ToolN.AutomaticDelay = 250
    '
    'MessB
    '
    Me.MessB.BackColor = System.Drawing.Color.Gainsboro
    Me.MessB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.MessB.Location = New System.Drawing.Point(12, 60)
    Me.MessB.Name = "MessB"
    Me.MessB.Size = New System.Drawing.Size(402, 12)
    Me.MessB.TabIndex = 5
    '
    'MessH
    '
    Me.MessH.BackColor = System.Drawing.Color.White
    Me.MessH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.MessH.Location = New System.Drawing.Point(12, 130)
    Me.MessH.Name = "MessH"
    Me.MessH.Size = New System.Drawing.Size(402, 20)
    Me.MessH.TabIndex = 6
    '
    'BarB
    '
    Me.BarB.BackColor = System.Drawing.Color.White
    Me.BarB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BarB.Controls.Add(Me.BarBLabel)
    Me.BarB.Location = New System.Drawing.Point(12, 35)
    Me.BarB.Name = "BarB"
    Me.BarB.Size = New System.Drawing.Size(402, 26)
    Me.BarB.TabIndex = 7
    '
    'BarBLabel
    '
    Me.BarBLabel.AutoSize = True
    Me.BarBLabel.Location = New System.Drawing.Point(3, 6)
    Me.BarBLabel.Name = "BarBLabel"
    Me.BarBLabel.Size = New System.Drawing.Size(24, 13)
    Me.BarBLabel.TabIndex = 0
    Me.BarBLabel.Text = "Frei"
    '
    'BarH
    '
    Me.BarH.BackColor = System.Drawing.Color.Black
    Me.BarH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.BarH.Location = New System.Drawing.Point(12, 104)
    Me.BarH.Name = "BarH"
    Me.BarH.Size = New System.Drawing.Size(402, 20)
    Me.BarH.TabIndex = 8
    '
    'TimerStart
    '
    Me.TimerStart.Enabled = True
    Me.TimerStart.Interval = 1500
    '
    'Sep7
    '
    Me.Sep7.Name = "Sep7"
    Me.Sep7.Size = New System.Drawing.Size(181, 6)
    '
    'Form1
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(430, 88)
    Me.ContextMenuStrip = Me.ContextM
    Me.Controls.Add(Me.MessB)
    Me.Controls.Add(Me.BarB)
    Me.Controls.Add(Me.BezP)
    Me.Controls.Add(Me.InfoP)
    Me.Controls.Add(Me.BarH)
    Me.Controls.Add(Me.MessH)
    Me.Controls.Add(Me.ProBar1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "Form1"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "MemFree 1.8"
    Me.ContextM.ResumeLayout(False)
    Me.BarB.ResumeLayout(False)
    Me.BarB.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TaskIcon As System.Windows.Forms.NotifyIcon
  Friend WithEvents TimerRefresh As System.Windows.Forms.Timer
  Friend WithEvents BezP As System.Windows.Forms.Label
  Friend WithEvents InfoP As System.Windows.Forms.Label
  Friend WithEvents ProBar1 As System.Windows.Forms.ProgressBar
  Friend WithEvents ContextM As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents Sep1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Schließen As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Sprache As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Deutsch As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep11 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Englisch As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Farbe As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Blau As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep21 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Grun As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep22 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Gelb As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Messung As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Halb As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Voll As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep23 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Weis As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep24 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Redd As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Homepage As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Anzeigen As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Minimieren As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep0 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolN As System.Windows.Forms.ToolTip
  Friend WithEvents MessB As System.Windows.Forms.Panel
  Friend WithEvents MessH As System.Windows.Forms.Panel
  Friend WithEvents BarB As System.Windows.Forms.Panel
  Friend WithEvents BarH As System.Windows.Forms.Panel
  Friend WithEvents Sep25 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Oran As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep26 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Viol As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Refresh As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Refresh05 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Refresh10 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Refresh20 As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Info As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TimerStart As System.Windows.Forms.Timer
  Friend WithEvents BarBLabel As System.Windows.Forms.Label
  Friend WithEvents M_Prozess As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep6 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents M_Hinweis As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents M_Werbung As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents Sep7 As System.Windows.Forms.ToolStripSeparator

End Class
