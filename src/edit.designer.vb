Partial Class edit
    Inherits System.Windows.Forms.Form

End Class
