Public Class mindmap

End Class
