Public Class video

End Class
