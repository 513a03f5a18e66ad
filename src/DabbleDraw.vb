Public Class DabbleDraw

End Class
