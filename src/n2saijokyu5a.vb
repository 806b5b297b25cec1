''' <summary>
''' The answer n2saijokyu5 gives when Button1 is clicked off its spot.
''' </summary>
Public Class n2saijokyu5a
End Class
