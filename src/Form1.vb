''' <summary>
''' The help window, opened from the main menu's Help item.
''' </summary>
Public Class Form1

End Class
