Public Class Lovefilm

End Class
