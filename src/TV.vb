Public Class TV

End Class
