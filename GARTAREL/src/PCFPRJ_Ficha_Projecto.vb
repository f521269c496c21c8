''' <summary>
''' Declares a public class; this declaration itself defines no members, fields or behaviour.
''' </summary>
Public Class PCFPRJ_Ficha_Projecto

End Class
