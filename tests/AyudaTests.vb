''' <summary>
''' Checks that each help button on Form8 shows its help form with an image in PictureBox1.
''' </summary>
Public Class AyudaTests

    <Fact>
    Public Sub LosBotonesDeAyudaAbrenSuImagen()
        Dim forms = Formas()
        forms.Form8.Show()
        ' Form8 is shown first because PerformClick does nothing on a button that cannot be
        ' selected.
        Dim casos = {Tuple.Create(Of Button, Form)(forms.Form8.bhelpn, forms.Form12),
                     Tuple.Create(Of Button, Form)(forms.Form8.bhelpalpha, forms.Form13),
                     Tuple.Create(Of Button, Form)(forms.Form8.bhelpks, forms.Form14)}
        For Each caso In casos
            caso.Item1.PerformClick()
            Assert.True(caso.Item2.Visible)
            Assert.NotNull(CType(caso.Item2.Controls("PictureBox1"), PictureBox).Image)
        Next
        CerrarTodo()
    End Sub

End Class
