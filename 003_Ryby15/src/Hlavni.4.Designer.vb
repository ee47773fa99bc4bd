Partial Class Hlavni
    Inherits System.Windows.Forms.Form

End Class
