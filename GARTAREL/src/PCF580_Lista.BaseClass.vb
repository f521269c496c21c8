Partial Public Class PCF580_Lista
    Inherits System.Windows.Forms.Form

End Class
