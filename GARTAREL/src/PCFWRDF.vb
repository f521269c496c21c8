' Companion form of the editor PCFWRD, which creates one with itself and shows it nowhere.
Public Class PCFWRDF
End Class
