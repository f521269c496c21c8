Partial Class PCFS80_Lista_Transacções
    Inherits System.Windows.Forms.Form

End Class
