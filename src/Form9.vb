''' <summary>
''' On load, writes the application's assembly version, prefixed by "Version ", into BEZ2.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'App Info auslesen
        BEZ2.Text = "Version " + My.Application.Info.Version.ToString
    End Sub

End Class
