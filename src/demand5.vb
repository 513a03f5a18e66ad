Public Class demand5

End Class
