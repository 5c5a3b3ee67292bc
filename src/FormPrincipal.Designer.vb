<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipal))
        Me.TextRuta = New System.Windows.Forms.TextBox
        Me.ButtonExplorar = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.LabelDestino = New System.Windows.Forms.Label
        Me.GroupFolders = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ImageListIconos = New System.Windows.Forms.ImageList(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckPublic = New System.Windows.Forms.CheckBox
        Me.CheckDocumentos = New System.Windows.Forms.CheckBox
        Me.CheckImagenes = New System.Windows.Forms.CheckBox
        Me.CheckMusica = New System.Windows.Forms.CheckBox
        Me.CheckDescargas = New System.Windows.Forms.CheckBox
        Me.CheckVideos = New System.Windows.Forms.CheckBox
        Me.CheckVinculos = New System.Windows.Forms.CheckBox
        Me.CheckEscritorio = New System.Windows.Forms.CheckBox
        Me.CheckFavoritos = New System.Windows.Forms.CheckBox
        Me.CheckContactos = New System.Windows.Forms.CheckBox
        Me.LabelSOLTARIO = New System.Windows.Forms.Label
        Me.ButtonApply = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.ButtonSelectAll = New System.Windows.Forms.Button
        Me.ButtonDeselectAll = New System.Windows.Forms.Button
        Me.ButtonAbout = New System.Windows.Forms.Button
        Me.GroupFolders.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextRuta
        '
        Me.TextRuta.Location = New System.Drawing.Point(12, 50)
        Me.TextRuta.Name = "TextRuta"
        Me.TextRuta.Size = New System.Drawing.Size(164, 20)
        Me.TextRuta.TabIndex = 11
        '
        'ButtonExplorar
        '
        Me.ButtonExplorar.Location = New System.Drawing.Point(182, 47)
        Me.ButtonExplorar.Name = "ButtonExplorar"
        Me.ButtonExplorar.Size = New System.Drawing.Size(79, 23)
        Me.ButtonExplorar.TabIndex = 13
        Me.ButtonExplorar.Text = "Explorar..."
        Me.ButtonExplorar.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'LabelDestino
        '
        Me.LabelDestino.AutoSize = True
        Me.LabelDestino.Location = New System.Drawing.Point(12, 31)
        Me.LabelDestino.Name = "LabelDestino"
        Me.LabelDestino.Size = New System.Drawing.Size(113, 13)
        Me.LabelDestino.TabIndex = 24
        Me.LabelDestino.Text = "Seleccione el Destino:"
        '
        'GroupFolders
        '
        Me.GroupFolders.Controls.Add(Me.Label12)
        Me.GroupFolders.Controls.Add(Me.Label11)
        Me.GroupFolders.Controls.Add(Me.Label10)
        Me.GroupFolders.Controls.Add(Me.Label9)
        Me.GroupFolders.Controls.Add(Me.Label8)
        Me.GroupFolders.Controls.Add(Me.Label7)
        Me.GroupFolders.Controls.Add(Me.Label6)
        Me.GroupFolders.Controls.Add(Me.Label5)
        Me.GroupFolders.Controls.Add(Me.Label4)
        Me.GroupFolders.Controls.Add(Me.Label3)
        Me.GroupFolders.Controls.Add(Me.CheckPublic)
        Me.GroupFolders.Controls.Add(Me.CheckDocumentos)
        Me.GroupFolders.Controls.Add(Me.CheckImagenes)
        Me.GroupFolders.Controls.Add(Me.CheckMusica)
        Me.GroupFolders.Controls.Add(Me.CheckDescargas)
        Me.GroupFolders.Controls.Add(Me.CheckVideos)
        Me.GroupFolders.Controls.Add(Me.CheckVinculos)
        Me.GroupFolders.Controls.Add(Me.CheckEscritorio)
        Me.GroupFolders.Controls.Add(Me.CheckFavoritos)
        Me.GroupFolders.Controls.Add(Me.CheckContactos)
        Me.GroupFolders.Location = New System.Drawing.Point(12, 81)
        Me.GroupFolders.Name = "GroupFolders"
        Me.GroupFolders.Size = New System.Drawing.Size(250, 155)
        Me.GroupFolders.TabIndex = 25
        Me.GroupFolders.TabStop = False
        Me.GroupFolders.Text = "Mover Carpetas"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageKey = "My Network Places27.ico"
        Me.Label12.ImageList = Me.ImageListIconos
        Me.Label12.Location = New System.Drawing.Point(134, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 20)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "  "
        '
        'ImageListIconos
        '
        Me.ImageListIconos.ImageStream = CType(resources.GetObject("ImageListIconos.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListIconos.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListIconos.Images.SetKeyName(0, "link.ico")
        Me.ImageListIconos.Images.SetKeyName(1, "MSN1.ico")
        Me.ImageListIconos.Images.SetKeyName(2, "My Computer3.ico")
        Me.ImageListIconos.Images.SetKeyName(3, "My Documents2.ico")
        Me.ImageListIconos.Images.SetKeyName(4, "My Favorites.ico")
        Me.ImageListIconos.Images.SetKeyName(5, "My Music2.ico")
        Me.ImageListIconos.Images.SetKeyName(6, "My Network Places27.ico")
        Me.ImageListIconos.Images.SetKeyName(7, "My Pictures.ico")
        Me.ImageListIconos.Images.SetKeyName(8, "My Video2.ico")
        Me.ImageListIconos.Images.SetKeyName(9, "Network1.ico")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageKey = "MSN1.ico"
        Me.Label11.ImageList = Me.ImageListIconos
        Me.Label11.Location = New System.Drawing.Point(134, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 20)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "  "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageKey = "link.ico"
        Me.Label10.ImageList = Me.ImageListIconos
        Me.Label10.Location = New System.Drawing.Point(134, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 20)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "  "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageKey = "My Favorites.ico"
        Me.Label9.ImageList = Me.ImageListIconos
        Me.Label9.Location = New System.Drawing.Point(134, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 20)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "  "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageKey = "Network1.ico"
        Me.Label8.ImageList = Me.ImageListIconos
        Me.Label8.Location = New System.Drawing.Point(134, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 20)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "  "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageKey = "My Computer3.ico"
        Me.Label7.ImageList = Me.ImageListIconos
        Me.Label7.Location = New System.Drawing.Point(8, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(17, 20)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "  "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ImageKey = "My Video2.ico"
        Me.Label6.ImageList = Me.ImageListIconos
        Me.Label6.Location = New System.Drawing.Point(8, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 20)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "  "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageKey = "My Music2.ico"
        Me.Label5.ImageList = Me.ImageListIconos
        Me.Label5.Location = New System.Drawing.Point(8, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 20)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "  "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageKey = "My Pictures.ico"
        Me.Label4.ImageList = Me.ImageListIconos
        Me.Label4.Location = New System.Drawing.Point(8, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 20)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "  "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageKey = "My Documents2.ico"
        Me.Label3.ImageList = Me.ImageListIconos
        Me.Label3.Location = New System.Drawing.Point(8, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 20)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "  "
        '
        'CheckPublic
        '
        Me.CheckPublic.AutoSize = True
        Me.CheckPublic.Checked = True
        Me.CheckPublic.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckPublic.Enabled = False
        Me.CheckPublic.Location = New System.Drawing.Point(157, 122)
        Me.CheckPublic.Name = "CheckPublic"
        Me.CheckPublic.Size = New System.Drawing.Size(61, 17)
        Me.CheckPublic.TabIndex = 33
        Me.CheckPublic.Text = "Publico"
        Me.CheckPublic.UseVisualStyleBackColor = True
        '
        'CheckDocumentos
        '
        Me.CheckDocumentos.AutoSize = True
        Me.CheckDocumentos.Checked = True
        Me.CheckDocumentos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDocumentos.Enabled = False
        Me.CheckDocumentos.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckDocumentos.Location = New System.Drawing.Point(31, 26)
        Me.CheckDocumentos.Name = "CheckDocumentos"
        Me.CheckDocumentos.Size = New System.Drawing.Size(86, 17)
        Me.CheckDocumentos.TabIndex = 24
        Me.CheckDocumentos.Text = "Documentos"
        Me.CheckDocumentos.UseVisualStyleBackColor = True
        '
        'CheckImagenes
        '
        Me.CheckImagenes.AutoSize = True
        Me.CheckImagenes.Checked = True
        Me.CheckImagenes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckImagenes.Enabled = False
        Me.CheckImagenes.Location = New System.Drawing.Point(31, 50)
        Me.CheckImagenes.Name = "CheckImagenes"
        Me.CheckImagenes.Size = New System.Drawing.Size(72, 17)
        Me.CheckImagenes.TabIndex = 25
        Me.CheckImagenes.Text = "Imagenes"
        Me.CheckImagenes.UseVisualStyleBackColor = True
        '
        'CheckMusica
        '
        Me.CheckMusica.AutoSize = True
        Me.CheckMusica.Checked = True
        Me.CheckMusica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckMusica.Enabled = False
        Me.CheckMusica.Location = New System.Drawing.Point(31, 74)
        Me.CheckMusica.Name = "CheckMusica"
        Me.CheckMusica.Size = New System.Drawing.Size(60, 17)
        Me.CheckMusica.TabIndex = 26
        Me.CheckMusica.Text = "Musica"
        Me.CheckMusica.UseVisualStyleBackColor = True
        '
        'CheckDescargas
        '
        Me.CheckDescargas.AutoSize = True
        Me.CheckDescargas.Checked = True
        Me.CheckDescargas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDescargas.Enabled = False
        Me.CheckDescargas.Location = New System.Drawing.Point(157, 26)
        Me.CheckDescargas.Name = "CheckDescargas"
        Me.CheckDescargas.Size = New System.Drawing.Size(77, 17)
        Me.CheckDescargas.TabIndex = 32
        Me.CheckDescargas.Text = "Descargas"
        Me.CheckDescargas.UseVisualStyleBackColor = True
        '
        'CheckVideos
        '
        Me.CheckVideos.AutoSize = True
        Me.CheckVideos.Checked = True
        Me.CheckVideos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckVideos.Enabled = False
        Me.CheckVideos.Location = New System.Drawing.Point(31, 98)
        Me.CheckVideos.Name = "CheckVideos"
        Me.CheckVideos.Size = New System.Drawing.Size(58, 17)
        Me.CheckVideos.TabIndex = 27
        Me.CheckVideos.Text = "Videos"
        Me.CheckVideos.UseVisualStyleBackColor = True
        '
        'CheckVinculos
        '
        Me.CheckVinculos.AutoSize = True
        Me.CheckVinculos.Checked = True
        Me.CheckVinculos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckVinculos.Enabled = False
        Me.CheckVinculos.Location = New System.Drawing.Point(157, 74)
        Me.CheckVinculos.Name = "CheckVinculos"
        Me.CheckVinculos.Size = New System.Drawing.Size(66, 17)
        Me.CheckVinculos.TabIndex = 31
        Me.CheckVinculos.Text = "Vinculos"
        Me.CheckVinculos.UseVisualStyleBackColor = True
        '
        'CheckEscritorio
        '
        Me.CheckEscritorio.AutoSize = True
        Me.CheckEscritorio.Checked = True
        Me.CheckEscritorio.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckEscritorio.Enabled = False
        Me.CheckEscritorio.Location = New System.Drawing.Point(31, 122)
        Me.CheckEscritorio.Name = "CheckEscritorio"
        Me.CheckEscritorio.Size = New System.Drawing.Size(69, 17)
        Me.CheckEscritorio.TabIndex = 28
        Me.CheckEscritorio.Text = "Escritorio"
        Me.CheckEscritorio.UseVisualStyleBackColor = True
        '
        'CheckFavoritos
        '
        Me.CheckFavoritos.AutoSize = True
        Me.CheckFavoritos.Checked = True
        Me.CheckFavoritos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckFavoritos.Enabled = False
        Me.CheckFavoritos.Location = New System.Drawing.Point(157, 50)
        Me.CheckFavoritos.Name = "CheckFavoritos"
        Me.CheckFavoritos.Size = New System.Drawing.Size(69, 17)
        Me.CheckFavoritos.TabIndex = 30
        Me.CheckFavoritos.Text = "Favoritos"
        Me.CheckFavoritos.UseVisualStyleBackColor = True
        '
        'CheckContactos
        '
        Me.CheckContactos.AutoSize = True
        Me.CheckContactos.Checked = True
        Me.CheckContactos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckContactos.Enabled = False
        Me.CheckContactos.Location = New System.Drawing.Point(157, 98)
        Me.CheckContactos.Name = "CheckContactos"
        Me.CheckContactos.Size = New System.Drawing.Size(74, 17)
        Me.CheckContactos.TabIndex = 29
        Me.CheckContactos.Text = "Contactos"
        Me.CheckContactos.UseVisualStyleBackColor = True
        '
        'LabelSOLTARIO
        '
        Me.LabelSOLTARIO.AutoSize = True
        Me.LabelSOLTARIO.Location = New System.Drawing.Point(9, 9)
        Me.LabelSOLTARIO.Name = "LabelSOLTARIO"
        Me.LabelSOLTARIO.Size = New System.Drawing.Size(113, 13)
        Me.LabelSOLTARIO.TabIndex = 26
        Me.LabelSOLTARIO.Text = "@By SOLTARIO Mayo 2009"
        '
        'ButtonApply
        '
        Me.ButtonApply.Enabled = False
        Me.ButtonApply.Location = New System.Drawing.Point(102, 274)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(75, 23)
        Me.ButtonApply.TabIndex = 27
        Me.ButtonApply.Text = "Aplicar"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 309)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(276, 26)
        Me.StatusStrip1.TabIndex = 28
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Maximum = 96
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(260, 20)
        Me.ToolStripProgressBar1.Step = 8
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(183, 274)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 29
        Me.ButtonExit.Text = "Salir"
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'ButtonSelectAll
        '
        Me.ButtonSelectAll.Enabled = False
        Me.ButtonSelectAll.Location = New System.Drawing.Point(12, 242)
        Me.ButtonSelectAll.Name = "ButtonSelectAll"
        Me.ButtonSelectAll.Size = New System.Drawing.Size(101, 23)
        Me.ButtonSelectAll.TabIndex = 30
        Me.ButtonSelectAll.Text = "Seleccionar Todo"
        Me.ButtonSelectAll.UseVisualStyleBackColor = True
        '
        'ButtonDeselectAll
        '
        Me.ButtonDeselectAll.Enabled = False
        Me.ButtonDeselectAll.Location = New System.Drawing.Point(119, 242)
        Me.ButtonDeselectAll.Name = "ButtonDeselectAll"
        Me.ButtonDeselectAll.Size = New System.Drawing.Size(80, 23)
        Me.ButtonDeselectAll.TabIndex = 31
        Me.ButtonDeselectAll.Text = "Quitar Todo"
        Me.ButtonDeselectAll.UseVisualStyleBackColor = True
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(189, 12)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAbout.TabIndex = 32
        Me.ButtonAbout.Text = "Acerca de..."
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'FormPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(276, 335)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.ButtonDeselectAll)
        Me.Controls.Add(Me.ButtonSelectAll)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.LabelSOLTARIO)
        Me.Controls.Add(Me.GroupFolders)
        Me.Controls.Add(Me.LabelDestino)
        Me.Controls.Add(Me.ButtonExplorar)
        Me.Controls.Add(Me.TextRuta)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPrincipal"
        Me.Text = "Change User Folders SOLTARIO"
        Me.GroupFolders.ResumeLayout(False)
        Me.GroupFolders.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextRuta As System.Windows.Forms.TextBox
    Friend WithEvents ButtonExplorar As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents LabelDestino As System.Windows.Forms.Label
    Friend WithEvents GroupFolders As System.Windows.Forms.GroupBox
    Friend WithEvents CheckDocumentos As System.Windows.Forms.CheckBox
    Friend WithEvents CheckImagenes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMusica As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDescargas As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVideos As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVinculos As System.Windows.Forms.CheckBox
    Friend WithEvents CheckEscritorio As System.Windows.Forms.CheckBox
    Friend WithEvents CheckFavoritos As System.Windows.Forms.CheckBox
    Friend WithEvents CheckContactos As System.Windows.Forms.CheckBox
    Friend WithEvents LabelSOLTARIO As System.Windows.Forms.Label
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents CheckPublic As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ImageListIconos As System.Windows.Forms.ImageList
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButtonSelectAll As System.Windows.Forms.Button
    Friend WithEvents ButtonDeselectAll As System.Windows.Forms.Button
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button

End Class
