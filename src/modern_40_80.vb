Public Class modern_40_80

End Class
