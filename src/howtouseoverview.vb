' Declares an empty public class that has no members or behavior.
Namespace marketwatcheryahoo
Public Class howtouseoverview

End Class
End Namespace
