Partial Class ZaznamyUlovku
    Inherits System.Windows.Forms.Form

End Class
