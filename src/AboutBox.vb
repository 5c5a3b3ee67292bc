''' <summary>
''' Fills the about dialog's title and texts from the language list that FormPrincipal loads for the
''' current language, and closes it when the accept button is clicked.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Textos 19 a 24 del idioma elegido
        Dim textos As ArrayList
        textos = FormPrincipal.cargarIdioma(FormPrincipal.getIdioma())
        ' Entry 1 of the list is the window title; the labels follow in order.
        Me.Text = textos(1)
        LabelProductName.Text = textos(19)
        LabelVersion.Text = textos(20)
        LabelLicense.Text = textos(21)
        LabelAuthor.Text = textos(22)
        TextBoxDescription.Text = textos(23)
        ButtonAceptar.Text = textos(24)
    End Sub

    Private Sub ButtonAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAceptar.Click
        Me.Close()
    End Sub
End Class
