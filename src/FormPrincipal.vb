' Relocates the Windows user folders picked by checkbox to a new parent folder. On Apply, setOrig
' saves each chosen folder's current path from the registry. writeDest then overwrites those
' registry values with the destination folder plus a fixed English subfolder name, and
' moveDiretorios moves each old directory to its new path, writing the saved path back if a move
' throws. The three methods share the checkboxes and the per-folder Orig and Dest fields, so they
' must run in that order within one click. Startup is split: New only shows the language form,
' while iniciar builds the controls and fills their captions from a language file that
' cargarIdioma loads for the language stored by setIdioma.
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.VisualBasic


Public Class FormPrincipal

    ''' <summary>
    ''' Paths each chosen folder had in the registry before writeDest changes them. moveDiretorios
    ''' moves from these paths and writes them back on failure. They are assigned only when the
    ''' folder's checkbox is ticked.
    ''' </summary>
    Dim documentosOrig As String
    Dim imagenesOrig As String
    Dim musicaOrig As String
    Dim videosOrig As String
    Dim escritorioOrig As String
    Dim contactosOrig As String
    Dim favoritosOrig As String
    Dim vinculosOrig As String
    Dim descargasOrig As String
    Dim publicOrig As String

    ''' <summary>
    ''' New paths, built as the chosen folder plus an English subfolder name. TextRuta already ends
    ''' in a backslash when they are built, so 'D:\Users\' gives 'D:\Users\Documents'.
    ''' </summary>
    Dim documentosDest As String
    Dim imagenesDest As String
    Dim musicaDest As String
    Dim videosDest As String
    Dim escritorioDest As String
    Dim contactosDest As String
    Dim favoritosDest As String
    Dim vinculosDest As String
    Dim descargasDest As String
    Dim publicDest As String

    ''' <summary>
    ''' Current-user registry key that holds each user folder's path. The Public folder is handled
    ''' differently, through the LocalMachine ProfileList key.
    ''' </summary>
    Dim clave As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\User Shell Folders"
    ''' <summary>
    ''' Working directory with a trailing backslash, captured in iniciar. cargarIdioma builds the
    ''' language file path from it, so it must be set before that call.
    ''' </summary>
    Dim directorioActual As String
    ''' <summary>
    ''' Language name stored by setIdioma and read by iniciar. Only 'Español', 'English' and
    ''' 'Français' map to a language file.
    ''' </summary>
    Dim lenguaje As String

    ''' <summary>
    ''' Must run before writeDest. Once the registry holds the new path, reading it would make Orig
    ''' equal Dest, and moveDiretorios would skip the move.
    ''' </summary>
    Private Sub setOrig()
        If (CheckDocumentos.Checked = True) Then
            documentosOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("Personal")
        End If
        If (CheckImagenes.Checked = True) Then
            imagenesOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("My Pictures")
        End If
        If (CheckMusica.Checked = True) Then
            musicaOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("My Music")
        End If
        If (CheckVideos.Checked = True) Then
            videosOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("My Video")
        End If
        If (CheckEscritorio.Checked = True) Then
            escritorioOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("Desktop")
        End If
        If (CheckContactos.Checked = True) Then
            ' This value name is used unchanged in writeDest and moveDiretorios for the same
            ' checkbox, so all three places must change together.
            contactosOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("{56784854-C6CB-462B-8169-88E350ACB882}")
        End If
        If (CheckFavoritos.Checked = True) Then
            favoritosOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("Favorites")
        End If
        If (CheckVinculos.Checked = True) Then
            vinculosOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}")
        End If
        If (CheckDescargas.Checked = True) Then
            descargasOrig = My.Computer.Registry.CurrentUser.OpenSubKey(clave).GetValue("{374DE290-123F-4565-9164-39C4925E467B}")
        End If
        If (CheckPublic.Checked = True) Then
            ' Public is read from LocalMachine instead of clave, so it is the only folder whose
            ' lookup does not use the current user's key.
            publicOrig = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList").GetValue("Public")
        End If

    End Sub

    ''' <summary>
    ''' Writes each checked folder's new path as ExpandString, the same kind the rollback in
    ''' moveDiretorios uses. CreateSubKey opens the key writable and creates it if missing. No files
    ''' move here; the registry changes before the folders do.
    ''' </summary>
    Private Sub writeDest()

        If (CheckDocumentos.Checked = True) Then
            ' Plain concatenation relies on TextRuta_TextChanged having appended the trailing
            ' backslash. Without it, 'D:\Users' would give 'D:\UsersDocuments'.
            documentosDest = TextRuta.Text + "Documents"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Personal", documentosDest, RegistryValueKind.ExpandString)
        End If
        If (CheckImagenes.Checked = True) Then
            imagenesDest = TextRuta.Text + "Pictures"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Pictures", imagenesDest, RegistryValueKind.ExpandString)
        End If
        If (CheckMusica.Checked = True) Then
            musicaDest = TextRuta.Text + "Music"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Music", musicaDest, RegistryValueKind.ExpandString)
        End If
        If (CheckVideos.Checked = True) Then
            videosDest = TextRuta.Text + "Videos"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Video", videosDest, RegistryValueKind.ExpandString)
        End If
        If (CheckEscritorio.Checked = True) Then
            escritorioDest = TextRuta.Text + "Desktop"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Desktop", escritorioDest, RegistryValueKind.ExpandString)
        End If
        If (CheckContactos.Checked = True) Then
            contactosDest = TextRuta.Text + "Contacts"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{56784854-C6CB-462B-8169-88E350ACB882}", contactosDest, RegistryValueKind.ExpandString)
        End If
        If (CheckFavoritos.Checked = True) Then
            favoritosDest = TextRuta.Text + "Favorites"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Favorites", favoritosDest, RegistryValueKind.ExpandString)
        End If
        If (CheckVinculos.Checked = True) Then
            vinculosDest = TextRuta.Text + "Links"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", vinculosDest, RegistryValueKind.ExpandString)
        End If
        If (CheckDescargas.Checked = True) Then
            descargasDest = TextRuta.Text + "Downloads"
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{374DE290-123F-4565-9164-39C4925E467B}", descargasDest, RegistryValueKind.ExpandString)
        End If
        If (CheckPublic.Checked = True) Then
            publicDest = TextRuta.Text + "Public"
            ' Writing under LocalMachine normally needs an elevated process. If this call throws,
            ' the folders written above keep their new registry values, and the Apply click ends
            ' before moveDiretorios runs.
            My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList").SetValue("Public", publicDest, RegistryValueKind.ExpandString)
        End If
    End Sub

    ''' <summary>
    ''' Leaves TextRuta unchanged when the dialog is cancelled. Setting Text on OK fires
    ''' TextRuta_TextChanged, which checks the path and enables the controls.
    ''' </summary>
    Private Sub ChooseFolder()
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextRuta.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub
    Private Sub ButtonExplorar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExplorar.Click
        'Seleccionar directorio de destino
        ChooseFolder()
    End Sub

    ''' <summary>
    ''' Gates every action on the path. The folder checkboxes, Apply and the select buttons are
    ''' enabled only while the text names an existing directory, so writeDest never builds paths
    ''' from an empty or missing base.
    ''' </summary>
    Private Sub TextRuta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextRuta.TextChanged
        If ((Not TextRuta.Text = "") AndAlso My.Computer.FileSystem.DirectoryExists(TextRuta.Text)) Then
            'Se escribio una ruta valida
            'Se agrega \ al final de la ruta si hace falta
            If (Not TextRuta.Text.EndsWith("\")) Then
                ' Assigning Text raises TextChanged again. On that second pass the text already
                ' ends in a backslash, so nothing is appended twice; for example, 'E:\Data'
                ' becomes 'E:\Data\'.
                TextRuta.Text = TextRuta.Text & "\"
            End If
            'Se habilitan los controles
            For Each Control As Object In GroupFolders.Controls
                ' Control is typed Object, so Enabled is set by late binding on every child of the
                ' group box.
                Control.Enabled = True
            Next
            ButtonApply.Enabled = True
            ButtonSelectAll.Enabled = True
            ButtonDeselectAll.Enabled = True
        Else
            'Se deshabilitan los controles
            For Each Control As Object In GroupFolders.Controls
                Control.Enabled = False
            Next
            ButtonApply.Enabled = False
            ButtonSelectAll.Enabled = False
            ButtonDeselectAll.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each folder has its own Try, so a failure on one folder does not stop the others. A folder
    ''' that fails to move gets back the registry value writeDest replaced, and its error is shown.
    ''' </summary>
    Private Sub moveDiretorios()


        Try
            ' The move runs only when the old directory exists and the path actually changes. If
            ' Documents is at 'D:\Users\Documents' and the chosen folder is 'D:\Users\', Orig
            ' equals Dest and the folder is left where it is.
            If (CheckDocumentos.Checked AndAlso My.Computer.FileSystem.DirectoryExists(documentosOrig) AndAlso Not documentosOrig = documentosDest) Then
                ' AllDialogs shows the shell progress and conflict dialogs. With
                ' UICancelOption.DoNothing a cancel raises no exception, so the Catch does not run
                ' and the registry keeps the new path.
                My.Computer.FileSystem.MoveDirectory(documentosOrig, documentosDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Personal", documentosOrig, RegistryValueKind.ExpandString)
            MsgBox(documentosOrig & vbCr & ex.Message)

        End Try
        ' One step per folder, whether or not it was checked or moved. The first nine folders each
        ' advance the bar, and the last one resets it instead.
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckImagenes.Checked AndAlso My.Computer.FileSystem.DirectoryExists(imagenesOrig) AndAlso Not imagenesOrig = imagenesDest) Then
                My.Computer.FileSystem.MoveDirectory(imagenesOrig, imagenesDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Pictures", imagenesOrig, RegistryValueKind.ExpandString)
            MsgBox(imagenesOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckMusica.Checked AndAlso My.Computer.FileSystem.DirectoryExists(musicaOrig) AndAlso Not musicaOrig = musicaDest) Then
                My.Computer.FileSystem.MoveDirectory(musicaOrig, musicaDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Music", musicaOrig, RegistryValueKind.ExpandString)
            MsgBox(musicaOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckVideos.Checked AndAlso My.Computer.FileSystem.DirectoryExists(videosOrig) AndAlso Not videosOrig = videosDest) Then
                My.Computer.FileSystem.MoveDirectory(videosOrig, videosDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("My Video", videosOrig, RegistryValueKind.ExpandString)
            MsgBox(videosOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckEscritorio.Checked AndAlso My.Computer.FileSystem.DirectoryExists(escritorioOrig) AndAlso Not escritorioOrig = escritorioDest) Then
                My.Computer.FileSystem.MoveDirectory(escritorioOrig, escritorioDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Desktop", escritorioOrig, RegistryValueKind.ExpandString)
            MsgBox(escritorioOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckContactos.Checked AndAlso My.Computer.FileSystem.DirectoryExists(contactosOrig) AndAlso Not contactosOrig = contactosDest) Then
                My.Computer.FileSystem.MoveDirectory(contactosOrig, contactosDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{56784854-C6CB-462B-8169-88E350ACB882}", contactosOrig, RegistryValueKind.ExpandString)
            MsgBox(contactosOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckFavoritos.Checked AndAlso My.Computer.FileSystem.DirectoryExists(favoritosOrig) AndAlso Not favoritosOrig = favoritosDest) Then
                My.Computer.FileSystem.MoveDirectory(favoritosOrig, favoritosDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("Favorites", favoritosOrig, RegistryValueKind.ExpandString)
            MsgBox(favoritosOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckVinculos.Checked AndAlso My.Computer.FileSystem.DirectoryExists(vinculosOrig) AndAlso Not vinculosOrig = vinculosDest) Then
                My.Computer.FileSystem.MoveDirectory(vinculosOrig, vinculosDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{BFB9D5E0-C6A9-404C-B2B2-AE6DB6AF4968}", vinculosOrig, RegistryValueKind.ExpandString)
            MsgBox(vinculosOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            If (CheckDescargas.Checked AndAlso My.Computer.FileSystem.DirectoryExists(descargasOrig) AndAlso Not descargasOrig = descargasDest) Then
                My.Computer.FileSystem.MoveDirectory(descargasOrig, descargasDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.CurrentUser.CreateSubKey(clave).SetValue("{374DE290-123F-4565-9164-39C4925E467B}", descargasOrig, RegistryValueKind.ExpandString)
            MsgBox(descargasOrig & vbCr & ex.Message)

        End Try
        ToolStripProgressBar1.PerformStep()

        Try
            ' Handled last. Its rollback writes the ProfileList key under LocalMachine, unlike
            ' every other folder, which writes clave under the current user.
            If (CheckPublic.Checked AndAlso My.Computer.FileSystem.DirectoryExists(publicOrig) AndAlso Not publicOrig = publicDest) Then
                My.Computer.FileSystem.MoveDirectory(publicOrig, publicDest, FileIO.UIOption.AllDialogs, FileIO.UICancelOption.DoNothing)
            End If
        Catch ex As Exception
            My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList").SetValue("Public", publicOrig, RegistryValueKind.ExpandString)
            MsgBox(publicOrig & vbCr & ex.Message)

        End Try
        ' Resets the bar after the last folder instead of stepping it. ButtonApply_Click steps it
        ' once more after this returns.
        ToolStripProgressBar1.Value = 0

    End Sub

    ''' <summary>
    ''' Needs at least one ticked checkbox. Otherwise nothing is read, written or moved, and only a
    ''' prompt is shown.
    ''' </summary>
    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        If (CheckContactos.Checked OrElse CheckDescargas.Checked _
            OrElse CheckDocumentos.Checked OrElse CheckEscritorio.Checked _
            OrElse CheckFavoritos.Checked OrElse CheckImagenes.Checked OrElse CheckMusica.Checked _
            OrElse CheckPublic.Checked OrElse CheckVideos.Checked OrElse CheckVinculos.Checked) Then
            ' Order matters. setOrig captures the old paths, writeDest replaces them, and
            ' moveDiretorios uses both. Swapping the first two would read back the new paths and
            ' skip every move.
            setOrig()

            ToolStripProgressBar1.PerformStep()

            writeDest()

            ToolStripProgressBar1.PerformStep()

            moveDiretorios()

            ToolStripProgressBar1.PerformStep()
            ' The form closes after this message whether or not individual moves failed. Failures
            ' were already reported one by one inside moveDiretorios.
            MsgBox("Operacion Finalizada" & vbCr & _
                    "Debe Finalizar Sesion o Reiniciar")
            Me.Close()

        Else
            MsgBox("Seleccione una carpeta para mover")
        End If
    End Sub

    Private Sub ButtonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only sets the checkboxes; nothing runs until Apply. These buttons are enabled only while
    ''' TextRuta holds a valid path.
    ''' </summary>
    Private Sub ButtonSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelectAll.Click
        CheckContactos.Checked = True
        CheckDescargas.Checked = True
        CheckDocumentos.Checked = True
        CheckEscritorio.Checked = True
        CheckFavoritos.Checked = True
        CheckImagenes.Checked = True
        CheckMusica.Checked = True
        CheckPublic.Checked = True
        CheckVideos.Checked = True
        CheckVinculos.Checked = True
    End Sub

    Private Sub ButtonDeselectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeselectAll.Click
        CheckContactos.Checked = False
        CheckDescargas.Checked = False
        CheckDocumentos.Checked = False
        CheckEscritorio.Checked = False
        CheckFavoritos.Checked = False
        CheckImagenes.Checked = False
        CheckMusica.Checked = False
        CheckPublic.Checked = False
        CheckVideos.Checked = False
        CheckVinculos.Checked = False
    End Sub

    ''' <summary>
    ''' Must be called before iniciar, which passes lenguaje to cargarIdioma.
    ''' </summary>
    Public Sub setIdioma(ByVal idioma As String)
        lenguaje = idioma
    End Sub

    Public Function getIdioma() As String
        Return lenguaje
    End Function

    ''' <summary>
    ''' Returns Nothing until iniciar has run.
    ''' </summary>
    Public Function getDirectorio() As String
        Return directorioActual
    End Function

    ''' <summary>
    ''' Does not call InitializeComponent. The controls exist only after iniciar runs, so nothing
    ''' may touch them before then.
    ''' </summary>
    Public Sub New()
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.WindowState = FormWindowState.Minimized
        FormIdioma.Show()
    End Sub


    Public Sub iniciar()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        directorioActual = Directory.GetCurrentDirectory & "\"

        ' Captions are taken by position, indices 0 to 18, so a language file must keep this line
        ' order and have at least 19 lines. A shorter file that is not empty makes the indexing
        ' throw, while an empty or missing file falls back to the built-in list.
        Dim textos As ArrayList
        textos = cargarIdioma(lenguaje)
        LabelSOLTARIO.Text = textos(0)
        ButtonAbout.Text = textos(1)
        LabelDestino.Text = textos(2)
        ButtonExplorar.Text = textos(3)
        GroupFolders.Text = textos(4)
        CheckDocumentos.Text = textos(5)
        CheckImagenes.Text = textos(6)
        CheckMusica.Text = textos(7)
        CheckVideos.Text = textos(8)
        CheckEscritorio.Text = textos(9)
        CheckDescargas.Text = textos(10)
        CheckFavoritos.Text = textos(11)
        CheckVinculos.Text = textos(12)
        CheckContactos.Text = textos(13)
        CheckPublic.Text = textos(14)
        ButtonSelectAll.Text = textos(15)
        ButtonDeselectAll.Text = textos(16)
        ButtonApply.Text = textos(17)
        ButtonExit.Text = textos(18)
    End Sub

    ''' <summary>
    ''' Returns one entry per line of the language file, or the built-in list when that file is
    ''' missing or empty, so the result is never empty. The parameter shadows the field of the same
    ''' name.
    ''' </summary>
    Public Function cargarIdioma(ByVal lenguaje As String) As ArrayList
        Dim archivo As String
        Dim textos As New ArrayList

        'Combinar directorio con lenguaje que puso el usuario y leer archivo,
        'poner la informacion en textos y retornar de la funcion

        archivo = directorioActual & "lang\lang"

        ' Language names must match exactly. Any other value leaves the path as 'lang\lang' with
        ' no suffix; that path is still checked, and if it is missing no message appears because
        ' the second Select has no matching case.
        Select Case lenguaje
            Case "Español"
                archivo = archivo & "ES.lng"

            Case "English"
                archivo = archivo & "EN.lng"

            Case "Français"
                archivo = archivo & "FR.lng"

        End Select

        If File.Exists(archivo) Then
            ' Each line, including blank ones, becomes one entry, so a blank line shifts every
            ' later caption by one position.
            Dim sr As New StreamReader(archivo)
            Dim line As String = sr.ReadLine()
            Do Until line Is Nothing
                textos.Add(line)
                line = sr.ReadLine()
            Loop
            sr.Close()
        Else
            Select Case lenguaje
                Case "Español"
                    MessageBox.Show("El archivo '" & archivo & "' no se encuentra")
                Case "English"
                    MessageBox.Show("The file '" & archivo & "' is not found")
                Case "Français"
                    MessageBox.Show("Le fichier '" & archivo & "' n'est pas trouvé")
            End Select
        End If

        '.lng vacia
        '.lng no existe
        If textos.Count = 0 Then
            ' Built-in captions, in the same order iniciar indexes them. iniciar reads only up to
            ' index 18, so the entries after that are not shown on this form.
            textos.Add("@By SOLTARIO Mayo 2009")
            textos.Add("Acerca de...")
            textos.Add("Seleccione el Destino:")
            textos.Add("Examinar...")
            textos.Add("Mover Carpetas")
            textos.Add("Documentos")
            textos.Add("Imagenes")
            textos.Add("Musica")
            textos.Add("Videos")
            textos.Add("Escritorio")
            textos.Add("Descargas")
            textos.Add("Favoritos")
            textos.Add("Vinculos")
            textos.Add("Contactos")
            textos.Add("Publico")
            textos.Add("Seleccionar Todo")
            textos.Add("Quitar Todo")
            textos.Add("Aplicar")
            textos.Add("Salir")
            textos.Add("Change User Folers SOLTARIO")
            textos.Add("v3.0")
            textos.Add("Freeware")
            textos.Add("@By SOLTARIO")
            textos.Add("Change User Folers SOLTARIO es un programa diseñado para cambiar la ubicacion por defecto de las carpetas de usuario en Windows Vista, suele suceder que tenemos nuestros documentos en otro disco y cuando formatemos el computador debemos mover nuevamente la ubicacion una por una de estas carpetas, este programa hara todo esto de forma automatica.")
            textos.Add("Aceptar")

        End If

        Return textos
    End Function

    ''' <summary>
    ''' Show is modeless, so this form stays usable while the about form is open.
    ''' </summary>
    Private Sub ButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAbout.Click
        AboutBox.Show()
    End Sub
End Class
