Imports Programa.Variables
Public Class Form7
    ''' <summary>
    ''' Each box's own value is kept when the single value is zero; any other number overwrites all
    ''' eleven.
    ''' </summary>
    Private Sub bvaloresn_Click(sender As Object, e As EventArgs) Handles bvaloresn.Click
        'Variables para guardar los valores de rugosidad
        n0a = txtn0a.Text
        n0b = txtn0b.Text
        n0c = txtn0c.Text
        n1a = txtn1a.Text
        n1b = txtn1b.Text
        n2a = txtn2a.Text
        n2b = txtn2b.Text
        n3a = txtn3a.Text
        n3b = txtn3b.Text
        n4a = txtn4a.Text
        n4b = txtn4b.Text

        'Verificar si el n único tiene valores, para igualar todos los ns
        If txtNunico.Text <> 0 Then
            ' The If compares the text with 0 as a number, so non-numeric text in the single-value
            ' box raises an error.
            n0a = txtNunico.Text
            n0b = txtNunico.Text
            n0c = txtNunico.Text
            n1a = txtNunico.Text
            n1b = txtNunico.Text
            n2a = txtNunico.Text
            n2b = txtNunico.Text
            n3a = txtNunico.Text
            n3b = txtNunico.Text
            n4a = txtNunico.Text
            n4b = txtNunico.Text

            ' The boxes are rewritten too, so the window shows the stored values.
            txtn0a.Text = txtNunico.Text
            txtn0b.Text = txtNunico.Text
            txtn0c.Text = txtNunico.Text
            txtn1a.Text = txtNunico.Text
            txtn1b.Text = txtNunico.Text
            txtn2a.Text = txtNunico.Text
            txtn2b.Text = txtNunico.Text
            txtn3a.Text = txtNunico.Text
            txtn3b.Text = txtNunico.Text
            txtn4a.Text = txtNunico.Text
            txtn4b.Text = txtNunico.Text


        End If
    End Sub

End Class
