' A test form with one action per button: it reads a table through an OLE DB provider into a
' DataView and browses it, checks registry keys for installed application ProgIds and a reporting
' component, and opens a new Word document. The Word button's handler is attached in the
' constructor rather than by a Handles clause.
Imports Microsoft.Win32

Partial Public Class Teste_05_Word

    Public Sub New()
        InitializeComponent()
        ' This wiring must follow InitializeComponent, which creates the button; without it the
        ' Word button would do nothing.
        AddHandler btnCreateWordDoc.Click, AddressOf btnCreateWordDoc_Click
    End Sub

    Private Sub Teste_05_Word_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnBrowseSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseSQL.Click

        Dim connection As OleDb.OleDbConnection      ' This is the Connection 
        Dim sqlDV As DataView                        ' This is dataview to browse


        connection = VFPToolkit.vfpData.SqlConnect("Provider=vfpoledb.1;Data Source='L:\pcffiles\save\NORVALIA.dbf';password='';user id=''")
        sqlDV = VFPToolkit.vfpData.SqlExecute(connection, "Select * from NORVALIA", "CustomerList")
        VFPToolkit.vfpData.SqlDisConnect(connection)


        VFPToolkit.vfpData.Select(sqlDV)
        VFPToolkit.vfpData.Browse()
    End Sub

    Private Sub btnRegistryUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegistryUpdate.Click
        MsgBox("Testar esta opção outra vez")
    End Sub

    Enum MSApplications
        WORD
        ACCESS
        EXCEL
    End Enum

    Private Sub btnCheckApps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckApps.Click
        Dim CurVer As Object
        CurVer = Registry.GetValue("HKEY_CLASSES_ROOT\Word.Application\CurVer", "", Nothing)
        ' GetValue returns Nothing both when the key is missing and when its default value is
        ' missing, because the default passed is Nothing, so both cases report the application as
        ' absent.
        If (CurVer = Nothing) Then
            MsgBox("Word não está instalado")
        Else
            MsgBox(CurVer)
        End If

        CurVer = Registry.GetValue("HKEY_CLASSES_ROOT\Outlook.Application\CurVer", "", Nothing)
        If (CurVer = Nothing) Then
            MsgBox("Outlook não está instalado")
        Else
            MsgBox(CurVer)
        End If

        CurVer = Registry.GetValue("HKEY_CLASSES_ROOT\Excel.Application\CurVer", "", Nothing)
        If (CurVer = Nothing) Then
            MsgBox("Excel não está instalado")
        Else
            MsgBox(CurVer)
        End If

        ' Check for CR version

        CurVer = Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Business Objects\Suite 12.0\Components\ActiveXViewer", "Version", Nothing)
        If (CurVer = Nothing) Then
            MsgBox("CR 2008 SP3 não está instalado")
        Else
            ' This is an exact string match, so any other version, newer ones included, is
            ' reported as wrong.
            If CurVer <> "12.3.0.601" Then
                MsgBox("Versão errada")
            Else
                MsgBox("Crystal Reports " & CurVer)
            End If
        End If

        Dim sname As String = "TEST123\TEST"
        Dim rkey As RegistryKey

        ' The key is opened read-only under the current user; if it exists it is closed at once,
        ' since only its existence is checked.
        rkey = Registry.CurrentUser.OpenSubKey(sname, False)
        If rkey Is Nothing Then
            MsgBox("Registry key não existe")
            Exit Sub
        Else
            MsgBox("Registry key existe")
            rkey.Close()
        End If

    End Sub

    ' "Acesso directo ao Word": opens Word (a host, made by its ProgId) with a new document.
    Private Sub btnCreateWordDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Late binding by ProgId throws if the ProgId is not registered; Word is shown only after
        ' the document is added.
        Dim oWord As Object = CreateObject("Word.Application")
        oWord.Documents.Add()
        oWord.Visible = True
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Disposing the form closes it and releases its controls.
        Me.Dispose()
    End Sub
End Class
