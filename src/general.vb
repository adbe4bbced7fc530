''' <summary>
''' Holds the program's shared settings and helpers: version, demo flag, web pages, and
''' install-relative folder and file paths, plus small routines that open those pages, create the
''' data folders, write and show a results log, and open the program's modal dialogs. Every member
''' is Shared, so callers use it without an instance. generar_resultados relies on crearDirs for the
''' Logs folder and on getFormatoFecha for a unique-per-second file name. getSizeStrfromVALOR turns
''' a size number into display text with at most three decimals.
''' </summary>
Public Class general

    Public Shared ReadOnly version_actual As Decimal = 1.1
    ''' <summary>
    ''' The text form goes into the log control file name, giving "LogControl [1.1].ini".
    ''' </summary>
    Public Shared ReadOnly version_actual_s As String = "1.1"

    ''' <summary>
    ''' When True, checkSalidaModoDemo opens the store page.
    ''' </summary>
    Public Shared ReadOnly MODO_DEMO As Boolean = True
    Public Shared ReadOnly MAX_DEMO As Integer = 5

    ''' <summary>
    ''' These addresses are private and only reached through the cargar subs below.
    ''' </summary>
    Private Shared ReadOnly webOficial As String = "http://www.vendor-site.example/"
    Private Shared ReadOnly webPerfil As String = "http://market.example/user/vendor"
    Private Shared ReadOnly webPortfolio As String = "http://market.example/user/vendor/portfolio"
    Private Shared ReadOnly WebSupport As String = "http://market.example/item/images-optimizer/support"
    Private Shared ReadOnly WebTienda As String = "http://market.example/item/images-optimizer"

    Public Shared ReadOnly s_f_actualizacion As String = "http://www.vendor-site.example/versions/imagesoptimizer.html"

    ''' <summary>
    ''' Ends with a backslash so each folder and file path below is built by plain concatenation
    ''' under the program's own directory.
    ''' </summary>
    Public Shared ReadOnly d_programa As String = My.Application.Info.DirectoryPath & "\"
    Public Shared ReadOnly d_datos As String = d_programa & "Data\"
    Public Shared ReadOnly d_temp As String = d_programa & "Temporal\"
    Public Shared ReadOnly d_releases As String = d_programa & "Releases\"
    Public Shared ReadOnly d_logs As String = d_programa & "Logs\"
    Public Shared ReadOnly f_last_list As String = d_datos & "LastList.ini"
    Public Shared ReadOnly f_log_control As String = d_releases & "LogControl [" & version_actual_s & "].ini"
    ''' <summary>
    ''' The log file is named after the assembly, with an .html extension.
    ''' </summary>
    Public Shared ReadOnly f_log_file As String = d_releases & My.Application.Info.AssemblyName & ".html"

    Public Shared ReadOnly f_rate_file As String = d_programa & "Rated.ini"

    ''' <summary>
    ''' Process.Start with an address opens it in the system's default handler; any error is caught
    ''' and nothing is shown.
    ''' </summary>
    Public Shared Sub cargarWebOficial()
        Try
            Process.Start(webOficial)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Sub cargarwebPerfil()
        Try
            Process.Start(webPerfil)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Sub cargarwebPortfolio()
        Try
            Process.Start(webPortfolio)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Sub cargarWebSupport()
        Try
            Process.Start(WebSupport)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Sub cargarWebTienda()
        Try
            Process.Start(WebTienda)
        Catch ex As Exception

        End Try
    End Sub

    Public Shared Sub checkSalidaModoDemo()
        If MODO_DEMO = True Then
            cargarWebTienda()
        End If
    End Sub

    ''' <summary>
    ''' Creates Data, Releases and Logs, but not Temporal; all three calls share one Try, so a
    ''' failure stops the folders after it.
    ''' </summary>
    Public Shared Sub crearDirs()
        Try
            My.Computer.FileSystem.CreateDirectory(d_datos)
            My.Computer.FileSystem.CreateDirectory(d_releases)
            My.Computer.FileSystem.CreateDirectory(d_logs)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes each list entry between separator lines into a new file in Logs, then shows that file
    ''' in a varios_resultados dialog.
    ''' </summary>
    Public Shared Sub generar_resultados(directorios_resultados As ArrayList)
        Try
            crearDirs()

            ' A run at 9:05:07 ends the name in "(09-05-07).txt"; two runs within the same second
            ' reuse the name.
            Dim f_results As String = d_logs & getFormatoFecha() & ".txt"
            Dim Item As Integer = 0

            ' False overwrites any existing file; Encoding.Default writes in the system's default
            ' code page.
            Dim oWriter As New System.IO.StreamWriter(f_results, False, System.Text.Encoding.Default)
            oWriter.WriteLine("-----------------------------------------------")
            oWriter.WriteLine("Galvaria Images Optimizer")
            oWriter.WriteLine("-----------------------------------------------")
            While Item < directorios_resultados.Count
                oWriter.WriteLine(directorios_resultados(Item))
                Item += 1
            End While
            oWriter.WriteLine("-----------------------------------------------")
            oWriter.WriteLine("-----------------------------------------------")
            oWriter.Close()

            ' The writer is closed first, so the dialog gets the complete file.
            Dim panelFichero As New varios_resultados(f_results)
            panelFichero.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pads each part to two digits and uses hyphens, because colons cannot appear in Windows file
    ''' names; the order is month-day-year.
    ''' </summary>
    Public Shared Function getFormatoFecha() As String
        Dim anyoF As String = Now.Year
        Dim mesF As String = Now.Month
        Dim diaF As String = Now.Day
        Dim horasF As String = Now.Hour
        Dim minutosF As String = Now.Minute
        Dim segundosF As String = Now.Second

        If mesF.Length = 1 Then
            mesF = "0" & mesF
        End If

        If diaF.Length = 1 Then
            diaF = "0" & diaF
        End If

        If horasF.Length = 1 Then
            horasF = "0" & horasF
        End If

        If minutosF.Length = 1 Then
            minutosF = "0" & minutosF
        End If

        If segundosF.Length = 1 Then
            segundosF = "0" & segundosF
        End If

        Return mesF & "-" & diaF & "-" & anyoF & " (" & horasF & "-" & minutosF & "-" & segundosF & ")"

    End Function

    ''' <summary>
    ''' The license dialog is shown modally with True passed to its constructor; nothing is
    ''' returned.
    ''' </summary>
    Public Shared Sub panelLicencia()
        Dim licencia As New license(True)
        licencia.ShowDialog()
    End Sub

    Public Shared Sub panelCreditos()
        Dim cred As New creditos()
        cred.ShowDialog()
    End Sub

    Public Shared Sub panelChangeLogs()
        Dim cha As New changelog()
        cha.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns True only for an OK result; Cancel or closing the window gives False.
    ''' </summary>
    Public Shared Function panelActivacion() As Boolean
        Dim actactivar As New panel_activacion()
        If actactivar.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same OK check as panelActivacion, written as one comparison.
    ''' </summary>
    Public Shared Function panelVotacion() As Boolean
        Dim panelvotar As New rate()
        Return panelvotar.ShowDialog() = Windows.Forms.DialogResult.OK
    End Function

    Public Shared Function panelOpciones() As Boolean
        Dim opciones As New config
        If opciones.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The fraction is split off at the decimal separator, whether the culture writes a comma or
    ''' a dot.
    ''' </summary>
    Public Shared Function getSizeStrfromVALOR(VALOR As Decimal, Optional TIPO As String = "MB") As String
        ' Stays empty if the outer Try fails, so callers then get "".
        Dim result As String = ""

        Try
            Dim v As String = VALOR.ToString()
            ' Normalises the separator before splitting, so "12,5" and "12.5" both give "12" and
            ' "5".
            Dim sbv() As String = v.Replace(",", ".").Split(".")


            ' A value with no fractional part, such as 12, gives "12 MB".
            If sbv.Length = 1 Then
                result = sbv(0) & " " & TIPO
                Return result
            End If

            Try
                ' Keeps three decimals, e.g. 12,3456 gives "12.345 MB"; with one or two decimals
                ' Substring(0, 3) throws and the catch keeps them, so 12,34 gives "12.34 MB".
                result = sbv(0) & "." & sbv(1).Substring(0, 3) & " " & TIPO
            Catch ex As Exception
                result = sbv(0) & "." & sbv(1) & " " & TIPO
            End Try
        Catch ex As Exception

        End Try
        Return result
    End Function

End Class
