' Shows a waiting form that, on its first activation, repeatedly tries to open the file given by
' Lasernet1 through the Apollo API. The form disposes itself once an open succeeds.
Imports Apollo

Public Class AbreFicheiro
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set on load and cleared on first activation, so the open runs once even though Activated
    ''' fires again on every refocus.
    ''' </summary>
    Dim mActive As Boolean

    Private Sub AbreFicheiro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "O ficheiro " + mFileid
        Label3.Visible = False
        mactive = True
    End Sub

    Public Function xTryOpen()
        ' Open File
        Dim NomeFich As Object
        Dim UseInd As String
        Dim Alias_Renamed As Object, X As Object
        NomeFich = Lasernet1.mFileid
        UseInd = Lasernet1.mUseind
        Alias_Renamed = Lasernet1.mAlias
        X = 0
        rc = 0
        Label3.Visible = True
        ' Retries while rc is 0, at most 100 passes 50 ms apart (about 5 seconds); an unmatched
        ' UseInd keeps rc at 0 for all passes.
        While (rc = 0) And (X < 100)
            If UseInd = "SHARE" Then
                rc = APOLLOAPI.sx_Use(NomeFich, Alias_Renamed, OPEN_READONLY, SDEFOX)
            ElseIf UseInd = "EXCLUSIVE" Then
                rc = APOLLOAPI.sx_Use(NomeFich, Alias_Renamed, OPEN_EXCLUSIVE, SDEFOX)
            ElseIf UseInd = "RW" Then
                rc = APOLLOAPI.sx_Use(NomeFich, Alias_Renamed, OPEN_READWRITE, SDEFOX)
            End If
            X = X + 1
            System.Threading.Thread.Sleep(50)
        End While
        ' Only a positive rc disposes the form; both paths return True.
        If rc > 0 Then
            Call APOLLOAPI.sx_SetTranslate(-1)
            Call APOLLOAPI.sx_SetDeleted(-1)
            Me.Dispose()
            xTryOpen = True
        Else
            Label3.Visible = False
            xTryOpen = True
        End If
    End Function

    Private Sub AbreFicheiro_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If mActive = True Then
            ' Labels are painted before the blocking retry loop runs on the UI thread.
            Me.Refresh()
            Label1.Refresh()
            Label2.Refresh()
            Label3.Refresh()
            mactive = False
            xTryOpen()
        End If
    End Sub
End Class
