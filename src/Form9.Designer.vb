<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Me.BEZ3 = New System.Windows.Forms.Label()
        Me.BEZ4 = New System.Windows.Forms.Label()
        Me.BEZ2 = New System.Windows.Forms.Label()
        Me.IconPic = New System.Windows.Forms.PictureBox()
        Me.BEZ1 = New System.Windows.Forms.Label()
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BEZ3
        '
        Me.BEZ3.AutoSize = True
        Me.BEZ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BEZ3.Location = New System.Drawing.Point(107, 63)
        Me.BEZ3.Name = "BEZ3"
        Me.BEZ3.Size = New System.Drawing.Size(51, 13)
        Me.BEZ3.TabIndex = 7
        Me.BEZ3.Text = "Freeware"
        '
        'BEZ4
        '
        Me.BEZ4.AutoSize = True
        Me.BEZ4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BEZ4.Location = New System.Drawing.Point(106, 99)
        Me.BEZ4.Name = "BEZ4"
        Me.BEZ4.Size = New System.Drawing.Size(160, 13)
        Me.BEZ4.TabIndex = 5
        Me.BEZ4.Text = " © Jan Beispielmann 2010 - 2014"
        '
        'BEZ2
        '
        Me.BEZ2.AutoSize = True
        Me.BEZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BEZ2.Location = New System.Drawing.Point(107, 41)
        Me.BEZ2.Name = "BEZ2"
        Me.BEZ2.Size = New System.Drawing.Size(10, 13)
        Me.BEZ2.TabIndex = 4
        Me.BEZ2.Text = "-"
        '
        'IconPic
        '
        Me.IconPic.Image = My.Resources.Resources.memfree55
        Me.IconPic.Location = New System.Drawing.Point(27, 12)
        Me.IconPic.Name = "IconPic"
        Me.IconPic.Size = New System.Drawing.Size(55, 55)
        Me.IconPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.IconPic.TabIndex = 22
        Me.IconPic.TabStop = False
        '
        'BEZ1
        '
        Me.BEZ1.AutoSize = True
        Me.BEZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BEZ1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BEZ1.Location = New System.Drawing.Point(107, 9)
        Me.BEZ1.Name = "BEZ1"
        Me.BEZ1.Size = New System.Drawing.Size(100, 24)
        Me.BEZ1.TabIndex = 23
        Me.BEZ1.Text = "MemFree"
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(278, 126)
        Me.Controls.Add(Me.IconPic)
        Me.Controls.Add(Me.BEZ1)
        Me.Controls.Add(Me.BEZ2)
        Me.Controls.Add(Me.BEZ3)
        Me.Controls.Add(Me.BEZ4)
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informationen ..."
        CType(Me.IconPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BEZ3 As System.Windows.Forms.Label
    Friend WithEvents BEZ4 As System.Windows.Forms.Label
    Friend WithEvents BEZ2 As System.Windows.Forms.Label
    Friend WithEvents IconPic As System.Windows.Forms.PictureBox
    Friend WithEvents BEZ1 As System.Windows.Forms.Label
End Class
