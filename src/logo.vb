' Splash form that gates startup on a license marker file and then hands off to the main form. The
' constructor shows the license dialog when the marker file is missing, and writes the file on
' acceptance. Load either ends the process or starts tcontrol1, which fades the form in. When
' fully opaque, tcontrol1 hands over to tcontrol2, which advances the bar and counts ticks until
' continuar opens main modally and then exits the application.
Imports System.IO
Imports System.Text

Public Class logo

    Private cont As Integer = 0
    Private MAX As Integer = 1
    Private LICENCIA_ACEPTADA As Boolean = False
    Private ReadOnly f_licencia As String = My.Application.Info.DirectoryPath + "\License.ini"

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        'Inicializar etiqueta de estado
        estado.Text = "Initializing.."

        'Verificar si la licencia ha sido aceptada
        If My.Computer.FileSystem.FileExists(f_licencia) = False Then
            'No ha sido aceptada, mostrar la licencia
            Dim l As New license(False)
            If l.ShowDialog = Windows.Forms.DialogResult.OK Then
                'Se Acepto la Licencia, guardar datos del registro
                LICENCIA_ACEPTADA = True
                ' A failed write is swallowed, so the run continues as accepted but the dialog
                ' appears again on the next start.
                Try
                    Dim licencia As New StreamWriter(f_licencia, False, System.Text.Encoding.Default)
                    licencia.WriteLine("--------------------------------")
                    licencia.WriteLine("Galvaria Images Optimizer")
                    licencia.WriteLine("--------------------------------")
                    licencia.WriteLine("End User Agreement (EULA) accepted at: " & Date.Now)
                    licencia.WriteLine("--------------------------------")
                    licencia.WriteLine("--------------------------------")
                    licencia.Close()
                Catch ex As Exception
                End Try
            Else
                'No se acepto la licencia
                LICENCIA_ACEPTADA = False
            End If
        Else
            ' Only the file's existence is checked; its contents are never read.
            LICENCIA_ACEPTADA = True
        End If
    End Sub

    Public Sub continuar()
        'Detener los contadores
        Me.tcontrol1.Enabled = False
        Me.tcontrol2.Enabled = False
        'Continuar..
        Try
            Dim m As New main
            Me.Hide()
            m.ShowDialog()
            ' Under Mono, Application.Exit in main ends only this modal loop, and the program's own
            ' loop then waits on the closed splash; without a main form that loop ends too.
            My.Application.ApplicationContext.MainForm = Nothing
            Me.salida()
        Catch ex As Exception
            MsgBox("There was an error loading the program components, the application will be closed now.", vbExclamation, "Warning")
            Me.salida()
        End Try
    End Sub

    Public Sub salida()
        'Salida!
        Application.Exit()
    End Sub

    Private Sub logo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' End terminates the process at once, before the splash is ever shown.
        If LICENCIA_ACEPTADA = False Then
            End
        Else
            registro_correcto()
        End If

    End Sub

    Public Sub registro_correcto()
        ' Starting fully transparent gives tcontrol1 room to fade from 0 to 1 in steps of 0.1.
        Me.Opacity = 0
        Me.TopMost = True
        Me.tcontrol1.Enabled = True
    End Sub

    Private Sub tcontrol2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcontrol2.Tick
        Me.estado.Text = "Loading program.."
        ' With MAX = 1 and cont starting at 0, the third tick sees cont = 2 > 1 and continues.
        If cont > MAX Then
            Me.continuar()
        End If

        Try
            ' Stepping past the bar's maximum throws, so the catch wraps the bar back to 0.
            Me.barra.Value += 1
        Catch ex As Exception
            Me.barra.Value = 0
        End Try
        cont += 1
    End Sub

    Private Sub tcontrol1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tcontrol1.Tick
        Try
            Me.Opacity += 0.1
        Catch ex As Exception
            Me.Opacity = 1
            Me.tcontrol1.Enabled = False
        End Try

        ' Only full opacity switches from the fade timer to the loading timer.
        If Me.Opacity = 1 Then
            Me.tcontrol1.Enabled = False
            Me.tcontrol2.Enabled = True
        End If
    End Sub

    Private Sub lnkWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWeb.LinkClicked
        general.cargarWebOficial()
    End Sub
End Class
