''' <summary>
''' Options dialog: edits the four user settings that main.optimizar reads.
''' </summary>
Public Class config

    Private Sub config_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        automatico.Checked = My.Settings.MODO_AUTOMATICO
        compresion.Value = My.Settings.COMPRESION
        reduccion.Value = My.Settings.MAX_REDUCCION
        ' RESULTS runs from 1 to 3, the list from 0 to 2.
        resultados.SelectedIndex = My.Settings.RESULTS - 1
    End Sub

    Private Sub automatico_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles automatico.CheckedChanged
        ' The level and the reduction apply only in manual mode.
        compresion.Enabled = Not automatico.Checked
        reduccion.Enabled = Not automatico.Checked
    End Sub

    Private Sub cb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.Click
        My.Settings.MODO_AUTOMATICO = automatico.Checked
        My.Settings.COMPRESION = compresion.Value
        My.Settings.MAX_REDUCCION = reduccion.Value
        My.Settings.RESULTS = resultados.SelectedIndex + 1
        ' Saved here, because the save on exit does not run after Application.Exit.
        My.Settings.Save()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
