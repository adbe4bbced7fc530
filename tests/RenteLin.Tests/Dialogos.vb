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
    ''' Answers the next message box with the button of that caption ("Yes", "No", "OK").
    ''' </summary>
    Friend Function ResponderMsgBox(ByVal boton As String) As Timer
        Return Responder(Function(f) f.GetType().Name = "MessageBoxForm", Sub(f) Pulsar(Boton_de(f, boton)))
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
    ''' Clicks a control, a ColorButton included, as a mouse click would.
    ''' </summary>
    Friend Sub Pulsar(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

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
        Using b As New Bitmap(ancho, alto)
            For x As Integer = 0 To ancho - 1
                For y As Integer = 0 To alto - 1
                    b.SetPixel(x, y, Color.FromArgb(azar.Next(256), azar.Next(256), azar.Next(256)))
                Next
            Next
            Dim calidad As New Imaging.EncoderParameters(1)
            calidad.Param(0) = New Imaging.EncoderParameter(Imaging.Encoder.Quality, 100L)
            b.Save(ruta, Imaging.ImageCodecInfo.GetImageEncoders().First(Function(c) c.MimeType = "image/jpeg"), calidad)
        End Using
        Return ruta
    End Function

End Module
