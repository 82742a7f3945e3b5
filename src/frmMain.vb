Public Class frmMain

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'called by user clicking on exit in menu strip
        'goes to the exitProgram subroutine
        Try
            Call exitProgram()
        Catch ex As Exception
            MsgBox("Error occurred in ExitToolStripMenuItem_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub exitProgram()
        'close and dispose main form

        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub KeyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyToolStripMenuItem1.Click
        'called by user clicking on menu strip key option
        'goes to the  frmKey form
        Try
            frmKey.ShowDialog()
        Catch ex As Exception
            MsgBox("Error occurred in KeyToolStripMenuItem1_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub


    Private Sub EncryptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EncryptToolStripMenuItem.Click
        'called by the user clicking on menu strip  encrypt option
        'initialize needed variables
        Dim myC, myTxt, charToAdd As String
        Dim myLen, myCCount, curASC, kASC, newasc As Integer
        Try
            If myKey = Nothing Then
                MsgBox("Please click on the menu key to enter your encryption/decryption key before clicking on Encrypt", vbOKOnly, "No encryption/decryption key entered")
                Exit Sub
            End If
            If txtMessage.Text = Nothing Then
                MsgBox("Encryption failed: No message to encrypt", vbInformation, "Encryption failed")
                Exit Sub
            End If
            'initialize variables
            myLen = Len(myKey)
            'set the txtMessage with variable lengh time key length has numbers
            myTxt = txtMessage.Text & Space(2 * myLen)
            myC = ""
            Do While Len(myTxt) > 0
                If Len(RTrim(myTxt)) < myLen Then myLen = Len(RTrim(myTxt))
                myCCount = 0
                'set new character
                charToAdd = ""
                'padd the input with spaces if it is shorter than the key
                If myTxt.Length < myKey.Length Then
                    myTxt = myTxt & Space(myKey.Length)
                End If
                ' encrypt byte adding myKey char
                Do While myCCount < Len(myKey)
                    curASC = Asc(myTxt.Substring(myCCount, 1))
                    kASC = Asc(myKey.Substring(myCCount, 1))
                    newasc = curASC + kASC
                    charToAdd = charToAdd & Chr(newasc)
                    myCCount = myCCount + 1
                Loop
                myC = myC & charToAdd
                'get the remaining portion of the input string
                myTxt = myTxt.Substring(myLen, Len(RTrim(myTxt)) - myLen)
            Loop
            'set the output to whatever the encryption is
            txtCMessage.Text = myC
        Catch ex As Exception
            MsgBox("Error occurred in EncryptToolStripMenuItem_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub DecryptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecryptToolStripMenuItem.Click
        'called by the user clicking on menu strip decrypt option
        'declare all the variables needed
        Dim myC, myTxt, charToAdd As String
        Dim myLen, myCCount, curASC, kASC, newasc As Integer
        Try

            If myKey = Nothing Then
                MsgBox("Please click on the menu key to enter your encryption/decryption key before clicking on Decrypt", vbOKOnly, "No encryption/decryption key entered")
                Exit Sub
            End If
            If txtCMessage.Text = Nothing Then
                MsgBox("Encryption failed: No message to encrypt", vbInformation, "Encryption failed")
                Exit Sub
            End If
            'initialize variables
            'get the length of the myKey
            myLen = Len(myKey)
            myTxt = txtCMessage.Text & Space(2 * myLen)
            myC = ""
            'loop through the complete input string
            Do While Len(myTxt) > 0
                If Len(RTrim(myTxt)) < myLen Then myLen = Len(RTrim(myTxt))
                myCCount = 0
                'initialize the decrypted chars of this block
                charToAdd = ""
                'if mytxt length is less than mykey add space chars to the end of value
                If myTxt.Length < myKey.Length Then
                    myTxt = myTxt & Space(myKey.Length)
                End If
                'decrypt subtracting myKey number
                Do While myCCount < myLen
                    curASC = Asc(myTxt.Substring(myCCount, 1))
                    kASC = Asc(myKey.Substring(myCCount, 1))
                    newasc = curASC - kASC
                    charToAdd = charToAdd & Chr(newasc)
                    myCCount = myCCount + 1
                Loop
                'add whatever was found in the new addition
                myC = myC & charToAdd
                'get the remaining portion of the input string
                myTxt = myTxt.Substring(myLen, Len(RTrim(myTxt)) - myLen)
            Loop
            'get the whole decrypted value
            txtMessage.Text = myC
        Catch ex As Exception
            MsgBox("Error occurred in DecryptToolStripMenuItem_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub frmMain_ClientSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ClientSizeChanged
        'make the string text boxes stay about the same relative to eache other if margins shift
        Try
            txtMessage.Width = Me.Width - 32
            txtMessage.Height = Me.Height * 0.36
            Label2.Top = 40 + 15 + Me.Height * 0.36
            txtCMessage.Width = Me.Width - 32
            txtCMessage.Top = 40 + 35 + Me.Height * 0.36
            txtCMessage.Height = Me.Height * 0.36
        Catch ex As Exception
            MsgBox("Error occurred in frmMain_ClientSizeChanged", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Try
            'show the about form
            frmAbout.Show()
        Catch ex As Exception
            MsgBox("Error occurred in AboutToolStripMenuItem_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        'go to the help form
        Try
            frmHelp.Show()
        Catch ex As Exception
            MsgBox("Error occurred in HelpToolStripMenuItem1_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        'go to the register here forme
        Try
            frmRegister.ShowDialog()
        Catch ex As Exception
            MsgBox("Error occurred in RegisterToolStripMenuItem_Click", MsgBoxStyle.Critical, "Error message")
        End Try
    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        'see if the length of the input string if more than the freeware limit
        If Len(txtMessage.Text) > txtSize Then
            txtMessage.Text = txtMessage.Text.Substring(0, txtSize)
            MsgBox("The freeware version of EncryptMe only supports" & Str(txtSize) & " characters. If your message is longer, please upgrade to EncryptMe2.", _
                MsgBoxStyle.Exclamation, "Error Message")
        End If
    End Sub

    Private Sub txtCMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCMessage.TextChanged
        'see if the length ot the encrypt piece is more than the freeware limit
        If Len(txtCMessage.Text) > txtSize Then
            txtCMessage.Text = txtCMessage.Text.Substring(0, txtSize)
            MsgBox("The freeware version of EncryptMe only supports" & Str(txtSize) & " characters. If your message is longer, please upgrade to EncryptMe2.", _
                MsgBoxStyle.Exclamation, "Error Message")
        End If
    End Sub

End Class
