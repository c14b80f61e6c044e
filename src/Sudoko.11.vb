Partial Public Class Sudoko
    Inherits System.Windows.Forms.Form

End Class
