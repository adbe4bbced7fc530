' Main window of a batch JPEG re-encoder. Files enter the grid LISTA from a file dialog, from a
' folder scan, or from the list saved at the last exit. Each path is recorded once in
' ARCHIVO_AÑADIDOS and its byte size is added to TOTAL_SIZE_ORIGINAL. optimizar turns the settings
' into a quality level, and optimizar_privado then re-encodes each row, filling the result
' columns, the totals and directorios_operacion, which the results button later opens. An update
' check runs on a separate thread and reaches the window only through mensaje_update, and salir
' clears the temporary folder and saves the list before the application ends.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.ComponentModel
Imports PhoenixCtrls
Imports System.Drawing.Imaging

Public Class main

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        borrar_temporales()
        ' Start-up order matters. The labels and banners are reset before cargar_lista refills the
        ' grid from the saved list, and the title is set before the update check starts on its own
        ' thread.
        reset_tabla_total()
        desactivarStatus()
        OcultarProgreso()
        ocultar_aviso()
        cargar_lista()

        If MODO_DEMO Then
            Me.Text = "Galvaria Images Optimizer (DEMO)"
            lnkWeb.Text = "Get full version for only 6$, click here for more info."
            lnkWeb.LinkColor = Color.Red
        Else
            Me.Text = "Galvaria Images Optimizer"
            lnkWeb.Text = "www.galvaria.com"
            lnkWeb.LinkColor = Color.Blue
        End If

        ' Runs in the background so that a slow or absent server does not hold up the window's
        ' first display.
        actualizarAsyn()
    End Sub

    ''' <summary>
    ''' Set by salir just before Application.Exit, so the FormClosing handler lets that close
    ''' through without asking a second time.
    ''' </summary>
    Private SALIDA_AUTORIZADA As Boolean = False

    ''' <summary>
    ''' Last folder chosen in either add dialog. Both dialogs open there again when the folder still
    ''' exists.
    ''' </summary>
    Dim d_INITIAL As String = ""
    ''' <summary>
    ''' Output folder of the file being processed, recomputed for each row during a run.
    ''' </summary>
    Dim d_RESULTS As String = ""
    ''' <summary>
    ''' Distinct output folders of the last run, in the order they were first used. ver_last_results
    ''' and the summary dialog read them.
    ''' </summary>
    Dim directorios_operacion As New ArrayList
    ''' <summary>
    ''' Every path already offered to the grid, compared as exact strings. A path is kept here even
    ''' when its extension fails extensionValida, so it is not offered again.
    ''' </summary>
    Dim ARCHIVO_AÑADIDOS As New ArrayList
    ''' <summary>
    ''' Running byte total of the files added since the last clear. reset_original resets only its
    ''' label, so the add methods keep adding to this value and recompute the label from it.
    ''' </summary>
    Dim TOTAL_SIZE_ORIGINAL As Long = 0
    ''' <summary>
    ''' Byte total of the output files written in the current run, and the numerator of the
    ''' reduction percentage.
    ''' </summary>
    Dim TOTAL_SIZE_OPTIMIZED As Long = 0

    ''' <summary>
    ''' Grid row last entered, taken from RowEnter. It stays -1 until a row is entered, in which
    ''' case cargar_archivo_seleccionado fails inside its own Try and does nothing.
    ''' </summary>
    Dim ROWSELECTED As Integer = -1

    ''' <summary>
    ''' Set by the cancel button and read once per row by the run loop. OcultarProgreso clears it,
    ''' so each new run starts uncancelled.
    ''' </summary>
    Dim CANCELAR_OPERACION As Boolean = False
    Dim HORA_INICIO As DateTime
    Dim HORA_ACTUAL As DateTime

    ''' <summary>
    ''' Replaced by a new Thread on each update check, because a Thread object can be started only
    ''' once.
    ''' </summary>
    Dim thread_updater As Thread

    ''' <summary>
    ''' Resets the original-size label and both the optimized total and its labels.
    ''' </summary>
    Public Sub reset_tabla_total()
        reset_original()
        reset_optimized()
    End Sub

    ''' <summary>
    ''' Only the label changes. TOTAL_SIZE_ORIGINAL keeps its value, so added files accumulate until
    ''' vaciar_datos zeroes it.
    ''' </summary>
    Public Sub reset_original()
        total1.Text = "0000.00 MB"
    End Sub

    Public Sub reset_optimized()
        TOTAL_SIZE_OPTIMIZED = 0
        total2.Text = "0000.00 MB"
        reduccion.Text = "00.00 %"
    End Sub

    ''' <summary>
    ''' A close from the title bar or the system asks for confirmation. Yes goes through salir,
    ''' which saves the list and clears temporary files, and No cancels the close.
    ''' </summary>
    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        If SALIDA_AUTORIZADA = False Then
            If MsgBox("Do you really want to exit ?", MsgBoxStyle.YesNo, "Notice") = MsgBoxResult.Yes Then
                salir()
            Else
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        paneles_inicio()
    End Sub

    ''' <summary>
    ''' Runs at load. The rating panel opens only outside demo mode while f_rate_file is absent, and
    ''' the change log opens once until f_log_control exists.
    ''' </summary>
    Public Sub paneles_inicio()

        If Not MODO_DEMO Then
            If Not My.Computer.FileSystem.FileExists(f_rate_file) Then
                panelVotacion()
            End If
        End If


        If Not My.Computer.FileSystem.FileExists(f_log_control) Then
            panelChangeLogs()
            ' The control file holds the time of the first showing. If it cannot be written, the
            ' error is ignored and the change log opens again at the next start.
            Try
                Dim sw As New StreamWriter(f_log_control, False, Encoding.Default)
                sw.WriteLine(DateTime.Now)
                sw.Close()
            Catch ex As Exception

            End Try
        End If

    End Sub



    Private Sub cbSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSelect.Click
        opciones_seleccion()
    End Sub

    Private Sub SelectFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFilesToolStripMenuItem.Click
        add_archivos()
    End Sub

    Private Sub SelectFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFolderToolStripMenuItem.Click
        add_folder()
    End Sub

    Public Sub opciones_seleccion()
        CM.Show(Cursor.Position, ToolStripDropDownDirection.Default)
    End Sub

    Private Sub cbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbClear.Click
        vaciar_datos(True)
    End Sub

    ''' <summary>
    ''' Only raises the flag. The run loop sees it before its next row, leaves the loop and skips
    ''' the summary dialog.
    ''' </summary>
    Private Sub cbCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCancel.Click
        If MsgBox("Do you want to cancel the current optimization process ?", MsgBoxStyle.YesNo, "Warning") = MsgBoxResult.Yes Then
            CANCELAR_OPERACION = True
        End If
    End Sub

    Private Sub cbOptimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOptimize.Click
        optimizar()
    End Sub

    Private Sub cbResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbResults.Click
        ver_last_results()
    End Sub

    ''' <summary>
    ''' With one output folder of the last run it is opened in the system shell, with several
    ''' generar_resultados gets the whole list, and with none, or on any error, a red notice is
    ''' shown.
    ''' </summary>
    Public Sub ver_last_results()

        Try
            If directorios_operacion.Count > 0 Then
                If directorios_operacion.Count = 1 Then
                    Dim d As String = directorios_operacion(0)
                    If My.Computer.FileSystem.DirectoryExists(d) Then
                        Process.Start(d)
                    Else
                        mostrar_aviso("There is not any result.", Color.Red)
                    End If
                Else
                    generar_resultados(directorios_operacion)
                End If
            Else
                mostrar_aviso("There is not any result.", Color.Red)
            End If
        Catch eX As Exception
            mostrar_aviso("There is not any result.", Color.Red)
        End Try

    End Sub

    Private Sub SalirDelProgramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirDelProgramaToolStripMenuItem.Click
        confirmar_salida()
    End Sub

    Private Sub mOPTIONS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mOPTIONS.Click
        panelOpciones()
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        panelCreditos()
    End Sub

    Private Sub logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logo.Click
        panelCreditos()
    End Sub

    Private Sub BuscarActualizacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarActualizacionesToolStripMenuItem.Click
        actualizarAsyn()
    End Sub

    Private Sub ChangeLogToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeLogToolStripMenuItem.Click
        panelChangeLogs()
    End Sub

    Private Sub WebOficialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebOficialToolStripMenuItem.Click
        cargarWebOficial()
    End Sub

    ''' <summary>
    ''' In demo mode the link text offers the full version, so the click opens the store page
    ''' instead of the main site.
    ''' </summary>
    Private Sub lnkWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeb.LinkClicked
        If MODO_DEMO Then
            cargarWebTienda()
        Else
            cargarWebOficial()
        End If
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        cargarwebPerfil()
    End Sub

    Private Sub BuscarNovedadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuscarNovedadesToolStripMenuItem.Click
        cargarwebPortfolio()
    End Sub

    Private Sub EndUserAgreementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndUserAgreementToolStripMenuItem.Click
        panelLicencia()
    End Sub

    ''' <summary>
    ''' A double click shows the selected row through cargar_archivo_seleccionado, using the row
    ''' stored by RowEnter.
    ''' </summary>
    Private Sub LISTA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LISTA.DoubleClick
        cargar_archivo_seleccionado()
    End Sub

    Private Sub LISTA_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LISTA.RowEnter
        ROWSELECTED = e.RowIndex
    End Sub

    Private Sub RateProgramToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RateProgramToolStripMenuItem.Click
        If MODO_DEMO Then
            cargarWebTienda()
        Else
            panelVotacion()
        End If
    End Sub

    Private Sub ActivateSoftwareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateSoftwareToolStripMenuItem.Click
        If MODO_DEMO Then
            cargarWebTienda()
        Else
            panelActivacion()
        End If
    End Sub

    ''' <summary>
    ''' The banner's Tag is "on" only when mensaje_update reported a newer version. Then the click
    ''' opens the portfolio page, and in every other state it runs the check again.
    ''' </summary>
    Private Sub aviso_update_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles aviso_update.LinkClicked

        If aviso_update.Tag = "off" Then
            actualizarAsyn()
        ElseIf aviso_update.Tag = "on" Then
            cargarwebPortfolio()
        End If

    End Sub

    ''' <summary>
    ''' Switching off cross-thread checks lets the worker thread touch controls without an
    ''' exception. mensaje_update still marshals its own changes through Invoke.
    ''' </summary>
    Public Sub inicializar_threads()
        Control.CheckForIllegalCrossThreadCalls = False
        thread_updater = New Thread(AddressOf thread_update)
    End Sub

    Public Sub thread_update()
        actualizar()
    End Sub

    ''' <summary>
    ''' A second call while a check is still running starts another thread beside it. Any error in
    ''' starting is swallowed, and the banner then keeps its last text.
    ''' </summary>
    Public Sub actualizarAsyn()
        Try
            inicializar_threads()
            ' The thread changes the window through Invoke, which needs the window's handle. At the
            ' start the window is not shown yet, so the handle is made here.
            If Not IsHandleCreated Then CreateHandle()
            thread_updater.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. The server returns a bare number such as "2.1", which is split at
    ''' the dot and compared part by part with version_actual_s, and the result is reported through
    ''' mensaje_update.
    ''' </summary>
    Public Sub actualizar()

        mensaje_update("Checking for updates..", Color.DarkSlateBlue, False)

        If (My.Computer.Network.IsAvailable) Then

            Try

                Dim objhttp As WebRequest = WebRequest.Create(s_f_actualizacion)
                Dim objhttpRESPONSE As WebResponse = objhttp.GetResponse()
                Dim objREADER As New StreamReader(objhttpRESPONSE.GetResponseStream())
                ' The version is written with a dot, whatever the culture. Response text that is
                ' not a number makes Parse throw, and the catch reports it as a server failure.
                Dim vActual As Decimal = Decimal.Parse(objREADER.ReadToEnd(), Globalization.CultureInfo.InvariantCulture)
                objREADER.Close()


                Dim bUpdateState As Boolean = False
                Dim bLastState As Boolean = False
                Dim bOnStore As Boolean = False
                ' Decimal.ToString follows the current culture, so a comma separator is turned
                ' back into a dot before splitting. A whole number such as "2" gives one part and
                ' leads to the "Unable to check" message.
                Dim vc() As String = vActual.ToString.Replace(",", ".").Split("."c)
                Dim va() As String = version_actual_s.Split("."c)

                ' The comparison needs a major and a minor part on both sides. A local version
                ' such as "1.2.3" has three parts, so the check reports that it cannot compare.
                If (vc.Length = 2 And va.Length = 2) Then

                    ' The parts are compared as strings. For example, server "2.1" against local
                    ' "1.9" gives "2" > "1" and an update. Equal parts mean the latest version,
                    ' and a server value behind the local one means the new release is not yet
                    ' published.
                    If vc(0) > va(0) Then
                        bUpdateState = True
                    ElseIf vc(0) = va(0) And vc(1) > va(1) Then
                        bUpdateState = True
                    ElseIf vc(0) = va(0) And vc(1) = va(1) Then
                        bLastState = True
                    ElseIf vc(0) < va(0) Then
                        bOnStore = True
                    ElseIf vc(0) = va(0) And vc(1) < va(1) Then
                        bOnStore = True
                    End If

                    ' Only the newer-version case passes True, which makes the banner clickable
                    ' through aviso_update_LinkClicked.
                    If bUpdateState = True Then
                        mensaje_update("New version (" & vActual.ToString.Replace(",", ".") & ") available, clic here for more information..", Color.RoyalBlue, True)
                    ElseIf bLastState Then
                        mensaje_update("You have the latest version", Color.YellowGreen, False)
                    ElseIf bOnStore Then
                        mensaje_update("Waiting CodeCanyon approval for new version.", Color.Firebrick, False)
                    End If

                Else
                    mensaje_update("Unable to check current version.", Color.Firebrick, False)
                End If

            Catch ex As Exception
                mensaje_update("Unable to contact with the server.", Color.Firebrick, False)
            End Try


        Else
            mensaje_update("No network connection", Color.Firebrick, False)
        End If

    End Sub

    ''' <summary>
    ''' Paints the update banner and records in its Tag whether a click should open the download
    ''' page ("on") or re-run the check ("off").
    ''' </summary>
    Public Sub mensaje_update(ByVal mensaje As String, ByVal color_panel As Color, ByVal activo As Boolean)
        Try
            ' Under Mono a banner changed and painted from the update thread is drawn garbled: the
            ' change is made on the window's own thread.
            If InvokeRequired Then
                Invoke(New Action(Of String, Color, Boolean)(AddressOf mensaje_update), mensaje, color_panel, activo)
                Exit Sub
            End If
            pupdates.FillColor = color_panel
            pupdates.Refresh()
            aviso_update.Text = mensaje
            ' The Tag set here is what aviso_update_LinkClicked tests.
            If activo Then
                aviso_update.Tag = "on"
                aviso_update.Cursor = Cursors.Hand
            Else
                aviso_update.Tag = "off"
                aviso_update.Cursor = Cursors.Default
            End If
        Catch ex As Exception

        End Try
        ' Reached only on the window thread. The worker's call leaves through Exit Sub after
        ' Invoke, so the banner repaints during long work on the window thread.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows a coloured notice above the other controls and restarts its hide countdown from zero,
    ''' so a new notice gets the full time even if an older one was showing.
    ''' </summary>
    Public Sub mostrar_aviso(ByVal m As String, ByVal c As Color)
        taviso.Text = m
        paviso.FillColor = c
        paviso.BringToFront()
        paviso.Visible = True
        ' Restarting the count here means a notice shown while another is visible is not cut
        ' short.
        kOcultarAviso = 0
        tOcultarAviso.Enabled = True
    End Sub

    ''' <summary>
    ''' Ticks counted since the current notice appeared, used by tOcultarAviso_Tick.
    ''' </summary>
    Dim kOcultarAviso As Integer = 0

    ''' <summary>
    ''' The count runs 1, 2, 3 on the first three ticks, and the fourth tick stops the timer and
    ''' hides the notice.
    ''' </summary>
    Private Sub tOcultarAviso_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tOcultarAviso.Tick
        If kOcultarAviso < 3 Then
            kOcultarAviso += 1
        Else
            tOcultarAviso.Enabled = False
            kOcultarAviso = 0
            ocultar_aviso()
        End If
    End Sub

    Public Sub ocultar_aviso()
        taviso.Text = ""
        paviso.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the viewer that compares the original and the output when both files exist. For an
    ''' unprocessed row, whose output path is empty, the original opens in the system shell instead.
    ''' </summary>
    Public Sub cargar_archivo_seleccionado()
        Try
            Dim f_original As String = LISTA.Item(cpaths.Index, ROWSELECTED).Value
            Dim f_optimizada As String = LISTA.Item(cpaths2.Index, ROWSELECTED).Value
            If My.Computer.FileSystem.FileExists(f_original) And My.Computer.FileSystem.FileExists(f_optimizada) Then
                Dim v As New visor(f_original, f_optimizada)
                v.ShowDialog()
            Else
                Process.Start(f_original)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Menu exit path. Unlike FormClosing, there is no close to cancel, so a No answer just
    ''' returns.
    ''' </summary>
    Public Sub confirmar_salida()
        If MsgBox("Do you really want to exit ?", MsgBoxStyle.YesNo, "Notice") = MsgBoxResult.Yes Then
            salir()
        End If
    End Sub

    ''' <summary>
    ''' Temporary files go first and the list is saved before the exit, because the next start
    ''' reloads it through cargar_lista.
    ''' </summary>
    Public Sub salir()
        borrar_temporales()
        guardar_lista()
        checkSalidaModoDemo()
        ' Must be set before Application.Exit, which raises FormClosing again on the open window.
        SALIDA_AUTORIZADA = True
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Adds chosen JPEG files to the grid. The menu and panel are disabled for the duration, and
    ''' are re-enabled at the end even if an error was swallowed.
    ''' </summary>
    Public Sub add_archivos()
        GUI(False)

        Try

            Dim ofileDialog As New OpenFileDialog
            ofileDialog.Title = "Select the images to optimize.."
            ofileDialog.Filter = "Images (JPG)|*.jpg"
            ofileDialog.Multiselect = True
            ofileDialog.FileName = ""

            ' The starting folder falls back in order: the last folder used, then the folder of
            ' the first row in the grid, then the root of drive C.
            If My.Computer.FileSystem.DirectoryExists(d_INITIAL) Then
                ofileDialog.InitialDirectory = d_INITIAL
            Else
                If LISTA.Rows.Count = 0 Then
                    ofileDialog.InitialDirectory = "C:\"
                Else
                    Dim path_first As String = Path.GetDirectoryName((LISTA.Item(cpaths.Index, 0).Value))
                    If My.Computer.FileSystem.DirectoryExists(path_first) Then
                        ofileDialog.InitialDirectory = path_first
                    Else
                        ofileDialog.InitialDirectory = "C:\"
                    End If
                End If
            End If

            ' On cancel nothing is added, but the total label is still rebuilt from
            ' TOTAL_SIZE_ORIGINAL below.
            If ofileDialog.ShowDialog = DialogResult.OK Then
                reset_original()
                d_INITIAL = Path.GetDirectoryName(ofileDialog.FileName)

                ' FileNames keeps all selections. d_INITIAL came from FileName, the first one,
                ' which shares their folder.
                For Each FILE As String In ofileDialog.FileNames

                    ' The demo cap counts rows already in the grid, so with a full grid no new
                    ' file is added and the notice is shown.
                    If MODO_DEMO Then
                        If LISTA.RowCount >= MAX_DEMO Then
                            mostrar_aviso("In this demo version you only can add " & MAX_DEMO & " files at once.", Color.Red)
                            Exit For
                        End If
                    End If

                    ' A file can be added once per list, whatever dialog brought it in.
                    ' vaciar_datos empties the record so files can be added again after a clear.
                    If Not ARCHIVO_AÑADIDOS.Contains(FILE) Then
                        ARCHIVO_AÑADIDOS.Add(FILE)
                        Dim f As New FileInfo(FILE)
                        ' Each new row gets the path, file name, formatted size, an empty output
                        ' size and the "Not processed" state, with fixed colours per column.
                        If extensionValida(f.Extension) Then

                            Dim size As String = getSizeFromFile(FILE)
                            LISTA.Rows.Add(FILE, Path.GetFileName(FILE), size, "", "Not processed")

                            LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Black

                            LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Red

                            LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Green

                            LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.ForeColor = Color.RoyalBlue

                            TOTAL_SIZE_ORIGINAL += f.Length

                        End If
                    End If
                Next

            End If

            ' Bytes to megabytes in two steps. For example, 3,145,728 bytes gives 3,072 KB and
            ' then 3 MB, which getSizeStrfromVALOR formats for total1.
            Dim TOTAL_KB = CDec(TOTAL_SIZE_ORIGINAL / 1024)
            Dim TOTAL_MB = TOTAL_KB / 1024
            Dim TOTAL_SIZE_STR As String = getSizeStrfromVALOR(TOTAL_MB, "MB")
            total1.Text = TOTAL_SIZE_STR

        Catch ex As Exception

        End Try
        eval_btns()
        GUI(True)
    End Sub

    ''' <summary>
    ''' Folder counterpart of add_archivos, sharing its dedup, demo cap, row layout and totals, with
    ''' one question about subfolders.
    ''' </summary>
    Public Sub add_folder()

        GUI(False)

        Try

            Dim ofolderDialog As New FolderBrowserDialog
            ofolderDialog.Description = "Select the image folder to optimize.."
            ofolderDialog.ShowNewFolderButton = False
            ofolderDialog.SelectedPath = ""

            ' With no usable last folder the browser starts at the desktop.
            If My.Computer.FileSystem.DirectoryExists(d_INITIAL) Then
                ofolderDialog.SelectedPath = d_INITIAL
            Else
                ofolderDialog.RootFolder = Environment.SpecialFolder.Desktop
            End If

            If ofolderDialog.ShowDialog = DialogResult.OK Then

                reset_original()

                d_INITIAL = ofolderDialog.SelectedPath
                Dim dirinfo As New DirectoryInfo(d_INITIAL)
                Dim finfos() As FileInfo

                ' Yes searches the whole tree below the chosen folder, and No searches only its
                ' top level. Inaccessible subfolders throw, and the swallowed error leaves the
                ' grid as it was before the scan.
                If MsgBox("Do you want to include all subdirectories ?", MsgBoxStyle.YesNo, "Notice") = MsgBoxResult.Yes Then
                    finfos = dirinfo.GetFiles("*.jpg", SearchOption.AllDirectories)
                Else
                    finfos = dirinfo.GetFiles("*.jpg", SearchOption.TopDirectoryOnly)
                End If

                ' extensionValida still screens each match of the "*.jpg" pattern before a row is
                ' made.
                For Each FILEI As FileInfo In finfos


                    If MODO_DEMO Then
                        If LISTA.RowCount >= MAX_DEMO Then
                            mostrar_aviso("In this demo version you only can add " & MAX_DEMO & " files at once.", Color.Red)
                            Exit For
                        End If
                    End If

                    Dim FILE As String = FILEI.FullName

                    If Not ARCHIVO_AÑADIDOS.Contains(FILE) Then
                        ARCHIVO_AÑADIDOS.Add(FILE)
                        Dim f As New FileInfo(FILE)
                        If extensionValida(f.Extension) Then

                            Dim size As String = getSizeFromFile(FILE)
                            LISTA.Rows.Add(FILE, Path.GetFileName(FILE), size, "", "Not processed")

                            LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Black

                            LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Red

                            LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Green

                            LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                            LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.ForeColor = Color.RoyalBlue

                            TOTAL_SIZE_ORIGINAL += f.Length

                        End If
                    End If

                Next

            End If

            Dim TOTAL_KB = CDec(TOTAL_SIZE_ORIGINAL / 1024)
            Dim TOTAL_MB = TOTAL_KB / 1024
            Dim TOTAL_SIZE_STR As String = getSizeStrfromVALOR(TOTAL_MB, "MB")
            total1.Text = TOTAL_SIZE_STR

        Catch ex As Exception

        End Try
        eval_btns()
        GUI(True)
    End Sub

    ''' <summary>
    ''' Writes the grid's source paths, one per line in row order, to f_last_list for the next
    ''' start.
    ''' </summary>
    Public Sub guardar_lista()
        GUI(False)
        Try

            If LISTA.RowCount > 0 Then
                crearDirs()
                Dim k As Integer = 0
                Dim sw As New StreamWriter(f_last_list, False, Encoding.Default)
                While k < LISTA.Rows.Count
                    Dim FILE As String = LISTA.Item(cpaths.Index, k).Value
                    sw.WriteLine(FILE)
                    k += 1
                End While
                sw.Close()
            Else
                ' An empty grid deletes the saved list, so the next start begins empty. A missing
                ' file throws, and the error is ignored.
                My.Computer.FileSystem.DeleteFile(f_last_list)
            End If

        Catch ex As Exception

        End Try
        eval_btns()
        GUI(True)
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from f_last_list. Without that file the reader throws and the grid stays
    ''' empty.
    ''' </summary>
    Public Sub cargar_lista()
        GUI(False)
        Try

            ' Called with False, so there is no prompt and the dedup record and totals start from
            ' zero.
            vaciar_datos(False)
            reset_original()

            Dim archivos_temp As New ArrayList

            crearDirs()

            Dim sr As New StreamReader(f_last_list, System.Text.Encoding.Default, True)

            ' Lines naming files that no longer exist, that fail extensionValida, or that repeat
            ' an earlier line are dropped before any row is made.
            While Not sr.EndOfStream
                Dim f As String = sr.ReadLine
                If My.Computer.FileSystem.FileExists(f) Then
                    If extensionValida(Path.GetExtension(f)) Then
                        If Not archivos_temp.Contains(f) Then
                            archivos_temp.Add(f)
                        End If
                    End If
                End If
            End While

            sr.Close()

            ' The demo cap stops the load silently, with no notice, once MAX_DEMO rows exist.
            For Each FILE As String In archivos_temp

                If MODO_DEMO Then
                    If LISTA.RowCount >= MAX_DEMO Then
                        Exit For
                    End If
                End If

                If Not ARCHIVO_AÑADIDOS.Contains(FILE) Then
                    ARCHIVO_AÑADIDOS.Add(FILE)
                    Dim f As New FileInfo(FILE)
                    If extensionValida(f.Extension) Then

                        Dim size As String = getSizeFromFile(FILE)
                        LISTA.Rows.Add(FILE, Path.GetFileName(FILE), size, "", "Not processed")

                        LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                        LISTA.Item(cfile.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Black

                        LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                        LISTA.Item(csize1.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Red

                        LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                        LISTA.Item(csize2.Index, LISTA.RowCount - 1).Style.ForeColor = Color.Green

                        LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.BackColor = Color.White
                        LISTA.Item(cestado.Index, LISTA.RowCount - 1).Style.ForeColor = Color.RoyalBlue

                        TOTAL_SIZE_ORIGINAL += f.Length

                    End If
                End If

            Next

            Dim TOTAL_KB = CDec(TOTAL_SIZE_ORIGINAL / 1024)
            Dim TOTAL_MB = TOTAL_KB / 1024
            Dim TOTAL_SIZE_STR As String = getSizeStrfromVALOR(TOTAL_MB, "MB")
            total1.Text = TOTAL_SIZE_STR

        Catch ex As Exception

        End Try
        eval_btns()
        GUI(True)
    End Sub

    ''' <summary>
    ''' Lets the window process pending messages. With a position it does so only when the position
    ''' is a multiple of divisor, for example at 0, 5 and 10 with the default 5.
    ''' </summary>
    Public Sub pausa(Optional ByVal posicion_actual As Integer = -1, Optional ByVal divisor As Integer = 5)
        If posicion_actual = -1 Then
            Application.DoEvents()
        Else
            If posicion_actual Mod divisor = 0 Then
                Application.DoEvents()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Case and dots are ignored, so ".JPG", "jpeg" and ".Jpeg" pass while ".png" does not.
    ''' </summary>
    Public Function extensionValida(ByVal ext As String) As Boolean
        ext = ext.ToLower
        ext = ext.Replace(".", "")
        If ext = "jpeg" Or ext = "jpg" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Formats a file's size in megabytes. For example, 524,288 bytes becomes 0.5 before
    ''' formatting, and an unreadable file gives "0 Bytes".
    ''' </summary>
    Public Function getSizeFromFile(ByVal f As String) As String
        Dim s As String = ""

        Try
            Dim fi As New FileInfo(f)
            Dim nS As Decimal = fi.Length
            Dim nK As Decimal = nS / 1024
            Dim nM As Decimal = nK / 1024
            s = getSizeStrfromVALOR(nM, "MB")
        Catch ex As Exception
            s = "0 Bytes"
        End Try

        Return s
    End Function

    ''' <summary>
    ''' The clear button shows only when the grid has rows.
    ''' </summary>
    Public Sub eval_btns()
        If LISTA.RowCount > 0 Then
            cbClear.Visible = True
        Else
            cbClear.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' False locks the menu and the p3 panel and hides the column headers while a long task runs,
    ''' and True restores them.
    ''' </summary>
    Public Sub GUI(ByVal estado As Boolean)
        If estado Then
            mainMenu.Enabled = True
            p3.Enabled = True
            LISTA.ColumnHeadersVisible = True
        Else
            mainMenu.Enabled = False
            p3.Enabled = False
            LISTA.ColumnHeadersVisible = False
        End If
    End Sub

    ''' <summary>
    ''' With preguntar True and a non-empty grid, only a Yes answer clears. Clearing resets the
    ''' rows, the dedup record and both byte totals.
    ''' </summary>
    Public Sub vaciar_datos(ByVal preguntar As Boolean)
        If LISTA.Rows.Count > 0 And preguntar Then
            If MsgBox("Do you want to clear the current list ?", MsgBoxStyle.YesNo, "Notice") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
        End If
        LISTA.Rows.Clear()
        ARCHIVO_AÑADIDOS.Clear()
        TOTAL_SIZE_ORIGINAL = 0
        TOTAL_SIZE_OPTIMIZED = 0
        reset_tabla_total()
        eval_btns()
    End Sub

    ''' <summary>
    ''' The results button is hidden and the window is given a chance to repaint before the bar and
    ''' the cancel button appear.
    ''' </summary>
    Public Sub MostrarProgreso()
        cbResults.Visible = False
        pausa()
        barra.Visible = True
        cbCancel.Visible = True
    End Sub

    ''' <summary>
    ''' Returns the bar to a blank 0..1 range and clears the cancel flag, ready for the next run.
    ''' </summary>
    Public Sub OcultarProgreso()
        barra.Style = ProgressBarStyle.Blocks
        barra.Minimum = 0
        barra.Maximum = 1
        barra.Value = 0
        barra.Visible = False
        cbCancel.Visible = False
        CANCELAR_OPERACION = False
        cbResults.Visible = True
    End Sub

    ''' <summary>
    ''' Maps the compression setting to a JPEG quality: 3 gives 20, 2 gives 30 and any other value
    ''' 40. Automatic mode passes nothing, and the quality is then chosen per file by size.
    ''' </summary>
    Public Sub optimizar()
        If My.Settings.MODO_AUTOMATICO Then
            optimizar_privado()
        Else
            If My.Settings.COMPRESION = 3 Then
                optimizar_privado(20)
            ElseIf My.Settings.COMPRESION = 2 Then
                optimizar_privado(30)
            Else
                optimizar_privado(40)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Re-encodes every grid row as JPEG at the given quality, writes it where the RESULTS setting
    ''' says, updates sizes, totals and the status, and ends with a summary dialog unless cancelled.
    ''' </summary>
    Public Sub optimizar_privado(Optional ByVal calidad As Integer = -1)

        ' -1 means automatic mode. The 50 is a placeholder, because automatic mode replaces it for
        ' each file before saving.
        If calidad = -1 Then
            calidad = 50
        End If


        If LISTA.RowCount = 0 Then
            mostrar_aviso("You must select at least one image before continue.", Color.Red)
        Else

            ' In the full version, when sePuedeContinuar refuses, the activation panel must
            ' succeed or the run does not start.
            If Not MODO_DEMO Then
                If Not sePuedeContinuar() Then
                    If Not panelActivacion() Then
                        Exit Sub
                    End If
                End If
            End If

            ' Quality is clamped to 1..100, and 100 ends the call with nothing done.
            If calidad < 1 Then
                calidad = 1
            End If

            If calidad > 100 Then
                calidad = 100
            End If

            If calidad = 100 Then
                Exit Sub
            End If

            ' The run setup clears the previous optimized totals and the folder list, and records
            ' the start time through activarStatus.
            GUI(False)
            reset_optimized()
            MostrarProgreso()
            activarStatus()
            directorios_operacion.Clear()

            Try

                barra.Value = 0
                ' Stays Nothing if no encoder reports the "image/jpeg" MIME type.
                Dim jpegEncoder As ImageCodecInfo = Nothing
                Dim myEncoderParameter As New EncoderParameter(System.Drawing.Imaging.Encoder.Quality, calidad)
                Dim myEncoders As ImageCodecInfo() = ImageCodecInfo.GetImageEncoders()
                Dim myEncoderParameters As New EncoderParameters(1)

                ' Get a ImageCodecInfo object that represents the JPEG codec.
                For j As Integer = 0 To myEncoders.Length - 1
                    If myEncoders(j).MimeType = "image/jpeg" Then
                        jpegEncoder = myEncoders(j)
                        Exit For
                    End If
                Next j

                ' Set the first EncoderParameter object in the array
                myEncoderParameters.Param(0) = myEncoderParameter

                Dim n As Integer = 0
                Dim percent As Decimal

                ' Set before missing files are removed. A shorter list then leaves the bar short
                ' of its end, and the catch below clamps any overflow.
                barra.Maximum = LISTA.RowCount

                ' Rows whose source has vanished are removed and the scan restarts at row 0. The
                ' rest have their output columns and state reset to "Not processed".
                While n < LISTA.RowCount

                    Dim Pfile As String = LISTA.Item(cpaths.Index, n).Value

                    If Not My.Computer.FileSystem.FileExists(Pfile) Then
                        LISTA.Rows.RemoveAt(n)
                        n = 0
                    Else
                        LISTA.Item(csize2.Index, n).Value = ""
                        LISTA.Item(cpaths2.Index, n).Value = ""
                        LISTA.Item(cestado.Index, n).Style.BackColor = Color.White
                        LISTA.Item(cestado.Index, n).Style.ForeColor = Color.RoyalBlue
                        LISTA.Item(cestado.Index, n).Value = "Not processed"
                        n += 1
                    End If

                End While

                ' If every source vanished, the totals reset, a notice shows, and the main loop
                ' below runs no rows.
                If LISTA.RowCount = 0 Then
                    reset_tabla_total()
                    mostrar_aviso("There is not any file available.", Color.Red)
                End If

                n = 0
                While n < LISTA.RowCount

                    ' Checked once per row. Exit Try skips the summary, and the cleanup after the
                    ' Try still runs.
                    If CANCELAR_OPERACION Then
                        Exit Try
                    End If

                    Try
                        barra.Value += 1
                    Catch ex As Exception
                        barra.Value = barra.Maximum
                    End Try

                    ' For example, "C:\fotos\a.jpg" with RESULTS 1 goes into a subfolder of
                    ' C:\fotos, while other values use C:\fotos itself.
                    Dim direct_origen As String = LISTA.Item(cpaths.Index, n).Value

                    Dim direct_existente As String = ""

                    ' RESULTS = 1 writes into a subfolder beside each source. Any other value
                    ' writes into the source's own folder. GetFullPath gives the path the form of the
                    ' system, which the image encoder needs (under Mono it takes no backslashes).
                    If My.Settings.RESULTS = 1 Then
                        d_RESULTS = Path.GetFullPath(Path.GetDirectoryName(direct_origen) & "\Galvaria Images Optimizer\")
                        My.Computer.FileSystem.CreateDirectory(d_RESULTS)
                    Else
                        d_RESULTS = Path.GetFullPath(Path.GetDirectoryName(direct_origen) & "\")
                    End If


                    ' RESULTS 3 adds a tag after the base name and 2 puts it before. Any other
                    ' value keeps the base name, which with no subfolder is the source file
                    ' itself.
                    If My.Settings.RESULTS = 3 Then
                        direct_existente = d_RESULTS & Path.GetFileNameWithoutExtension(direct_origen) & " [Galvaria].jpg"
                    ElseIf My.Settings.RESULTS = 2 Then
                        direct_existente = d_RESULTS & "[Galvaria] " & Path.GetFileNameWithoutExtension(direct_origen) & ".jpg"
                    Else
                        direct_existente = d_RESULTS & Path.GetFileNameWithoutExtension(direct_origen) & ".jpg"
                    End If


                    ' Each distinct output folder is kept once, in first-use order, for the
                    ' results button and the summary.
                    If Not directorios_operacion.Contains(d_RESULTS) Then
                        directorios_operacion.Add(d_RESULTS)
                    End If


                    Try
                        ' MANAGMENT OF AUTOMATIC MODE

                        If Not My.Settings.MODO_AUTOMATICO Then

                            ' A setting of 3 keeps 100 - 30 = 70 percent of each side, so a
                            ' 4000x3000 image becomes 2800x2100 before encoding.
                            If My.Settings.MAX_REDUCCION > 0 Then

                                Dim NuevoTamanoActual As Integer = 100 - (My.Settings.MAX_REDUCCION * 10)

                                Dim PB_ As New PictureBox
                                PB_.SizeMode = PictureBoxSizeMode.AutoSize
                                PB_.Load(direct_origen)

                                ' The product is taken before dividing, so the integer division is
                                ' not truncated to zero. CInt rounds the result to the nearest
                                ' whole pixel.
                                Dim anchoNuevo As Integer = CInt(((NuevoTamanoActual * PB_.Image.Width) / 100))
                                Dim altoNuevo As Integer = CInt(((NuevoTamanoActual * PB_.Image.Height) / 100))

                                Dim FILE_SIZED As String = get_imagen_redimensionada(direct_origen, anchoNuevo, altoNuevo)
                                ' The resized copy in the temporary folder replaces the source
                                ' only if it was written. Otherwise the full-size original is
                                ' encoded.
                                If My.Computer.FileSystem.FileExists(FILE_SIZED) Then
                                    direct_origen = FILE_SIZED
                                End If

                                PB_.Dispose()

                            End If

                        End If


                        ' loading image
                        ' Read through memory, so the file is not kept open and can be its own target.
                        Dim img As Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(direct_origen)))

                        ' Size thresholds choose the quality. For example, a 1,572,864-byte file
                        ' is over 1 MiB but not 2 MiB, so it gets 20, and files of 512 KiB or less
                        ' get 40.
                        If My.Settings.MODO_AUTOMATICO Then
                            Dim finfo As New FileInfo(direct_origen)
                            If finfo.Length > 2097152 Then
                                calidad = 10
                            ElseIf finfo.Length > 1048576 Then
                                calidad = 20
                            ElseIf finfo.Length > 524288 Then
                                calidad = 30
                            Else
                                calidad = 40
                            End If
                            myEncoderParameter = New EncoderParameter(System.Drawing.Imaging.Encoder.Quality, calidad)
                            myEncoderParameters.Param(0) = myEncoderParameter
                        End If


                        ' When overwrite is off and the target already exists, nothing is written,
                        ' but the row still points at the existing file and its size counts in the
                        ' totals.
                        If overwrite.Checked Then
                            img.Save(direct_existente, jpegEncoder, myEncoderParameters)
                        Else
                            If Not My.Computer.FileSystem.FileExists(direct_existente) Then
                                img.Save(direct_existente, jpegEncoder, myEncoderParameters)
                            End If
                        End If

                        LISTA.Item(cpaths2.Index, n).Value = direct_existente

                        img.Dispose()
                    Catch ex As Exception
                        ' A file that cannot be read or written is marked, and the run goes on with
                        ' the next one.
                        LISTA.Item(cestado.Index, n).Style.ForeColor = Color.Red
                        LISTA.Item(cestado.Index, n).Value = "Error"
                        n += 1
                        Continue While
                    End Try

                    ' The optimized total grows by each output file's size, whether or not that
                    ' file was written in this run.
                    Dim f_d As New FileInfo(direct_existente)
                    TOTAL_SIZE_OPTIMIZED += f_d.Length

                    LISTA.Item(csize2.Index, n).Value = getSizeFromFile(direct_existente)

                    Dim Opt_KB = CDec(TOTAL_SIZE_OPTIMIZED / 1024)
                    Dim Opt_MB = Opt_KB / 1024
                    total2.Text = getSizeStrfromVALOR(Opt_MB, "MB")

                    ' The reduction compares the outputs so far with the full original total. For
                    ' example, 10 MB of originals with 4 MB written gives 100 - 40 = 60 percent.
                    percent = CDec((TOTAL_SIZE_OPTIMIZED * 100) / TOTAL_SIZE_ORIGINAL)
                    percent = 100 - percent
                    reduccion.Text = getSizeStrfromVALOR(percent, "%")

                    Dim tamaño_orig As String = LISTA.Item(csize1.Index, n).Value
                    Dim tamaño_opt As String = LISTA.Item(csize2.Index, n).Value

                    ' Sizes are compared as formatted strings. Rows whose two sizes format the
                    ' same are marked "Not optimized" in red, and all others "Optimized".
                    If Not tamaño_orig = tamaño_opt Then
                        LISTA.Item(csize2.Index, n).Style.BackColor = Color.White
                        LISTA.Item(csize2.Index, n).Style.ForeColor = Color.Green
                        LISTA.Item(cestado.Index, n).Style.BackColor = Color.White
                        LISTA.Item(cestado.Index, n).Style.ForeColor = Color.Black

                        LISTA.Item(cestado.Index, n).Value = "Optimized"
                    Else
                        LISTA.Item(csize2.Index, n).Style.BackColor = Color.White
                        LISTA.Item(csize2.Index, n).Style.ForeColor = Color.Red
                        LISTA.Item(cestado.Index, n).Style.BackColor = Color.White
                        LISTA.Item(cestado.Index, n).Style.ForeColor = Color.Black

                        LISTA.Item(cestado.Index, n).Value = "Not optimized"
                    End If

                    ' Passes the zero-based row index, so the status lags one file behind the row
                    ' being finished.
                    actualizarStatus(n, LISTA.RowCount)

                    pausa()
                    n += 1

                End While

                borrar_temporales()
                desactivarStatus()
                OcultarProgreso()

                ' The summary dialog receives the output folders and the three total labels as
                ' shown at the end of the run.
                If LISTA.RowCount > 0 Then

                    Dim total_ini As String = total1.Text
                    Dim total_opt As String = total2.Text
                    Dim total_red As String = reduccion.Text


                    Dim r As New resumen_operacion(directorios_operacion, total_ini, total_opt, total_red)
                    r.ShowDialog()
                End If

            Catch ex As Exception

            End Try

            ' Runs after a normal end, a cancel or a swallowed error, so the temporary folder,
            ' status, progress bar and controls always return to idle.
            borrar_temporales()
            desactivarStatus()
            OcultarProgreso()
            GUI(True)

        End If

    End Sub

    ''' <summary>
    ''' Draws the image stretched to W x H on a new bitmap and saves it under the source's file name
    ''' in d_temp. Any prior file of that name is deleted first, so a failed draw leaves no stale
    ''' copy for the caller's existence check.
    ''' </summary>
    Public Function get_imagen_redimensionada(ByVal f_original As String, ByVal W As Integer, ByVal H As Integer) As String

        My.Computer.FileSystem.CreateDirectory(d_temp)
        ' In the form of the system, as the image encoder needs.
        Dim d_salida As String = Path.GetFullPath(d_temp & Path.GetFileName(f_original))

        Try
            My.Computer.FileSystem.DeleteFile(d_salida)
        Catch ex As Exception

        End Try

        Try

            ' Errors are swallowed. The path is returned either way, and optimizar_privado falls
            ' back to the original when no file is there.
            Dim b_o As New Bitmap(f_original)
            Dim b_s As New Bitmap(W, H)
            Dim g As Graphics
            g = Graphics.FromImage(b_s)
            g.DrawImage(b_o, 0, 0, W, H)
            b_s.Save(d_salida)

            g.Dispose()
            b_o.Dispose()
            b_s.Dispose()

        Catch ex As Exception

        End Try

        Return d_salida

    End Function

    ''' <summary>
    ''' Deletes d_temp with everything in it, including the resized copies. A missing folder or a
    ''' locked file is ignored.
    ''' </summary>
    Public Sub borrar_temporales()
        Try
            My.Computer.FileSystem.DeleteDirectory(d_temp, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub desactivarStatus()
        lnkStatus.Text = "Ready"
    End Sub

    ''' <summary>
    ''' Records the run's start time.
    ''' </summary>
    Public Sub activarStatus()
        HORA_INICIO = Now()
    End Sub

    Public Sub actualizarStatus(ByVal pos_actual As Integer, ByVal total As Integer)
        lnkStatus.Text = calcularStatus(pos_actual, total)
    End Sub


    ''' <summary>
    ''' For example, row index 4 of 10 gives "Processing (4/10) (40 %)". total is the current row
    ''' count, which is at least 1 whenever the run loop calls this.
    ''' </summary>
    Public Function calcularStatus(ByVal pos_actual As Integer, ByVal total As Integer) As String

        HORA_ACTUAL = Now()

        Dim porciento As Integer = CInt((pos_actual * 100) / total)

        Return "Processing (" & pos_actual & "/" & total & ") (" & porciento & " %)"

    End Function

    ''' <summary>
    ''' Formats a count of seconds as hh:mm:ss. For example, 3725 gives 01:02:05, and zero or less
    ''' gives an empty string.
    ''' </summary>
    Public Function getTiempoRestante(ByVal segundos As Integer) As String
        Dim s As String = ""

        If segundos <= 0 Then
            Return ""
        End If

        Try

            ' convertir tiempo restante a horas,minutos,segundos (tiempo restante)
            Dim t As TimeSpan = TimeSpan.FromSeconds(segundos)
            ' TimeSpan.Hours leaves out whole days, so 90,000 seconds shows as 01:00:00.
            Dim hour As String = t.Hours
            Dim minute As String = t.Minutes
            Dim second As String = t.Seconds

            If hour.Length = 1 Then
                hour = "0" & hour
            End If

            If minute.Length = 1 Then
                minute = "0" & minute
            End If

            If second.Length = 1 Then
                second = "0" & second
            End If


            s = "Time left: (" & hour & ":" & minute & ":" & second & ")"

        Catch ex As Exception

        End Try

        Return s

    End Function

End Class
