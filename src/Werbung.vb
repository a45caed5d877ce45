''' <summary>
''' The "Freeware.de" dialog that Form1.M_Werbung_Click shows; it holds only the picture.
''' </summary>
Public Class Werbung

End Class
