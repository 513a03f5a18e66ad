Public Class Audio

End Class
