Partial Class PCFFCT_Faturas_de_Cliente
    Inherits System.Windows.Forms.Form

End Class
