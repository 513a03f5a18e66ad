Public Class linked

End Class
