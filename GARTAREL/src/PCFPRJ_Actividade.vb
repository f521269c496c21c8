''' <summary>
''' Declares an empty public class with no fields, methods or behavior.
''' </summary>
Public Class PCFPRJ_Actividade

End Class
