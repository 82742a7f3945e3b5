Public Class frmKey

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'called by user clicking on OK
        'stores the typed key for encrypt and decrypt and closes the key form
        Try
            myKey = txtKey.Text
            Me.Close()
        Catch ex As Exception
            MsgBox("Error occurred in btnOK_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub
End Class
