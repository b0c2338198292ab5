Public Class łączniki

End Class
