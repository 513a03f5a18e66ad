Public Class archive

End Class
