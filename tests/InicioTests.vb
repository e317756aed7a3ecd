''' <summary>
''' Checks that the application starts on Form1 and that each of the three method buttons sets TipoN
''' and opens Form6.
''' </summary>
Public Class InicioTests

    <Fact>
    Public Sub Form1EsLaVentanaPrincipalYCadaBotonDeNAbreForm6ConSuMetodo()
        Dim forms = Formas()
        Dim app = Global.Programa.My.MyProject.Application
        ' OnCreateMainForm is protected, so reflection calls it and then reads the non-public
        ' MainForm to compare it with the default Form1 instance.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim principal = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        Assert.Same(forms.Form1, principal)

        forms.Form1.Show()
        For Each caso In {Tuple.Create(forms.Form1.bHortonEinstein, 0), Tuple.Create(forms.Form1.bMuhlhofer, 1), Tuple.Create(forms.Form1.bLotter, 2)}
            ' TipoN is reset to -1 first, so each click must write the value itself.
            Global.Programa.Variables.TipoN = -1
            caso.Item1.PerformClick()
            Assert.Equal(caso.Item2, Global.Programa.Variables.TipoN)
            Assert.True(forms.Form6.Visible)
            forms.Form6.Close()
        Next
        CerrarTodo()
    End Sub

End Class
