Partial Class PCFN01_Main_Ver4
    Inherits System.Windows.Forms.Form

End Class
