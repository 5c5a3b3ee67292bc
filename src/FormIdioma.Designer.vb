<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormIdioma
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
        FormPrincipal.setIdioma(ComboLenguages.SelectedItem.ToString())
        FormPrincipal.iniciar()
        FormPrincipal.WindowState = Windows.Forms.FormWindowState.Normal
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormIdioma))
        Me.ComboLenguages = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonAceptar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboLenguages
        '
        Me.ComboLenguages.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLenguages.FormattingEnabled = True
        Me.ComboLenguages.Items.AddRange(New Object() {resources.GetString("ComboLenguages.Items"), resources.GetString("ComboLenguages.Items1"), resources.GetString("ComboLenguages.Items2")})
        resources.ApplyResources(Me.ComboLenguages, "ComboLenguages")
        Me.ComboLenguages.Name = "ComboLenguages"
        Me.ComboLenguages.Sorted = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ButtonAceptar
        '
        resources.ApplyResources(Me.ButtonAceptar, "ButtonAceptar")
        Me.ButtonAceptar.Name = "ButtonAceptar"
        Me.ButtonAceptar.TabStop = False
        Me.ButtonAceptar.UseVisualStyleBackColor = True
        '
        'FormIdioma
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonAceptar)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboLenguages)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormIdioma"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboLenguages As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonAceptar As System.Windows.Forms.Button
End Class
