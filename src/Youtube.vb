Public Class Youtube

End Class
