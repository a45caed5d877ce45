<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form91
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form91))
        Me.RichBox1 = New System.Windows.Forms.RichTextBox()
        Me.But_OK = New System.Windows.Forms.Button()
        Me.But_Copy = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichBox1
        '
        Me.RichBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichBox1.Location = New System.Drawing.Point(0, 12)
        Me.RichBox1.Name = "RichBox1"
        Me.RichBox1.Size = New System.Drawing.Size(612, 450)
        Me.RichBox1.TabIndex = 0
        Me.RichBox1.TabStop = False
        Me.RichBox1.Text = ""
        '
        'But_OK
        '
        Me.But_OK.Location = New System.Drawing.Point(544, 473)
        Me.But_OK.Name = "But_OK"
        Me.But_OK.Size = New System.Drawing.Size(68, 24)
        Me.But_OK.TabIndex = 2
        Me.But_OK.Text = "&OK"
        Me.But_OK.UseVisualStyleBackColor = True
        '
        'But_Copy
        '
        Me.But_Copy.Enabled = False
        Me.But_Copy.Image = My.Resources.Resources.copy_16
        Me.But_Copy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.But_Copy.Location = New System.Drawing.Point(442, 473)
        Me.But_Copy.Name = "But_Copy"
        Me.But_Copy.Size = New System.Drawing.Size(96, 24)
        Me.But_Copy.TabIndex = 1
        Me.But_Copy.Text = "Kopieren"
        Me.But_Copy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.But_Copy.UseVisualStyleBackColor = True
        '
        'Form91
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 509)
        Me.Controls.Add(Me.But_OK)
        Me.Controls.Add(Me.But_Copy)
        Me.Controls.Add(Me.RichBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form91"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hinweis"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents But_OK As System.Windows.Forms.Button
    Friend WithEvents But_Copy As System.Windows.Forms.Button
End Class
