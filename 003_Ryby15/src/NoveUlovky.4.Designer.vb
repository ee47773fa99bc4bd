Partial Class NoveUlovky
    Inherits System.Windows.Forms.Form

End Class
