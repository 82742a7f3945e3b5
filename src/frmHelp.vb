''' <summary>
''' Help window whose OK button closes it, reporting any failure in a critical message box.
''' </summary>
Public Class frmHelp

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'close the help form
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox("Error occurred in btnOK_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub
End Class
