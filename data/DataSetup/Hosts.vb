' What installing the program lays beside its data on Windows: the registry keys of the Office hosts that stubs/Office
' stands in for, and the private key that the program signs its documents with.
Partial Module DataSetup
    ' The keys that installing Excel and Outlook writes and the code looks for (HKCR <app>.Application\CurVer, HKLM App
    ' Paths\<APP>.EXE), in Mono's registry (the files under MONO_REGISTRY_PATH, which ./start sets).
    Private Sub RegisterOffice()
        Const office = "C:\Program Files\Microsoft Office\root\Office16\"
        For Each app In {"Excel", "Outlook"}
            Using k = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey(app & ".Application\CurVer")
                k.SetValue("", app & ".Application.16")
            End Using
            Using k = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\App Paths\" & app.ToUpper() & ".EXE")
                k.SetValue("", office & app.ToUpper() & ".EXE") : k.SetValue("Path", office)
            End Using
        Next
    End Sub

    ' C:\L2000Temp\L2000Pri.pem, the RSA key that xAssina signs with (openssl dgst -sha1 -sign), made by openssl when
    ' none is there.
    Private Sub MakeSigningKey()
        Dim key = Linux(Slots("0") & "\L2000Pri.pem")
        If File.Exists(key) Then Return
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("openssl", "genrsa -out """ & key & """ 1024") With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim err = p.StandardError.ReadToEnd()
        p.WaitForExit()
        If p.ExitCode <> 0 Then Throw New Exception("openssl genrsa: " & err)
    End Sub
End Module
