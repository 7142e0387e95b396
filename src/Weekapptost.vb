Partial Class weekappt
    Inherits System.Windows.Forms.Form

End Class
