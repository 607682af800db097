Partial Class fmOptions
    Inherits System.Windows.Forms.Form

End Class
