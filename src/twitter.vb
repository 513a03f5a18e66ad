Public Class twitter

End Class
