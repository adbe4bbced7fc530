''' <summary>
''' Dialog that asks the user to rate the software. No closes it with Cancel. Yes opens two web
''' pages. When a network is available, Yes also writes the current time to the rate file and closes
''' with OK. The help button opens only the help page.
''' </summary>
Public Class rate

    Private Sub cbNO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNO.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cbSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSI.Click

        Dim url As String = "http://codecanyon.net/downloads"
        Try
            Process.Start(url)
        Catch ex As Exception

        End Try

        ' On Yes, the download page and the help page open one after the other.
        showHelp()

        '   .. Marcamos la votacion.
        If My.Computer.Network.IsAvailable = True Then
            ' Without a network nothing is written and the dialog stays open.
            Try
                ' False overwrites the file, so it holds only the latest timestamp.
                Dim sw As New IO.StreamWriter(general.f_rate_file, False, System.Text.Encoding.Default)
                sw.WriteLine(Date.Now())
                sw.Close() '* Cerramos El Archivo *
            Catch ex As Exception

            End Try

            ' OK is set inside the network check, so the caller sees OK even when the write above
            ' threw.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If


    End Sub

    Private Sub cbAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAyuda.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' Public, so callers outside the dialog can open the help page too; a failed start is ignored.
    ''' </summary>
    Public Sub showHelp()
        '   .. Mostramos la ayuda
        Dim url As String = "http://vendor-site.example/envato/@ratesoftware/"
        Try
            Process.Start(url)
        Catch ex As Exception

        End Try

    End Sub
End Class
