' Runs the activation dialog, where the user types a username and purchase code that are checked
' through activacion, with results shown in a colored banner. On load, checkLocal uses the local
' flag activacion.sePuedeContinuar to lock or unlock the inputs. The cb2 button runs
' checkLicenciaOnline, which calls activacion.checkpurchase and turns the state string from
' getEstado into a message. On success it saves the data and closes the dialog with OK.
' mostrar_aviso starts a timer whose ticks later let ocultar_aviso put back the not-activated
' text.
Imports System.Threading

Public Class panel_activacion
    Public Sub New()
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub activation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        checkLocal()
    End Sub

    ''' <summary>
    ''' Uses only the local flag and makes no online check, so it is cheap enough to run on every
    ''' load.
    ''' </summary>
    Public Sub checkLocal()
        If activacion.sePuedeContinuar Then
            t_username.Text = ""
            t_purchasecode.Text = ""
            t_username.Enabled = False
            t_purchasecode.Enabled = False

            mostrar_aviso("Galvaria Images Optimizer has been successfully activated.", Color.YellowGreen)
        Else
            t_username.Enabled = True
            t_purchasecode.Enabled = True
            t_username.Focus()

            ocultar_aviso()
        End If
    End Sub

    Private ReadOnly s_help As String = "http://www.galvaria.example/envato/@checkpurchasecode/"
    Public Sub showHelp()
        Try
            ' Any failure to open the help page is swallowed, and the dialog stays as it was.
            System.Diagnostics.Process.Start(s_help)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkHelp_LinkClicked(ByVal sender As System.Object, _
                                     ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHelp.LinkClicked
        showHelp()
    End Sub
    Private Sub ico_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showHelp()
    End Sub
    Public Sub checkLicenciaOnline(ByVal avisar As Boolean)
        ' Contains matches any state holding "ok", such as "ok-sololocal", so an already-activated
        ' install skips the online check.
        If activacion.getEstado.Contains("ok") Then
            t_username.Text = ""
            t_purchasecode.Text = ""
            t_username.Enabled = False
            t_purchasecode.Enabled = False

            mostrar_aviso("Galvaria Images Optimizer has been successfully activated.", Color.YellowGreen)
        Else
            ' Empty fields return before any server call. With avisar False the return is silent.
            If (t_username.Text = "") Then
                If avisar Then
                    mostrar_aviso("You must type your Envato's Username.", Color.Firebrick)
                End If
                Exit Sub
            ElseIf (t_purchasecode.Text = "") Then
                If avisar Then
                    mostrar_aviso("You must type your application purchase code.", Color.Firebrick)
                End If
                Exit Sub
            End If

            activacion.checkpurchase(t_username.Text, t_purchasecode.Text)
            ' The state is read again after checkpurchase. Success needs "ok" anywhere in it,
            ' while failures need an exact match, so any other state leaves the fields and banner
            ' unchanged.
            Dim v As String = activacion.getEstado
            If (v.Contains("ok")) Then
                activacion.saveDatosLocal(t_username.Text, t_purchasecode.Text)

                t_username.Enabled = False
                t_purchasecode.Enabled = False
                mostrar_aviso("Galvaria Images Optimizer has been successfully activated.", Color.YellowGreen)

                ' Pumps messages between sleeps so the success banner paints and stays visible for
                ' about two seconds before setting DialogResult closes the modal dialog.
                Thread.Sleep(1000)
                Application.DoEvents()
                Thread.Sleep(1000)

                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf (v = "anulado") Then
                t_username.Enabled = True
                t_purchasecode.Enabled = True
                mostrar_aviso("This purchase code has been revoked.", Color.Firebrick)
            ElseIf (v = "incorrect") Then
                t_username.Enabled = True
                t_purchasecode.Enabled = True
                mostrar_aviso("Username or purchase code are incorrect.", Color.Firebrick)
            ElseIf (v = "server") Then
                t_username.Enabled = True
                t_purchasecode.Enabled = True
                mostrar_aviso("Unable to contact with official server.", Color.Firebrick)
            ElseIf (v = "red") Then
                t_username.Enabled = True
                t_purchasecode.Enabled = True
                mostrar_aviso("No network connection.", Color.Firebrick)
            End If

        End If
    End Sub
   
    Private Sub cb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub cb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.Click
        checkLicenciaOnline(True)
    End Sub

    Public Sub mostrar_aviso(ByVal m As String, ByVal c As Color)
        taviso.Text = m
        paviso.FillColor = c
        paviso.BringToFront()
        paviso.Visible = True
        ' Resetting the counter restarts the countdown, so each new message gets the full display
        ' time.
        kOcultarAviso = 0
        tOcultarAviso.Enabled = True
    End Sub
    Private kOcultarAviso As Integer = 0

    Private Sub tOcultarAviso_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tOcultarAviso.Tick
        ' After mostrar_aviso, the counter goes 0→1→2→3 over three ticks, and the fourth tick
        ' stops the timer and calls ocultar_aviso.
        If kOcultarAviso < 3 Then
            kOcultarAviso = kOcultarAviso + 1
        Else
            tOcultarAviso.Enabled = False
            kOcultarAviso = 0
            ocultar_aviso()
        End If
    End Sub

    Public Sub ocultar_aviso()
        ' The banner is not hidden here. Its text is only replaced when the state is neither
        ' exactly "ok" nor "ok-sololocal", so a success message stays up.
        If activacion.getEstado() <> "ok" And activacion.getEstado() <> "ok-sololocal" Then
            taviso.Text = "Galvaria Images Optimizer is not activated."
            paviso.FillColor = Color.DarkSlateBlue
        End If
    End Sub
End Class
