Public Class bbc

End Class
