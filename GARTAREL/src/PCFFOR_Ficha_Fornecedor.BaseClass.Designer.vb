Partial Class PCFFOR_Ficha_Fornecedor
    Inherits System.Windows.Forms.Form

End Class
