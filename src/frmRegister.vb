''' <summary>
''' Purchase prompt form: each activation sets its label and button text, and clicking the button
''' opens the purchase page in a browser.
''' </summary>
Public Class frmRegister

    Private Sub btnWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWeb.Click
        Dim url As String = "http://www.vendor.example/software/enCryptMeWeb.php?action=menu"
        Process.Start("IExplore", url)

    End Sub

    ''' <summary>
    ''' Activated fires whenever the form regains focus, so these texts are reassigned each time.
    ''' </summary>
    Private Sub frmRegister_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Label1.Text = "You will be sent to my website where you will be able to purchase EncryptMe2 for $9.95 (USD) through PayPal. "
        Me.btnWeb.Text = "Click here to continue."

    End Sub
End Class
