Partial Class końcówka_fi_20_20
    Inherits System.Windows.Forms.Form

End Class
