''' <summary>
''' Shows, sorted, the lines of a text file that name existing folders, and opens one on
''' double-click. The constructor fills the list first, so Load can warn and cancel when it is
''' empty.
''' </summary>
Public Class varios_resultados

    Public Sub New(ByVal f As String)

        InitializeComponent()
        resultados.Items.Clear()
        resultados.Sorted = True

        Try

            ' A byte order mark, if present, overrides the system default encoding.
            Dim archivo As New System.IO.StreamReader(f, System.Text.Encoding.Default, True)

            Do While archivo.EndOfStream = False

                Dim linea As String = archivo.ReadLine

                If My.Computer.FileSystem.DirectoryExists(linea) Then

                    resultados.Items.Add(linea)

                End If

            Loop

            archivo.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub resultados_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles resultados.MouseDoubleClick

        Try

            ' With nothing selected, SelectedIndex is -1, so this throws and the warning shows.
            Dim s As String = resultados.Items.Item(resultados.SelectedIndex).ToString

            Process.Start(s)

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Warning")

        End Try

    End Sub

    Private Sub varios_resultados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If resultados.Items.Count = 0 Then

            MsgBox("There is not any result.", MsgBoxStyle.Exclamation, "Warning")
            ' When the form is shown with ShowDialog, setting DialogResult closes it.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

        End If

    End Sub
End Class
