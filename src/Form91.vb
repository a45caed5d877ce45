''' <summary>
''' Shows the Spenden RTF resource and copies the selected text, or all text when none is selected,
''' to the clipboard.
''' </summary>
Public Class Form91

    Private Sub Form91_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RichBox1.Rtf = My.Resources.Spenden

    End Sub

    Private Sub But_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_OK.Click

        Me.Close()

    End Sub

    Private Sub But_Copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But_Copy.Click
        ' Errors from the clipboard calls are ignored, and execution continues with the next
        ' statement.
        On Error Resume Next
        Clipboard.Clear()
        If RichBox1.SelectedText <> "" Then
            Clipboard.SetText(RichBox1.SelectedText)
        Else
            Clipboard.SetText(RichBox1.Text)
        End If
        RichBox1.Focus()
        On Error GoTo 0
    End Sub

    Private Sub RichBox1_MouseUp(sender As Object, e As MouseEventArgs) Handles RichBox1.MouseUp
        ' The button state is only updated on mouse release, so selections made with the keyboard
        ' don't change it.
        If (RichBox1.SelectedText.Length > 0) Then
            But_Copy.Enabled = True
        Else
            But_Copy.Enabled = False
        End If
    End Sub

End Class
