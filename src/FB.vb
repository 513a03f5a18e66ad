Public Class FB

End Class
