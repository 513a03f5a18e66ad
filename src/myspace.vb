Public Class myspace

End Class
