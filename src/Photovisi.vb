Public Class Photovisi

End Class
