''' <summary>
''' Drives the program's forms through their default instances, as My.Application starts them.
''' Run under Xvfb with HOME and MONO_REGISTRY_PATH pointed at a temporary folder (README).
''' </summary>
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own empty temporary
    ''' folder, which Dispose deletes.
    ''' </summary>
    Private ReadOnly carpeta As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' Kept so Dispose can restore it. Lineas reads "lang" relative to the current directory, so a
    ''' test that changes it would otherwise break later tests.
    ''' </summary>
    Private ReadOnly directorio As String = Directory.GetCurrentDirectory()
    Private Const clave As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders"

    ''' <summary>
    ''' These are the VB default instances. Reading one creates a new form if it is Nothing or
    ''' disposed, which is how tests reach the same objects the program itself uses.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.ChangeUserFoldersSOLTARIO.My.MyProject.MyForms
        Get
            Return Global.ChangeUserFoldersSOLTARIO.My.MyProject.Forms
        End Get
    End Property

    Public Sub New()
        Directory.CreateDirectory(carpeta)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a default instance disposes that form, so the next test starts with
        ' fresh forms and not with this test's state.
        Forms.FormPrincipal = Nothing
        Forms.AboutBox = Nothing
        ' Restored before the delete, because the current directory may still be the folder being
        ' removed.
        Directory.SetCurrentDirectory(directorio)
        ' Recursive, because tests fill the folder with profile folders and moved files.
        Directory.Delete(carpeta, True)
    End Sub

    ''' <summary>Runs accion, closing each message box it shows; returns their texts.</summary>
    Private Shared Function Mensajes(ByVal accion As Action) As List(Of String)
        ' MessageBox.Show is modal, so accion blocks inside the box's message loop. A WinForms
        ' Timer ticks on that same UI thread, which lets the handler find and close the box. An
        ' action that shows no box returns an empty list.
        Dim textos As New List(Of String)
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       ' Mono's message box form is recognised by its type name,
                                       ' and its private msgbox_text field is read through
                                       ' reflection.
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           textos.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                                           f.Close()
                                           ' Each tick closes at most one box. Stopping here also
                                           ' avoids enumerating OpenForms after Close has changed
                                           ' it.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        accion()
        ' Disposed so that no ticks reach later code or later tests.
        reloj.Dispose()
        Return textos
    End Function

    ''' <summary>Shows the main form and accepts the language dialog with idioma.</summary>
    Private Shared Function Iniciar(ByVal idioma As String) As FormPrincipal
        ' Reading the default instance creates the main form; the language dialog must then be
        ' answered before the texts are filled.
        Dim principal As FormPrincipal = Forms.FormPrincipal
        principal.Show()
        ' The selection is set before Close, because closing the dialog is what loads the chosen
        ' language into the main form.
        Forms.FormIdioma.ComboLenguages.SelectedItem = idioma
        Forms.FormIdioma.Close()
        Return principal
    End Function

    ''' <summary>
    ''' The order matches the first 19 lines of a .lng file, so the array can be compared directly
    ''' with Take(19).
    ''' </summary>
    Private Shared Function Textos(ByVal p As FormPrincipal) As String()
        Return {p.LabelSOLTARIO.Text, p.ButtonAbout.Text, p.LabelDestino.Text, p.ButtonExplorar.Text, p.GroupFolders.Text,
                p.CheckDocumentos.Text, p.CheckImagenes.Text, p.CheckMusica.Text, p.CheckVideos.Text, p.CheckEscritorio.Text,
                p.CheckDescargas.Text, p.CheckFavoritos.Text, p.CheckVinculos.Text, p.CheckContactos.Text, p.CheckPublic.Text,
                p.ButtonSelectAll.Text, p.ButtonDeselectAll.Text, p.ButtonApply.Text, p.ButtonExit.Text}
    End Function

    Private Shared Function Lineas(ByVal archivo As String) As String()
        Return File.ReadAllLines(Path.Combine("lang", archivo))
    End Function

    Private Shared Function Casillas(ByVal p As FormPrincipal) As IEnumerable(Of CheckBox)
        ' Only checkboxes placed directly in GroupFolders are counted; the tests expect 10 of
        ' them.
        Return p.GroupFolders.Controls.OfType(Of CheckBox)()
    End Function

    <Fact>
    Public Sub StartShowsLanguageDialogThenFillsMainWindow()
        Dim principal As FormPrincipal = Forms.FormPrincipal
        Dim dialogo As FormIdioma = Forms.FormIdioma
        Assert.True(dialogo.Visible)
        Assert.Equal({"English", "Español", "Français"}, dialogo.ComboLenguages.Items.Cast(Of String)())
        Assert.Equal("Español", dialogo.ComboLenguages.SelectedItem)
        ' Closing the dialog without changing its default (Español) shows no message box.
        Assert.Empty(Mensajes(Sub() dialogo.Close()))
        Assert.Equal(FormWindowState.Normal, principal.WindowState)
        Assert.Equal(Lineas("langES.lng").Take(19), Textos(principal))
    End Sub

    <Fact>
    Public Sub EnglishFillsTheMainWindowFromItsFile()
        Assert.Equal(Lineas("langEN.lng").Take(19), Textos(Iniciar("English")))
    End Sub

    <Fact>
    Public Sub MissingLanguageFileFallsBackToSpanish()
        ' Read before the directory change, because Lineas resolves "lang" from the current
        ' directory.
        Dim espanol As String() = Lineas("langES.lng")
        Directory.SetCurrentDirectory(carpeta)
        Dim principal As FormPrincipal = Nothing
        Dim vistos As List(Of String) = Mensajes(Sub() principal = Iniciar("Français"))
        ' Under carpeta there is no lang folder, so one message names the missing file, built with
        ' a backslash separator.
        Assert.Equal({"Le fichier '" & carpeta & "\lang\langFR.lng' n'est pas trouvé"}, vistos)
        ' Despite the French choice, the main form ends up with the Spanish texts.
        Assert.Equal(espanol.Take(19), Textos(principal))
    End Sub

    <Fact>
    Public Sub AboutBoxShowsChosenLanguageClosesAndOpensAgain()
        Dim ingles As String() = Lineas("langEN.lng")
        Dim principal As FormPrincipal = Iniciar("English")
        principal.ButtonAbout.PerformClick()
        Dim acerca As AboutBox = Forms.AboutBox
        Assert.True(acerca.Visible)
        Assert.Equal(ingles.Skip(19).Take(6), {acerca.LabelProductName.Text, acerca.LabelVersion.Text, acerca.LabelLicense.Text,
                                               acerca.LabelAuthor.Text, acerca.TextBoxDescription.Text, acerca.ButtonAceptar.Text})
        acerca.ButtonAceptar.PerformClick()
        ' Closing disposes the default instance, so the next read of Forms.AboutBox gets a new
        ' form, and the second click shows that one.
        Assert.True(acerca.IsDisposed)
        principal.ButtonAbout.PerformClick()
        Assert.True(Forms.AboutBox.Visible)
    End Sub

    <Fact>
    Public Sub DestinationEnablesFoldersOnlyWhileItExists()
        Dim principal As FormPrincipal = Iniciar("Español")
        principal.TextRuta.Text = carpeta
        ' An existing folder typed into the box gets a trailing backslash added.
        Assert.Equal(carpeta & "\", principal.TextRuta.Text)
        Assert.True(Casillas(principal).All(Function(c) c.Enabled) AndAlso principal.ButtonApply.Enabled AndAlso principal.ButtonSelectAll.Enabled)
        principal.TextRuta.Text = Path.Combine(carpeta, "falta")
        ' A path that does not exist disables every folder checkbox and the buttons again.
        Assert.True(Casillas(principal).All(Function(c) Not c.Enabled) AndAlso Not principal.ButtonApply.Enabled AndAlso Not principal.ButtonDeselectAll.Enabled)
    End Sub

    <Fact>
    Public Sub SelectAllAndClearAll()
        Dim principal As FormPrincipal = Iniciar("Español")
        principal.TextRuta.Text = carpeta
        principal.ButtonDeselectAll.PerformClick()
        Assert.True(Casillas(principal).All(Function(c) Not c.Checked))
        principal.ButtonSelectAll.PerformClick()
        Assert.Equal(10, Casillas(principal).Count(Function(c) c.Checked))
    End Sub

    <Fact>
    Public Sub ApplyWithNoFolderCheckedChangesNothing()
        ' Points the registry entries at carpeta's ten folders, each holding a marker file.
        WindowsProfile.Create(carpeta)
        Dim principal As FormPrincipal = Iniciar("Español")
        principal.TextRuta.Text = carpeta
        principal.ButtonDeselectAll.PerformClick()
        ' With nothing checked, Apply only shows a message. The registry, the files and the form
        ' all stay as they were.
        Assert.Equal({"Seleccione una carpeta para mover"}, Mensajes(Sub() principal.ButtonApply.PerformClick()))
        Assert.Equal(Path.Combine(carpeta, "Documents"), Registry.CurrentUser.OpenSubKey(clave).GetValue("Personal"))
        Assert.True(File.Exists(Path.Combine(carpeta, "Documents", "Documents.txt")))
        Assert.False(principal.IsDisposed)
    End Sub

    <Fact>
    Public Sub ApplyRewritesAndMovesOnlyTheCheckedFolders()
        WindowsProfile.Create(carpeta)
        ' FullName gives the absolute path, which the registry values are compared against.
        Dim destino As String = Directory.CreateDirectory(Path.Combine(carpeta, "destino")).FullName
        Dim principal As FormPrincipal = Iniciar("Español")
        principal.TextRuta.Text = destino
        principal.ButtonDeselectAll.PerformClick()
        principal.CheckDocumentos.Checked = True
        principal.CheckPublic.Checked = True
        ' The success message is two lines joined by a carriage return.
        Assert.Equal({"Operacion Finalizada" & vbCr & "Debe Finalizar Sesion o Reiniciar"}, Mensajes(Sub() principal.ButtonApply.PerformClick()))
        Dim usuario As RegistryKey = Registry.CurrentUser.OpenSubKey(clave)
        Assert.Equal(destino & "\Documents", usuario.GetValue("Personal"))
        ' Public is written to the LocalMachine ProfileList key, not to the user key.
        Assert.Equal(destino & "\Public", Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList").GetValue("Public"))
        ' Music was unchecked, so its entry still points at carpeta and its folder does not move.
        Assert.Equal(Path.Combine(carpeta, "Music"), usuario.GetValue("My Music"))
        Assert.True(File.Exists(Path.Combine(destino, "Documents", "Documents.txt")))
        Assert.True(File.Exists(Path.Combine(destino, "Public", "Public.txt")))
        Assert.False(Directory.Exists(Path.Combine(carpeta, "Documents")))
        Assert.True(File.Exists(Path.Combine(carpeta, "Music", "Music.txt")))
        Assert.False(Directory.Exists(Path.Combine(destino, "Music")))
        ' A successful Apply closes the main form.
        Assert.True(principal.IsDisposed)
    End Sub

    <Fact>
    Public Sub ApplyKeepsTheOldPathOfAFolderThatCannotMove()
        WindowsProfile.Create(carpeta)
        Dim documentos As String = Path.Combine(carpeta, "Documents")
        Dim principal As FormPrincipal = Iniciar("Español")
        ' Using Documents itself as the destination makes moving Documents impossible.
        principal.TextRuta.Text = documentos
        principal.ButtonDeselectAll.PerformClick()
        principal.CheckDocumentos.Checked = True
        principal.CheckMusica.Checked = True
        Dim vistos As List(Of String) = Mensajes(Sub() principal.ButtonApply.PerformClick())
        ' Two boxes appear; the first starts with the folder that could not move.
        Assert.Equal(2, vistos.Count)
        Assert.StartsWith(documentos & vbCr, vistos(0))
        Assert.Equal(documentos, Registry.CurrentUser.OpenSubKey(clave).GetValue("Personal"))
        ' Music still moves, into the Documents folder that now serves as the destination.
        Assert.Equal(documentos & "\Music", Registry.CurrentUser.OpenSubKey(clave).GetValue("My Music"))
        Assert.True(File.Exists(Path.Combine(documentos, "Documents.txt")))
        Assert.True(File.Exists(Path.Combine(documentos, "Music", "Music.txt")))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Dim principal As FormPrincipal = Iniciar("Español")
        principal.ButtonExit.PerformClick()
        ' Exit closes and disposes the main form.
        Assert.True(principal.IsDisposed)
    End Sub
End Class
