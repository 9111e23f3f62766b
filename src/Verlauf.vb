''' <summary>
''' History window. Mein_Super_Taschenrechner adds a line "a + b = c" to ListBox1 for each result
''' and keeps the window 315 px right of its own left edge.
''' </summary>
Public Class Verlauf

End Class
