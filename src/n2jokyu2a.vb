''' <summary>
''' Sub window 1 of n2jokyu2; n2jokyu2b reads where the player has dragged it.
''' </summary>
Public Class n2jokyu2a
End Class
