' Helpers that answer the program's dialogs from a timer on the test's own thread, as a person would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Dialogos

    ''' <summary>
    ''' Runs the action on the first visible form of type T, once, as soon as it shows. Disposing
    ''' the timer it returns stops the wait.
    ''' </summary>
    Friend Function Responder(Of T As Form)(ByVal accion As Action(Of T)) As Timer
        Return Responder(Function(f) TypeOf f Is T, Sub(f) accion(DirectCast(f, T)))
    End Function

    Friend Function Responder(ByVal cual As Func(Of Form, Boolean), ByVal accion As Action(Of Form)) As Timer
        Dim reloj As New Timer With {.Interval = 100}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Visible AndAlso cual(f) Then
                                           reloj.Stop()
                                           accion(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Return reloj
    End Function

    ''' <summary>
    ''' The text of the last message box that ResponderMsgBox answered.
    ''' </summary>
    Friend UltimoMensaje As String = ""

    ''' <summary>
    ''' Answers the next message box with the button of that caption ("Yes", "No", "OK").
    ''' </summary>
    Friend Function ResponderMsgBox(ByVal boton As String) As Timer
        Return Responder(Function(f) f.GetType().Name = "MessageBoxForm",
                         Sub(f)
                             UltimoMensaje = Campo(f, "msgbox_text")
                             Pulsar(Boton_de(f, boton))
                         End Sub)
    End Function

    ''' <summary>
    ''' Picks these files in the next file dialog and opens them.
    ''' </summary>
    Friend Function ResponderArchivos(ByVal ParamArray rutas() As String) As Timer
        Return Responder(Function(f) TypeOf Campo(f, "owner") Is OpenFileDialog,
                         Sub(f)
                             Dim nombre As ComboBox = Campo(Campo(f, "owner"), "fileNameComboBox", GetType(FileDialog))
                             nombre.Text = String.Join(" ", rutas.Select(Function(r) """" & r & """"))
                             Pulsar(Boton_de(f, "Open"))
                         End Sub)
    End Function

    ''' <summary>
    ''' Picks this folder in the next folder dialog and accepts it.
    ''' </summary>
    Friend Function ResponderCarpeta(ByVal ruta As String) As Timer
        Return Responder(Function(f) TypeOf Campo(f, "owner") Is FolderBrowserDialog,
                         Sub(f)
                             DirectCast(Campo(f, "owner"), FolderBrowserDialog).SelectedPath = ruta
                             Pulsar(Boton_de(f, "OK"))
                         End Sub)
    End Function

    Private Function Campo(ByVal o As Object, ByVal nombre As String, Optional ByVal tipo As Type = Nothing) As Object
        Dim f = If(tipo, o.GetType()).GetField(nombre, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Return If(f Is Nothing, Nothing, f.GetValue(o))
    End Function

    Private Function Boton_de(ByVal f As Control, ByVal texto As String) As Control
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = texto Then Return c
            Dim dentro As Control = Boton_de(c, texto)
            If dentro IsNot Nothing Then Return dentro
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Clicks a control, a ColorButton included, as a mouse click would ("OnDoubleClick" for a double click).
    ''' </summary>
    Friend Sub Pulsar(ByVal c As Control, Optional ByVal evento As String = "OnClick")
        GetType(Control).GetMethod(evento, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action with the program's web requests going to the vendor web stand-in (stubs/VendorSite)
    ''' on a free port, serving that folder, or its own files where none is given. The stand-in is
    ''' stopped after it, and requests then find no server.
    ''' </summary>
    Friend Sub ConSitio(ByVal accion As Action, Optional ByVal carpeta As String = Nothing)
        Dim libre As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        libre.Start()
        Dim puerto As Integer = DirectCast(libre.LocalEndpoint, Net.IPEndPoint).Port
        libre.Stop()
        Dim orden As String = """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VendorSite.exe") & """ " & puerto & If(carpeta Is Nothing, "", " """ & carpeta & """")
        Using sitio As Process = Process.Start(New ProcessStartInfo("mono", orden) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            sitio.StandardOutput.ReadLine()
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & puerto)
            Try
                accion()
            Finally
                sitio.Kill()
                sitio.WaitForExit()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Pumps the message loop until the condition holds, for ten seconds at most.
    ''' </summary>
    Friend Function Esperar(ByVal condicion As Func(Of Boolean)) As Boolean
        Dim limite As Date = Now.AddSeconds(10)
        While Not condicion() AndAlso Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condicion()
    End Function

    ''' <summary>
    ''' The main window as the program starts it, with no saved list and the change log seen.
    ''' </summary>
    Friend Function Ventana() As main
        File.Delete(general.f_last_list)
        general.crearDirs()
        File.WriteAllText(general.f_log_control, "")
        Dim m As New main()
        Esperar(Function() m.aviso_update.Text <> "Checking for updates..")
        Return m
    End Function

    Friend Sub Ajustes(ByVal automatico As Boolean, ByVal compresion As Integer, ByVal reduccion As Integer, ByVal resultados As Integer)
        Dim a = Global.RenteLin.My.MySettings.Default
        a.MODO_AUTOMATICO = automatico
        a.COMPRESION = compresion
        a.MAX_REDUCCION = reduccion
        a.RESULTS = resultados
    End Sub

    ''' <summary>
    ''' Lists images as the next start does, from the saved list (Data/LastList.ini).
    ''' </summary>
    Friend Sub Listar(ByVal m As main, ByVal ParamArray rutas() As String)
        File.WriteAllLines(general.f_last_list, rutas)
        m.cargar_lista()
    End Sub

    ''' <summary>
    ''' Presses Optimize, closes the summary and returns its message (Nothing where none opened).
    ''' </summary>
    Friend Function Optimizar(ByVal m As main) As String
        Dim mensaje As String = Nothing
        Using Responder(Of resumen_operacion)(Sub(r)
                                                  mensaje = r.mensaje.Text
                                                  Pulsar(r.cb2)
                                              End Sub)
            Pulsar(m.cbOptimize)
        End Using
        Return mensaje
    End Function

    ''' <summary>
    ''' A new folder under the temp folder, for the test's images.
    ''' </summary>
    Friend Function Carpeta() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "rentelin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' Writes a noisy JPEG at full quality, so that re-encoding it makes it smaller.
    ''' </summary>
    Friend Function Jpeg(ByVal ruta As String, Optional ByVal ancho As Integer = 400, Optional ByVal alto As Integer = 300) As String
        Dim azar As New Random(ancho * alto)
        Using ruido As New Bitmap(100, 75), b As New Bitmap(ancho, alto)
            For x As Integer = 0 To 99
                For y As Integer = 0 To 74
                    ruido.SetPixel(x, y, Color.FromArgb(azar.Next(256), azar.Next(256), azar.Next(256)))
                Next
            Next
            Using g As Graphics = Graphics.FromImage(b)
                g.DrawImage(ruido, 0, 0, ancho, alto)
            End Using
            Dim calidad As New Imaging.EncoderParameters(1)
            calidad.Param(0) = New Imaging.EncoderParameter(Imaging.Encoder.Quality, 100L)
            b.Save(ruta, Imaging.ImageCodecInfo.GetImageEncoders().First(Function(c) c.MimeType = "image/jpeg"), calidad)
        End Using
        Return ruta
    End Function

End Module
