Public Class Document

End Class
