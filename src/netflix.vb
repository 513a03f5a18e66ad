Public Class netflix

End Class
