''' <summary>
''' Pide el identificador de un juego de Steam para añadirlo como enlace steam://rungameid/.
''' </summary>
Public Class newSteamLink

    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If tID.Text.Trim = "" Then
            mybox(Msg.err, traducir("ERROR", False), traducir("Debes indicar el identificador del juego de Steam.", False))
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
