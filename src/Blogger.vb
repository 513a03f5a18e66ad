Public Class Blogger

End Class
