''' <summary>
''' The jobs of the main window, through its menus and buttons.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets its own empty temp folder from
    ''' Carpeta.
    ''' </summary>
    Private ReadOnly d As String = Carpeta()

    ''' <summary>
    ''' Writes n noisy 400 by 300 JPEGs, img1.jpg to imgN.jpg, in that folder and returns their
    ''' paths in that order.
    ''' </summary>
    Private Function Imagenes(ByVal n As Integer) As String()
        Return Enumerable.Range(1, n).Select(Function(i) Jpeg(Path.Combine(d, "img" & i & ".jpg"))).ToArray()
    End Function

    <Fact>
    Public Sub Añadir_archivos_lista_los_jpeg_hasta_el_limite_de_la_demo()
        Dim m As main = Ventana()
        Dim img = Imagenes(6)
        File.WriteAllText(Path.Combine(d, "nota.png"), "x")
        ResponderArchivos(img(0), img(1), Path.Combine(d, "nota.png"))
        m.SelectFilesToolStripMenuItem.PerformClick()

        Assert.Equal(2, m.LISTA.RowCount)
        Assert.Equal("img1.jpg", m.LISTA.Item(m.cfile.Index, 0).Value)
        ' A 400 by 300 image from Jpeg is expected to stay under one megabyte.
        Assert.Matches("^0\.\d{2,3} MB$", m.LISTA.Item(m.csize1.Index, 0).Value)
        Assert.Equal("Not processed", m.LISTA.Item(m.cestado.Index, 0).Value)
        ' The expected total divides the byte sizes by 1024 twice and formats them with the
        ' program's own getSizeStrfromVALOR, so the test does not fix that format.
        Dim total As Decimal = (New FileInfo(img(0)).Length + New FileInfo(img(1)).Length) / 1024D / 1024D
        Assert.Equal(general.getSizeStrfromVALOR(total, "MB"), m.total1.Text)

        ' The list holds img1 and img2; this pick repeats img1 and adds four new files, which
        ' would make six distinct rows, and five rows plus the demo notice are expected.
        ResponderArchivos(img(0), img(2), img(3), img(4), img(5))
        m.SelectFilesToolStripMenuItem.PerformClick()
        Assert.Equal(5, m.LISTA.RowCount)
        Assert.Equal("In this demo version you only can add 5 files at once.", m.taviso.Text)
    End Sub

    <Fact>
    Public Sub Añadir_carpeta_incluye_subcarpetas_solo_si_se_pide()
        Dim m As main = Ventana()
        Jpeg(Path.Combine(d, "a.jpg"))
        Directory.CreateDirectory(Path.Combine(d, "sub"))
        Jpeg(Path.Combine(d, "sub", "b.jpg"))

        ' Both answers are armed before the click, because the menu item blocks in the modal
        ' folder dialog and then in the question. The timers tick inside those modal loops and
        ' match by form type, so their order does not matter.
        ResponderCarpeta(d)
        ResponderMsgBox("No")
        m.SelectFolderToolStripMenuItem.PerformClick()
        Assert.Equal(1, m.LISTA.RowCount)

        ResponderCarpeta(d)
        ResponderMsgBox("Yes")
        m.SelectFolderToolStripMenuItem.PerformClick()
        ' Two rows, not three, shows that the already listed a.jpg was not added twice.
        Assert.Equal(2, m.LISTA.RowCount)
        Assert.Equal("b.jpg", m.LISTA.Item(m.cfile.Index, 1).Value)
    End Sub

    <Fact>
    Public Sub Vaciar_la_lista_pregunta_antes()
        Dim m As main = Ventana()
        Listar(m, Imagenes(2))
        ' Optimizing first gives the totals and the reduction values, so the checks after clearing
        ' show that they are reset.
        Optimizar(m)

        ResponderMsgBox("No")
        Pulsar(m.cbClear)
        Assert.Equal(2, m.LISTA.RowCount)

        ResponderMsgBox("Yes")
        Pulsar(m.cbClear)
        Assert.Equal(0, m.LISTA.RowCount)
        Assert.Equal("0000.00 MB", m.total1.Text)
        Assert.Equal("0000.00 MB", m.total2.Text)
        Assert.Equal("00.00 %", m.reduccion.Text)
    End Sub

    <Fact>
    Public Sub Optimizar_escribe_las_copias_y_muestra_el_resumen()
        ' With RESULTS 1 the copies are expected in a "Galvaria Images Optimizer" folder beside
        ' the originals.
        Ajustes(True, 1, 0, 1)
        Dim m As main = Ventana()
        Dim img = Imagenes(2)
        Listar(m, img)

        Dim mensaje As String = Optimizar(m)

        For n As Integer = 0 To 1
            Dim copia As String = Path.Combine(d, "Galvaria Images Optimizer", "img" & (n + 1) & ".jpg")
            Assert.True(New FileInfo(copia).Length < New FileInfo(img(n)).Length)
            ' Backslashes become slashes before comparing, so a path the program builds with
            ' backslashes still matches Path.Combine where the separator is the slash.
            Assert.Equal(copia, m.LISTA.Item(m.cpaths2.Index, n).Value.Replace("\", "/"))
            Assert.Equal("Optimized", m.LISTA.Item(m.cestado.Index, n).Value)
            Assert.Equal(general.getSizeStrfromVALOR(New FileInfo(copia).Length / 1024D / 1024D, "MB"), m.LISTA.Item(m.csize2.Index, n).Value)
        Next
        Assert.StartsWith("Congratulations you got a reduction of " & m.reduccion.Text, mensaje)
        Assert.Matches("^\d+\.\d{2,3} %$", m.reduccion.Text)
        Assert.Matches("^0\.\d{2,3} MB$", m.total2.Text)
    End Sub

    <Fact>
    Public Sub Optimizar_quita_lo_que_falta_respeta_lo_existente_y_avisa_sin_lista()
        ' With RESULTS 2 the copy of img1 is expected beside it as "[Galvaria] img1.jpg".
        Ajustes(False, 1, 0, 2)
        Dim m As main = Ventana()
        ' With an empty list no summary opens, so Optimizar returns Nothing.
        Assert.Null(Optimizar(m))
        Assert.Equal("You must select at least one image before continue.", m.taviso.Text)

        Dim img = Imagenes(2)
        Dim roto As String = Path.Combine(d, "roto.jpg")
        File.WriteAllText(roto, "not an image")
        ' img2 is deleted right after listing, so it is missing when Optimize runs.
        Listar(m, roto, img(0), img(1))
        File.Delete(img(1))
        Dim previa As String = Path.Combine(d, "[Galvaria] img1.jpg")
        File.WriteAllText(previa, "previous result")
        m.overwrite.Checked = False
        Assert.NotNull(Optimizar(m))

        ' The missing img2 row is expected to be dropped, while the broken file stays as the first
        ' row, marked Error.
        Assert.Equal(2, m.LISTA.RowCount)
        Assert.Equal("Error", m.LISTA.Item(m.cestado.Index, 0).Value)
        Assert.Equal("previous result", File.ReadAllText(previa))

        m.overwrite.Checked = True
        Optimizar(m)
        Assert.NotEqual("previous result", File.ReadAllText(previa))
    End Sub

    <Fact>
    Public Sub Cancelar_detiene_la_optimizacion_antes_del_siguiente_archivo()
        Ajustes(True, 1, 0, 1)
        Dim m As main = Ventana()
        ' Five 2400 by 1800 images make the run long enough for the timer to see the Processing
        ' status.
        Listar(m, Enumerable.Range(1, 5).Select(Function(i) Jpeg(Path.Combine(d, "big" & i & ".jpg"), 2400, 1800)).ToArray())
        ' Ticks can only arrive while the optimization pumps messages on this thread. Once the
        ' status reads Processing, the timer stops, arms a Yes answer for the cancel question and
        ' presses Cancel.
        Dim reloj As New Timer With {.Interval = 10}
        AddHandler reloj.Tick, Sub()
                                   If m.lnkStatus.Text.StartsWith("Processing") Then
                                       reloj.Stop()
                                       ResponderMsgBox("Yes")
                                       Pulsar(m.cbCancel)
                                   End If
                               End Sub
        reloj.Start()

        ' Nothing means that no summary opened after cancelling.
        Assert.Null(Optimizar(m))
        Assert.Contains("Not processed", m.LISTA.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(m.cestado.Index).Value)))
        Assert.True(m.p3.Enabled)
        Assert.True(m.mainMenu.Enabled)
        Assert.Equal("Ready", m.lnkStatus.Text)
    End Sub

    <Fact>
    Public Sub Ultimos_resultados_lista_las_carpetas_que_existen()
        Ajustes(True, 1, 0, 1)
        Dim m As main = Ventana()
        ' UltimoMensaje is a module field shared by every test, so it is cleared before this test
        ' reads it.
        UltimoMensaje = ""
        Pulsar(m.cbResults)
        Assert.Equal("There is not any result.", m.taviso.Text)

        Directory.CreateDirectory(Path.Combine(d, "otra"))
        Listar(m, Jpeg(Path.Combine(d, "a.jpg")), Jpeg(Path.Combine(d, "otra", "b.jpg")))
        Optimizar(m)
        Dim listadas As String() = {}
        Responder(Of varios_resultados)(Sub(v)
                                            listadas = v.resultados.Items.Cast(Of String).ToArray()
                                            v.Close()
                                        End Sub)
        Pulsar(m.cbResults)
        Assert.Equal(2, listadas.Length)
        Assert.Contains(Directory.GetFiles(general.d_logs), Function(f) File.ReadAllText(f).Contains(Path.Combine(d, "otra")))

        ' The logs remain after the result folders are removed, yet a message box must now report
        ' no result, so only folders that exist count.
        Directory.Delete(Path.Combine(d, "Galvaria Images Optimizer"), True)
        Directory.Delete(Path.Combine(d, "otra", "Galvaria Images Optimizer"), True)
        ResponderMsgBox("OK")
        Pulsar(m.cbResults)
        Assert.Equal("There is not any result.", UltimoMensaje)
    End Sub

    <Fact>
    Public Sub La_lista_se_guarda_y_se_carga_en_el_siguiente_inicio()
        Dim m As main = Ventana()
        Dim img = Imagenes(2)
        Listar(m, img)
        m.guardar_lista()
        Assert.Equal(img, File.ReadAllLines(general.f_last_list))

        ' A second main, built without Ventana so the saved list survives, is expected to load the
        ' same paths when constructed.
        Dim siguiente As New main()
        Assert.Equal(img, siguiente.LISTA.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(siguiente.cpaths.Index).Value)).ToArray())

        siguiente.vaciar_datos(False)
        siguiente.guardar_lista()
        ' Saving an emptied list deletes the file instead of writing an empty one.
        Assert.False(File.Exists(general.f_last_list))
    End Sub

    <Fact>
    Public Sub La_lista_cargada_salta_lo_que_falta_lo_repetido_y_lo_que_no_es_jpeg()
        Dim img = Imagenes(6)
        File.WriteAllText(Path.Combine(d, "nota.png"), "x")
        Dim m As main = Ventana()
        ' The list is written after Ventana, which deletes it. The repeated img1, the missing file
        ' and the .png are expected to be skipped, leaving img1 to img6, and only the first five
        ' are kept.
        File.WriteAllLines(general.f_last_list, {img(0), img(0), Path.Combine(d, "missing.jpg"), Path.Combine(d, "nota.png"), img(1), img(2), img(3), img(4), img(5)})
        m.cargar_lista()
        Assert.Equal(img.Take(5).ToArray(), m.LISTA.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(m.cpaths.Index).Value)).ToArray())
    End Sub

    <Fact>
    Public Sub Doble_clic_en_una_fila_optimizada_compara_las_dos_imagenes()
        ' In manual mode with a reduction of 5, the 400 by 300 copy is expected at 200 by 150.
        Ajustes(False, 1, 5, 1)
        Dim m As main = Ventana()
        Listar(m, Imagenes(1))
        Optimizar(m)
        Dim mostradas As Size() = {}
        Responder(Of visor)(Sub(v)
                                mostradas = {v.original.Image.Size, v.optimizada.Image.Size}
                                Pulsar(v.cb2)
                            End Sub)
        ' The current cell picks the row the double click acts on.
        m.LISTA.CurrentCell = m.LISTA.Item(0, 0)
        Pulsar(m.LISTA, "OnDoubleClick")
        Assert.Equal({New Size(400, 300), New Size(200, 150)}, mostradas)
    End Sub

    <Fact>
    Public Sub Buscar_actualizaciones_compara_con_la_version_publicada()
        Dim m As main = Ventana()
        Dim antes = Threading.Thread.CurrentThread.CurrentCulture
        ' The first check runs under es-ES, whose decimal separator is a comma, and the expected
        ' notice still reads 1.2.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        ConSitio(Sub() m.actualizar())
        Threading.Thread.CurrentThread.CurrentCulture = antes
        Assert.Equal("New version (1.2) available, clic here for more information..", m.aviso_update.Text)
        Assert.Equal("on", m.aviso_update.Tag)

        Dim publicada As String = Path.Combine(d, "www.vendor-site.example", "versions")
        Directory.CreateDirectory(publicada)
        File.WriteAllText(Path.Combine(publicada, "imagesoptimizer.html"), "1.1")
        ConSitio(Sub() m.actualizar(), d)
        Assert.Equal("You have the latest version", m.aviso_update.Text)
        Assert.Equal("off", m.aviso_update.Tag)

        Dim hilos As New List(Of Integer)
        AddHandler m.aviso_update.TextChanged, Sub() hilos.Add(Threading.Thread.CurrentThread.ManagedThreadId)
        m.actualizarAsyn()
        Assert.True(Esperar(Function() m.aviso_update.Text = "Unable to contact with the server."))
        Assert.Equal({Threading.Thread.CurrentThread.ManagedThreadId}, hilos.Distinct())
    End Sub

    <Fact>
    Public Sub Registro_de_cambios_no_vuelve_al_iniciar_y_se_abre_desde_ayuda()
        Dim m As main = Ventana()
        Dim mostrado As String = Nothing
        Dim ver As Action(Of changelog) = Sub(c)
                                              mostrado = c.indicador_version.Text
                                              Pulsar(c.cbOk)
                                          End Sub
        ' Ventana left the change-log marker, so the start panels should not show the change log.
        ' Disposing the timer keeps it from catching the one opened from the menu.
        Using Responder(ver)
            m.paneles_inicio()
        End Using
        Assert.Null(mostrado)

        Responder(ver)
        m.ChangeLogToolStripMenuItem.PerformClick()
        Assert.Equal("Online version", mostrado)
    End Sub

    <Fact>
    Public Sub Acerca_de_y_licencia_aceptada_desde_ayuda()
        Dim m As main = Ventana()
        Dim creditos_abierto As Boolean = False
        Responder(Of creditos)(Sub(c)
                                   creditos_abierto = True
                                   c.Close()
                               End Sub)
        m.AcercaDeToolStripMenuItem.PerformClick()
        Assert.True(creditos_abierto)

        Dim licencia As Object() = {}
        Responder(Of license)(Sub(l)
                                  licencia = {l.opc1.Checked, l.opc1.Enabled, l.opc2.Enabled, l.btnOk.Enabled}
                                  l.btnOk.PerformClick()
                              End Sub)
        m.EndUserAgreementToolStripMenuItem.PerformClick()
        ' Opened from Help after acceptance, the licence form is expected with the first option
        ' checked, both options disabled and OK enabled.
        Assert.Equal(New Object() {True, False, False, True}, licencia)
    End Sub

    <Fact>
    Public Sub Salir_pregunta_guarda_la_lista_y_borra_los_temporales()
        Dim m As main = Ventana()
        Dim img = Imagenes(1)
        Listar(m, img)
        Directory.CreateDirectory(general.d_temp)
        Dim seguia_abierta As Boolean = False
        ' Responder acts only on visible forms, so this runs once ShowDialog shows m. The first
        ' close, answered No, must leave the window visible. The exit item, answered Yes, then
        ' closes it.
        Responder(Of main)(Sub(v)
                               ResponderMsgBox("No")
                               v.Close()
                               seguia_abierta = v.Visible
                               ResponderMsgBox("Yes")
                               v.SalirDelProgramaToolStripMenuItem.PerformClick()
                           End Sub)
        m.ShowDialog()

        Assert.True(seguia_abierta)
        Assert.False(m.Visible)
        Assert.Equal(img, File.ReadAllLines(general.f_last_list))
        Assert.False(Directory.Exists(general.d_temp))
    End Sub

End Class
