' A contact of the CRM agenda: NORVALIA_CRM_Agenda binds its schedule's contacts to Id and Name.
Public Class Contacto
    Public Property Id As Integer
    Public Property Name As String

    Public Sub New(ByVal id As Integer, ByVal name As String)
        Me.Id = id
        Me.Name = name
    End Sub
End Class
