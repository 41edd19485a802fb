Public Class Form13

End Class
