Public Class resumen_operacion
    ''' <summary>
    ''' Result paths received from the caller; cb1_Click uses the count to pick between opening the
    ''' lone entry and handing the whole list to general.generar_resultados.
    ''' </summary>
    Private directorios_resultados As ArrayList
    Public Sub New(ByVal directorios_operacion As ArrayList, ByVal T1 As String, ByVal T2 As String, ByVal porcentaje As String)

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        directorios_resultados = directorios_operacion
        TOTAL1.Text = T1
        TOTAL2.Text = T2
        ' Only the integer part of the first space-separated token is used: "37.5 %" gives "37.5",
        ' then "37", then 37, which picks the Gold branch.
        Dim partes As String() = porcentaje.Split(" "c)
        Try
            Dim partes_numero As String() = partes(0).Split("."c)
            ' Text that is not a whole number makes this conversion throw, so the Catch shows a
            ' neutral message and LED2 keeps its colour.
            Dim numero As Integer = CType(partes_numero(0), Integer)
            If numero >= 50 Then
                LED2.FillColor = Color.LimeGreen
                mensaje.ForeColor = Color.Blue
                mensaje.Text = "Congratulations you got a reduction of " & porcentaje
            ElseIf numero >= 15 And numero < 50 Then
                LED2.FillColor = Color.Gold
                mensaje.ForeColor = Color.Blue
                mensaje.Text = "Not bad, you got a reduction of " & porcentaje
            ElseIf numero >= 1 And numero < 15 Then
                LED2.FillColor = Color.Firebrick
                mensaje.ForeColor = Color.Blue
                mensaje.Text = "These images cannot be optimized too much."
            Else
                LED2.FillColor = Color.Firebrick
                mensaje.ForeColor = Color.Blue
                mensaje.Text = "These images cannot be optimized."
            End If
        Catch ex As Exception
            mensaje.ForeColor = Color.Blue
            mensaje.Text = "Operation completed"
        End Try
    End Sub

    Private Sub cb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.Click
        If directorios_resultados.Count = 1 Then
            Dim link As String = CType(directorios_resultados(0), String)
            Try
                ' Opens the path with its default handler; a failure is ignored, so the click does
                ' nothing.
                Diagnostics.Process.Start(link)
            Catch ex As Exception
            End Try
        Else
            general.generar_resultados(directorios_resultados)
        End If
    End Sub

    Private Sub cb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.Click
        ' Setting DialogResult closes the form when it was shown with ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
