<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's default form instances, figures typed in the invariant
''' culture, and a check of a box's figure against the value worked out by hand.
''' </summary>
Module Ventanas

    Function Formas() As Global.Programa.My.MyProject.MyForms
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Return Global.Programa.My.MyProject.Forms
    End Function

    Sub Escribir(ParamArray pares() As Object)
        For i As Integer = 0 To pares.Length - 1 Step 2
            CType(pares(i), TextBox).Text = pares(i + 1)
        Next
    End Sub

    Sub CerrarTodo()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    Sub Cerca(esperado As Double, caja As TextBox, tolerancia As Double)
        Assert.InRange(CDbl(caja.Text), esperado - tolerancia, esperado + tolerancia)
    End Sub

End Module
