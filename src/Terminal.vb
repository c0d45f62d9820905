''' <summary>
''' Shown and hidden from Olaylar › Terminal in Form1. Nothing writes to it yet.
''' </summary>
Public Class Terminal

End Class
