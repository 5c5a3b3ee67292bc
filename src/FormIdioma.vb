''' <summary>
''' Language-choice form that starts with a preset selection and closes from its accept button.
''' </summary>
Public Class FormIdioma

    Private Sub ButtonAceptar_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonAceptar.MouseClick
        ' Only mouse clicks reach this handler; keyboard activation raises Click, not MouseClick.
        Close()
    End Sub

    Sub New()
        InitializeComponent()
        ComboLenguages.SelectedItem = "Español"
        ButtonAceptar.Text = "Aceptar"
    End Sub
End Class
