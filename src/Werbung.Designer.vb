<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Werbung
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
        Me.PopupPic = New System.Windows.Forms.PictureBox()
        CType(Me.PopupPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PopupPic
        '
        Me.PopupPic.Image = My.Resources.Resources.Freeware_de_Popup
        Me.PopupPic.Location = New System.Drawing.Point(0, 0)
        Me.PopupPic.Name = "PopupPic"
        Me.PopupPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PopupPic.TabIndex = 0
        Me.PopupPic.TabStop = False
        '
        'Werbung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(278, 126)
        Me.Controls.Add(Me.PopupPic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Werbung"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Freeware.de"
        CType(Me.PopupPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PopupPic As System.Windows.Forms.PictureBox
End Class
