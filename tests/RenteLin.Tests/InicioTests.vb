''' <summary>
''' Runs the program's start with no licence file and no change-log marker, answering each dialog
''' from timers. The licence form is accepted with its first option after noting whether OK began
''' enabled. The change log is closed, and only then is a wait for the main window armed, which
''' reads its title and calls salir. The test then checks the files written at first start, and that
''' a second logo form, with License.ini now present, brings up no licence form.
''' </summary>
Public Class InicioTests

    <Fact>
    Public Sub Primer_inicio_pide_la_licencia_y_abre_la_ventana_principal()
        Dim f_licencia As String = Path.Combine(general.d_programa, "License.ini")
        File.Delete(f_licencia)
        File.Delete(general.f_log_control)

        Dim aceptar_activo As Boolean = True
        Responder(Of license)(Sub(l)
                                  aceptar_activo = l.btnOk.Enabled
                                  l.opc1.Checked = True
                                  l.btnOk.PerformClick()
                              End Sub)
        Dim titulo As String = ""
        Responder(Of changelog)(Sub(c)
                                    Pulsar(c.cbOk)
                                    Responder(Of main)(Sub(m)
                                                           titulo = m.Text
                                                           m.salir()
                                                       End Sub)
                                End Sub)
        Global.RenteLin.My.MyProject.Application.Run(New String() {})

        Assert.False(aceptar_activo)
        Assert.True(File.Exists(f_licencia))
        Assert.Equal("Galvaria Images Optimizer (DEMO)", titulo)
        Assert.True(File.Exists(general.f_log_control))

        Dim pedida As Boolean = False
        Using Responder(Of license)(Sub(l)
                                        pedida = True
                                        l.Close()
                                    End Sub)
            Dim segundo As New logo()
            segundo.Dispose()
        End Using
        Assert.False(pedida)
    End Sub

End Class
