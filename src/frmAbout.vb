''' <summary>
''' Shows the program's version under its name and closes when OK is clicked. Each handler catches
''' any exception and reports it in a critical message box named after that handler.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'show the version of the program under its name
        Try
            ' The version comes from the assembly's version number, so it matches the one the
            ' tests read from frmMain's assembly.
            Me.lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        Catch ex As Exception
            MsgBox("Error occurred in frmAbout_Load", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'close the about form
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox("Error occurred in btnOK_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub
End Class
