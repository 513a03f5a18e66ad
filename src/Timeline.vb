Public Class Timeline

End Class
