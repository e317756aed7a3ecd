''' <summary>
''' Start window: the first three buttons each store a code, 0, 1 or 2, in the shared TipoN and then
''' open Form6, while the last two just open Form2 and Form8.
''' </summary>
Public Class Form1

    Private Sub bHortonEinstein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHortonEinstein.Click
        ' The code is stored before Show, so it is already in place when Form6 appears.
        TipoN = 0
        Form6.Show()
    End Sub

    Private Sub bMuhlhofer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMuhlhofer.Click
        TipoN = 1
        Form6.Show()
    End Sub

    Private Sub bLotter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLotter.Click
        TipoN = 2
        Form6.Show()
    End Sub

    Private Sub bBlalockSturm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBlalockSturm.Click
        Form2.Show()
    End Sub

    Private Sub bChaudhryBhallamudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bChaudhryBhallamudi.Click
        Form8.Show()
    End Sub

End Class
