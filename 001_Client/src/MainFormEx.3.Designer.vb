Partial Class MainFormEx
    Inherits System.Windows.Forms.Form

End Class
