''' <summary>
''' Help window for the main calculator, opened from the menu "?" and "Hilfe".
''' </summary>
Public Class Hilfemenü

End Class
