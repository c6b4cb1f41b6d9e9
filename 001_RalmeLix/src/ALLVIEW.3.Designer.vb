Partial Class ALLView
    Inherits System.Windows.Forms.Form

End Class
