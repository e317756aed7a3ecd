<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's default form instances, figures typed in the invariant
''' culture, a check of a box's figure against the value worked out by hand, and a count of the
''' message boxes a click opens.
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

    ' A message box waits for a person, so each one the action opens is closed and counted.
    Function Avisos(accion As Action) As Integer
        Dim cerrados = 0
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                       cerrados += 1
                                       f.Close()
                                   Next
                               End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
        End Try
        Return cerrados
    End Function

End Module
