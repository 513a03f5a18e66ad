Public Class image

End Class
