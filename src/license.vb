Public Class license

	Private LAST_URL As String = ""

	Public Sub New(ByVal estado_inicial_aceptada As Boolean)
		InitializeComponent()

		Dim nombre_software As String = "Galvaria Images Optimizer"
		Me.Text = nombre_software
		Me.currentLicense.Text = Me.currentLicense.Text.Replace("$software_name", nombre_software)
		Me.currentLicense.Text = Me.currentLicense.Text.Replace("$profile", "http://profile.example/user/author")
		Me.currentLicense.Text = Me.currentLicense.Text.Replace("$year1", Now().Year)
		' The end year is always five years after the start year.
		Me.currentLicense.Text = Me.currentLicense.Text.Replace("$year2", Now().Year + 5)
		' The filled-in text becomes the browser's document, so it is rendered as HTML.
		Me.licencia.DocumentText = Me.currentLicense.Text

		' An already accepted licence cannot be changed or cancelled; only Accept stays usable.
		If estado_inicial_aceptada Then
			Me.opc1.Checked = True
			Me.opc2.Checked = False
			Me.opc1.Enabled = False
			Me.opc2.Enabled = False
			Me.btnCancel.Enabled = False
			Me.btnOk.Enabled = True
		Else
			Me.opc1.Checked = False
			Me.opc2.Checked = True
			Me.opc1.Enabled = True
			Me.opc2.Enabled = True
			Me.btnCancel.Enabled = True
			Me.btnOk.Enabled = False
		End If
	End Sub
	'--------------------------------
	' Creación del formulario
	'--------------------------------

	Private Sub license_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.tcontrol.Enabled = True
	End Sub
	'--------------------------------
	' Eventos del formulario
	'--------------------------------

	Private Sub opc2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opc2.CheckedChanged
		' OK stays disabled while opc2 is checked, and choosing the other option enables it.
		If opc2.Checked = True Then
			btnOk.Enabled = False
		Else
			btnOk.Enabled = True
		End If
	End Sub
	Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
		' The timer is stopped before the dialog result is set.
		Me.tcontrol.Enabled = False
		Me.DialogResult = Windows.Forms.DialogResult.OK
	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.tcontrol.Enabled = False
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
	End Sub
	'--------------------------------
	' Cargar la web oficial
	'--------------------------------

	Private Sub logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles logo.Click
		general.cargarWebOficial()
	End Sub

	Private Sub tcontrol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tcontrol.Tick
		If Me.licencia.StatusText?.StartsWith("http://") Then
			LAST_URL = Me.licencia.StatusText
		End If
	End Sub

	Private Sub licencia_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles licencia.NewWindow
		' If no status text has been stored, the blocked new window opens nothing.
		e.Cancel = True
		If LAST_URL <> "" Then
			Process.Start(LAST_URL)
		End If
	End Sub
End Class
