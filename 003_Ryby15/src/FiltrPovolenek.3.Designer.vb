Partial Class FiltrPovolenek
    Inherits System.Windows.Forms.Form

End Class
