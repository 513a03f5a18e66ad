Public Class ebook

End Class
