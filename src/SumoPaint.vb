Public Class SumoPaint

End Class
