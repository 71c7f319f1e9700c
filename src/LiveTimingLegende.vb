''' <summary>
''' Empty form class with no members of its own.
''' </summary>
Public Class LiveTimingLegende
End Class
