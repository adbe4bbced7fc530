''' <summary>
''' Shows a changelog page in the browser control and keeps a local copy for offline use. When the
''' network is available it loads the online page; otherwise it opens the cached file, and if that
''' is also missing the dialog closes with Abort. Each completed page load is passed to guardarLog,
''' which rewrites the cache. The Refresh button repeats the same load.
''' </summary>
Public Class changelog
    Dim direccion As String = "http://www.galvaria.com/envato/_changelogs/hakrosimagesoptimizer.html"
    ''' <summary>
    ''' Set only by an online navigation and cleared at the first DocumentCompleted that follows, so
    ''' the extra refreshes run once per online load.
    ''' </summary>
    Dim forzar_actualizar As Boolean = False

#Region "Eventos generales del Form"
    Private Sub changelog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargarLog()
    End Sub
    Private Sub cbRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbRefresh.Click
        cargarLog()
    End Sub
    Private Sub cbOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
#End Region
#Region "Web browser"
    Public Sub cargarLog()
        If My.Computer.Network.IsAvailable Then
            wb.Navigate(direccion)
            forzar_actualizar = True
            indicador_version.Text = "Online version"
            indicador_version.ForeColor = Color.GreenYellow
        Else
            If My.Computer.FileSystem.FileExists(f_log_file) Then
                wb.Navigate(f_log_file)
                indicador_version.Text = "Offline version"
                indicador_version.ForeColor = Color.Pink
            Else
                Me.DialogResult = Windows.Forms.DialogResult.Abort
            End If
        End If
    End Sub
    Private Sub wb_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wb.DocumentCompleted
        guardarLog()
        If forzar_actualizar Then
            ' Cleared before calling Refresh, so a later completion does not start another
            ' refresh.
            forzar_actualizar = False
            wb.Refresh()
            wb.Refresh()
        End If
    End Sub
    Public Sub guardarLog()
        Try
            Dim result As String = wb.DocumentText
            ' The check ignores case, and only pages containing this marker are written to the
            ' cache.
            If result.ToLower.Contains("galvaria") Then
                crearDirs()
                ' The saved copy gets these colour names swapped, so it differs from the online
                ' page.
                result = result.Replace("HONEYDEW", "BEIGE")
                result = result.Replace("YELLOWGREEN", "GOLD")

                Dim escribir As IO.StreamWriter
                ' False overwrites any earlier cache, and Encoding.Default uses the system ANSI
                ' code page.
                escribir = New IO.StreamWriter(f_log_file, False, System.Text.Encoding.Default)
                escribir.WriteLine(result)
                escribir.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Links"
    Private Sub lnkRequest_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRequest.LinkClicked
        cargarWebSupport()
    End Sub
    Private Sub lnkWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeb.LinkClicked
        cargarWebOficial()
    End Sub
#End Region

End Class
