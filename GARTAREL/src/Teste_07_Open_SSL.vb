' A Windows form that signs a test phrase with OpenSSL and can list the computers under a WinNT
' directory path. The signing button reads the key file back and warns if its joined text differs
' from the expected phrase. It then signs that file with SHA-1 and Base64-encodes the signature
' through two waited Shell calls, and shows the result and its length. mHashCode carries the
' encoded signature from the read-back step to the text boxes.
Option Explicit On

Imports System.IO.Ports
Imports System
Imports System.IO
Imports System.Threading
Imports Microsoft.VisualBasic
Imports System.DirectoryServices
Imports Microsoft.Win32

Public Class Teste_07_Open_SSL

    ''' <summary>
    ''' Holds the Base64 signature read from f2.txt; it is reset to empty before each read, so it
    ''' reflects only the latest click.
    ''' </summary>
    Dim mHashCode As String


    Private Sub Teste_07_Open_SSL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()
    End Sub
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        Dim oDir As DirectoryEntry = New DirectoryEntry()
        oDir.Path = "WinNT://BELDAVEL"
        ' Only children whose schema class is "Computer" are shown, one message box each.
        For Each CompObj As DirectoryEntry In oDir.Children
            If CompObj.SchemaClassName = "Computer" Then
                MsgBox(CompObj.Name)
            End If
        Next
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sHashFilePem As Object
        Dim f1 As Object
        Dim f2 As Object
        Dim sHashFile As Object


        TextBox4.Text = ""
        ' Len("") is 0, so the length box starts at "0".
        TextBox3.Text = CStr(Len(""))
        sHashFilePem = "c:\L2000Temp\L2000Pri.pem"
        f1 = "c:\L2000Temp\f1.txt"
        f2 = "c:\L2000Temp\f2.txt"
        sHashFile = "c:\L2000Temp\Chave.txt"

        ''=============================================================
        ''========== Código para gravção da frase a testar
        Dim sName As Object = "2011-01-01;2011-01-05T10:40:24;FT J/00001;60.00;"

        '==============================================================

        '==============================================================
        '==============================================================
        ' ler e fazer teste de igualdade
        '==============================================================
        Dim myfile As System.IO.StreamReader
        Dim line As String
        Dim linetotal As Object


        myfile = New System.IO.StreamReader("c:\L2000Temp\Chave.txt")
        ' Line breaks are dropped, so lines "a;" and "b;" compare as "a;b;". The final ReadLine
        ' returns Nothing, which adds nothing.
        Do
            line = myfile.ReadLine

            linetotal = linetotal + line
        Loop Until line Is Nothing
        myfile.Close()
        myfile.Dispose()

        ' A mismatch only warns; signing still goes ahead on the file as it stands.
        If linetotal <> sName Then
            MsgBox("Not Equal:" & vbCrLf & sName & vbCrLf & vbCrLf & linetotal)
        End If
        sString2.Text = CStr(linetotal)

        ' Signs the raw bytes of Chave.txt, not the joined text, with the private key in the PEM
        ' file.
        Shell("e:\openssl\bin\openssl.exe dgst -sha1 -sign " & sHashFilePem & " -out " & f1 & " -binary " & sHashFile, AppWinStyle.MinimizedFocus, True)
        ' Shell waits for the signing step to finish writing f1
        ' before it is Base64-encoded.
        ' -A writes the Base64 on a single line.
        Shell("e:\openssl\bin\openssl.exe enc  -in " & f1 & " -out " & f2 & " -base64 -A", AppWinStyle.MinimizedFocus, True)

        Try
            mHashCode = ""
            Dim myfile2 As System.IO.StreamReader
            Dim line2 As String
            myfile2 = New System.IO.StreamReader("c:\L2000Temp\f2.txt")
            Do
                line2 = myfile2.ReadLine
                mHashCode += line2
            Loop Until line2 Is Nothing
            myfile2.Close()
            myfile2.Dispose()

        Catch ex As Exception
            MsgBox("Erro de leitura do f2.txt" & ex.ToString)
            Exit Sub
        End Try


        TextBox4.Text = mHashCode & vbCrLf
        ' For example, a 128-byte signature encodes to 172 Base64 characters, 43 groups of four.
        TextBox3.Text = CStr(Len(Trim(mHashCode)))

        MsgBox("Success!")
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

    End Sub
End Class
