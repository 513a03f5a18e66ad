Public Class ItvPlayerForm

End Class
