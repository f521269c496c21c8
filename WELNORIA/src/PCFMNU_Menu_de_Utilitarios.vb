Partial Public Class PCFMNU_Menu_de_Utilitarios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with Dim at class level, so these string fields are private to this form.
    ''' </summary>
    Dim mUCountry As String
    Dim mUCompany As String
    Dim mUSigla As String
    Dim mUContrib As String
    Dim mGood As String

    Private components As System.ComponentModel.IContainer

End Class
