''' <summary>
''' Each button click handler ignores its arguments and only calls one parameterless method on
''' general, so the form keeps no state itself.
''' </summary>
Public Class creditos

    Private Sub cb1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb1.Click
        general.cargarWebOficial()
    End Sub

    Private Sub cb2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb2.Click
        general.cargarwebPerfil()
    End Sub

    Private Sub cb3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cb3.Click
        general.cargarwebPortfolio()
    End Sub
End Class
