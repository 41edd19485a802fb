Public Class Form26

End Class
