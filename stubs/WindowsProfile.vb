' Stand-in for the Windows user profile that this machine lacks. Given a folder, it makes the
' ten user folders there, each with a file, and writes their paths where Windows keeps them:
' HKCU User Shell Folders and, for Public, HKLM ProfileList. Mono keeps those keys in files under
' HOME (CurrentUser) and MONO_REGISTRY_PATH (LocalMachine), read once at the first registry call,
' so run it with both pointed at the stand-in profile, never at the real ones.
Public Module WindowsProfile

    'Nombre del valor en el registro, carpeta
    Private ReadOnly Carpetas As String(,) = {
        {"Personal", "Documents"}, {"My Pictures", "Pictures"}, {"My Music", "Music"},
        {"My Video", "Videos"}, {"Desktop", "Desktop"},
        {"{56784854-C6CB-462B-8169-88E350ACB882}", "Contacts"}, {"Favorites", "Favorites"},
        {"{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", "Links"},
        {"{374DE290-123F-4565-9164-39C4925E467B}", "Downloads"}, {"Public", "Public"}}

    Sub Main(ByVal args As String())
        Create(args(0))
    End Sub

    Public Sub Create(ByVal folder As String)
        Dim usuario As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders")
        Dim maquina As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList")
        For i As Integer = 0 To Carpetas.GetUpperBound(0)
            Dim ruta As String = Path.Combine(folder, Carpetas(i, 1))
            Directory.CreateDirectory(ruta)
            File.WriteAllText(Path.Combine(ruta, Carpetas(i, 1) & ".txt"), Carpetas(i, 1))
            If Carpetas(i, 0) = "Public" Then
                maquina.SetValue(Carpetas(i, 0), ruta, RegistryValueKind.ExpandString)
            Else
                usuario.SetValue(Carpetas(i, 0), ruta, RegistryValueKind.ExpandString)
            End If
        Next
        usuario.Close()
        maquina.Close()
    End Sub
End Module
