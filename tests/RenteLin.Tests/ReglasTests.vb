''' <summary>
''' The rules and dialogs that the jobs rest on.
''' </summary>
Public Class ReglasTests

    <Fact>
    Public Sub Tamaños_con_tres_decimales_como_mucho_con_coma_o_punto()
        ' The culture is saved here and restored in Finally, so a failed assertion cannot leave
        ' later tests running under es-ES or en-US.
        Dim antes = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' es-ES writes decimals with a comma and en-US with a dot, yet both cultures must give
            ' the same dot-separated text.
            For Each cultura In {"es-ES", "en-US"}
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(cultura)
                ' 12.3456 becomes 12.345, not 12.346, so extra decimals are cut off rather than
                ' rounded.
                Assert.Equal("12.345 MB", general.getSizeStrfromVALOR(12.3456D, "MB"))
                Assert.Equal("12.34 MB", general.getSizeStrfromVALOR(12.34D, "MB"))
                Assert.Equal("12.3 MB", general.getSizeStrfromVALOR(12.3D, "MB"))
                ' A whole value is shown with no decimal point at all.
                Assert.Equal("12 %", general.getSizeStrfromVALOR(12D, "%"))
            Next
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = antes
        End Try
    End Sub

    <Fact>
    Public Sub El_resumen_da_el_mensaje_de_cada_franja_de_reduccion()
        ' Only the percentage text changes between calls; the list is empty and both sizes are
        ' equal.
        Dim mensaje = Function(p As String) New resumen_operacion(New ArrayList, "1 MB", "1 MB", p).mensaje.Text
        ' Each step down in percentage gives a weaker message: 50.123 and 15.5 praise the result,
        ' 14.9 and 0.9 say the images cannot be optimized (much).
        Assert.Equal("Congratulations you got a reduction of 50.123 %", mensaje("50.123 %"))
        Assert.Equal("Not bad, you got a reduction of 15.5 %", mensaje("15.5 %"))
        Assert.Equal("These images cannot be optimized too much.", mensaje("14.9 %"))
        Assert.Equal("These images cannot be optimized.", mensaje("0.9 %"))
    End Sub

    <Fact>
    Public Sub Opciones_guarda_con_aceptar_y_nada_con_cancelar()
        Ajustes(True, 1, 0, 1)
        Dim mostrados As Object() = {}
        ' The handler first records what the dialog shows, then changes every control before
        ' pressing cb2.
        Responder(Of config)(Sub(c)
                                 mostrados = {c.automatico.Checked, c.compresion.Value, c.reduccion.Value, c.resultados.SelectedIndex}
                                 c.automatico.Checked = False
                                 c.compresion.Value = 3
                                 c.reduccion.Value = 3
                                 c.resultados.SelectedIndex = 2
                                 Pulsar(c.cb2)
                             End Sub)
        Assert.True(general.panelOpciones())
        ' The results index shown is one less than the stored value, just as choosing index 2
        ' saves RESULTS as 3.
        Assert.Equal(New Object() {True, 1D, 0D, 0}, mostrados)
        Dim a = Global.RenteLin.My.MySettings.Default
        Assert.Equal({False, 3, 3, 3}, New Object() {a.MODO_AUTOMATICO, a.COMPRESION, a.MAX_REDUCCION, a.RESULTS})

        ' Pressing cb1 must return False and leave all four saved values untouched.
        Responder(Of config)(Sub(c)
                                 c.automatico.Checked = True
                                 c.resultados.SelectedIndex = 0
                                 Pulsar(c.cb1)
                             End Sub)
        Assert.False(general.panelOpciones())
        Assert.Equal({False, 3, 3, 3}, New Object() {a.MODO_AUTOMATICO, a.COMPRESION, a.MAX_REDUCCION, a.RESULTS})

        ' With compression and reduction now saved as 3, a 400x300 JPEG is optimized into a copy
        ' whose name has " [Galvaria]" added.
        Dim d As String = Carpeta()
        Dim m As main = Ventana()
        Listar(m, Jpeg(Path.Combine(d, "foto.jpg"), 400, 300))
        Optimizar(m)
        Using b As New Bitmap(Path.Combine(d, "foto [Galvaria].jpg"))
            ' Both sides shrink to 70 percent: 400 becomes 280 and 300 becomes 210.
            Assert.Equal(New Size(280, 210), b.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Los_datos_de_activacion_se_guardan_cifrados_y_se_leen()
        activacion.saveDatosLocal("usuario", "codigo-123")
        ' The username must not appear as plain text in the saved file.
        Assert.DoesNotContain("usuario", File.ReadAllText(activacion.f_datos_licencia))
        Assert.Equal(New Object() {"usuario", "codigo-123"}, activacion.getDatosLocal().ToArray())

        ' A file that cannot be decrypted is read as an empty list rather than raising an error.
        File.WriteAllText(activacion.f_datos_licencia, "not encrypted")
        Assert.Empty(activacion.getDatosLocal())

        ' Saving an empty username deletes the file instead of writing one.
        activacion.saveDatosLocal("", "codigo-123")
        Assert.False(File.Exists(activacion.f_datos_licencia))
    End Sub

    <Fact>
    Public Sub La_activacion_pide_los_datos_y_el_servidor_rechaza_los_que_no_confirma()
        ' The saved data and state are cleared, so the panel starts with nothing filled in.
        File.Delete(activacion.f_datos_licencia)
        activacion.setEstado("")
        Dim p As New panel_activacion()
        ' The username is checked before the purchase code, so each missing field gives its own
        ' message in turn.
        p.checkLicenciaOnline(True)
        Assert.Equal("You must type your Envato's Username.", p.taviso.Text)
        p.t_username.Text = "usuario"
        p.checkLicenciaOnline(True)
        Assert.Equal("You must type your application purchase code.", p.taviso.Text)

        p.t_purchasecode.Text = "codigo-123"
        Dim continuar As Boolean = True
        ConSitio(Sub()
                     p.checkLicenciaOnline(True)
                     continuar = activacion.sePuedeContinuar()
                 End Sub)
        ' A rejection from the server must also stop the program from continuing.
        Assert.Equal("Username or purchase code are incorrect.", p.taviso.Text)
        Assert.False(continuar)
    End Sub

    <Fact>
    Public Sub Valorar_marca_el_voto_con_si_y_no_con_no()
        File.Delete(general.f_rate_file)
        ' NO must return False and write no file; SI returns True and creates it.
        Responder(Of rate)(Sub(r) Pulsar(r.cbNO))
        Assert.False(general.panelVotacion())
        Assert.False(File.Exists(general.f_rate_file))

        Responder(Of rate)(Sub(r) Pulsar(r.cbSI))
        Assert.True(general.panelVotacion())
        Assert.True(File.Exists(general.f_rate_file))
    End Sub

End Class
