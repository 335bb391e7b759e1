Partial Public Class EnseiLanc
    Inherits System.Windows.Forms.Form

End Class
