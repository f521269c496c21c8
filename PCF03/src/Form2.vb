''' <summary>
''' Shows and edits four appSettings values of the program's config file: a temp folder, a .pfx file
''' path, a user ID and a password. On load and after each save, xGetConfig refreshes the
''' appSettings section and fills the four text boxes, with a "not found" text in the box of any
''' missing key. Save reopens the config file, adds any missing key, writes the boxes' values with
''' the password protected for the current Windows user, then saves. The folder and file buttons
''' only fill the first two boxes, and nothing reaches the file until Save.
''' </summary>
Public Class Form2

    Dim cAppConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(Application.StartupPath + "\" + "PCF03.exe")
    Dim asSettings As System.Configuration.AppSettingsSection = cAppConfig.AppSettings

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'ler configs
        Call xGetConfig()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Reopened on every save, so the values are applied to the file as it is now rather than
        ' to the copy read when the form was created.
        cAppConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(Application.StartupPath + "\" + "PCF03.exe")
        asSettings = cAppConfig.AppSettings

        'alterar configs
        If asSettings.Settings.Item("TempFolder") Is Nothing Then asSettings.Settings.Add("TempFolder", "")
        asSettings.Settings.Item("TempFolder").Value = TextBox1.Text
        ' Item returns Nothing for a missing key, so a missing key is added before its Value
        ' is set.
        If asSettings.Settings.Item("PfxFile") Is Nothing Then asSettings.Settings.Add("PfxFile", "")
        asSettings.Settings.Item("PfxFile").Value = TextBox2.Text
        If asSettings.Settings.Item("UserID") Is Nothing Then asSettings.Settings.Add("UserID", "")
        asSettings.Settings.Item("UserID").Value = TextBox3.Text
        If asSettings.Settings.Item("Pw") Is Nothing Then asSettings.Settings.Add("Pw", "")
        ' The password is kept protected for this Windows user (DPAPI), not as typed; xGetConfig reads it back.
        asSettings.Settings.Item("Pw").Value = Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(TextBox4.Text), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))

        ' ForceSave writes the appSettings section even if the configuration system sees no
        ' change, and Modified limits the save to changed properties; the xGetConfig call after it
        ' then shows what was stored.
        cAppConfig.AppSettings.SectionInformation.ForceSave = True
        cAppConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)

        'ler configs
        Call xGetConfig()

        MsgBox("Dados guardados na App.config", vbInformation, "")

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        ' Dispose closes the form and releases its controls, so the form cannot be shown again
        ' afterwards.
        Me.Dispose()

    End Sub

    Private Sub btnFolder_Click(sender As Object, e As EventArgs) Handles btnFolder.Click

        ' The path is copied only on OK, so Cancel leaves TextBox1 as it was.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    Private Sub btnSign_Click(sender As Object, e As EventArgs) Handles btnSign.Click

        ' The Using block disposes the dialog after use, and the filter lists only .pfx files.
        Using od As New OpenFileDialog()
            od.Filter = "Pfx Files (.pfx)|*.pfx"
            od.InitialDirectory = "C:\L2000Temp"
            If od.ShowDialog() = DialogResult.OK Then
                TextBox2.Text = od.FileName
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Declared without a return type and never assigned, so it returns Nothing and callers use it
    ''' as a procedure. It reads through ConfigurationManager.AppSettings, not cAppConfig, which is
    ''' why the section is refreshed first: without that, values just saved would stay hidden behind
    ''' the cached ones.
    ''' </summary>
    Function xGetConfig()

        System.Configuration.ConfigurationManager.RefreshSection("appSettings")
        Dim cuConfig = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)

        Try
            'Get values
            Dim appSettings As Object = System.Configuration.ConfigurationManager.AppSettings

            Dim value As String

            value = appSettings("TempFolder")
            ' The placeholder text goes into the box, so a Save without editing stores that text
            ' as the key's value.
            If IsNothing(value) Then value = "TempFolder parameter Not found"
            TextBox1.Text = value

            value = appSettings("PfxFile")
            If IsNothing(value) Then value = "PfxFile parameter Not found"
            TextBox2.Text = value

            value = appSettings("UserID")
            If IsNothing(value) Then value = "UserID parameter Not found"
            TextBox3.Text = value

            value = appSettings("Pw")
            ' A missing key shows the message and skips unprotecting.
            If IsNothing(value) Then value = "Pw parameter Not found" Else value = xUnprotect(value)
            TextBox4.Text = value

        Catch e As System.Configuration.ConfigurationErrorsException
            ' Only configuration errors are caught, and boxes filled before the error keep their
            ' new text.
            MessageBox.Show("Error reading app settings")
        End Try

    End Function

    ' A password saved protected, as it is typed; a config's plain one (an older save, or the one the program
    ' ships) as it is.
    Shared Function xUnprotect(ByVal value As String) As String
        Try
            ' For example, "secret" has 6 characters, not a multiple of 4, so FromBase64String
            ' throws FormatException and "secret" is returned. "abcd" is valid Base64 but not data
            ' this user protected, so Unprotect throws CryptographicException and "abcd" is
            ' returned.
            Return System.Text.Encoding.UTF8.GetString(System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(value), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As FormatException
            Return value
        Catch ex As System.Security.Cryptography.CryptographicException
            Return value
        End Try
    End Function


End Class
