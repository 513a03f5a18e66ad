Public Class wiki

End Class
