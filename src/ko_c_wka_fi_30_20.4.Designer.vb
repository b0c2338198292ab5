Partial Class końcówka_fi_30_20
    Inherits System.Windows.Forms.Form

End Class
