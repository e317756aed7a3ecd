Imports Programa.Variables
Public Class Form7
    ''' <summary>
    ''' Each box's own value is kept when the single value is zero or empty; any other number
    ''' overwrites all eleven. An empty box reads as 0.
    ''' </summary>
    Private Sub bvaloresn_Click(sender As Object, e As EventArgs) Handles bvaloresn.Click
        'Variables para guardar los valores de rugosidad
        Double.TryParse(txtn0a.Text, n0a)
        Double.TryParse(txtn0b.Text, n0b)
        Double.TryParse(txtn0c.Text, n0c)
        Double.TryParse(txtn1a.Text, n1a)
        Double.TryParse(txtn1b.Text, n1b)
        Double.TryParse(txtn2a.Text, n2a)
        Double.TryParse(txtn2b.Text, n2b)
        Double.TryParse(txtn3a.Text, n3a)
        Double.TryParse(txtn3b.Text, n3b)
        Double.TryParse(txtn4a.Text, n4a)
        Double.TryParse(txtn4b.Text, n4b)

        'Verificar si el n único tiene valores, para igualar todos los ns
        If txtNunico.Text <> "" AndAlso txtNunico.Text <> 0 Then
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
