''' <summary>
''' Shows an original image and its optimized copy side by side.
''' </summary>
Public Class visor

    Public Sub New(ByVal f_original As String, ByVal f_optimizada As String)
        InitializeComponent()
        original.Image = cargar_imagen(f_original)
        optimizada.Image = cargar_imagen(f_optimizada)
    End Sub

    ''' <summary>
    ''' The image is read from a copy in memory, so the file is neither kept open nor locked.
    ''' </summary>
    Private Function cargar_imagen(ByVal f As String) As Image
        Return Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(f)))
    End Function

    Private Sub cb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
