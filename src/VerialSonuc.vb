Public Class VerialSonuc

End Class
