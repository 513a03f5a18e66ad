Public Class _4

End Class
