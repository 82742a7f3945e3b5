' The jobs of the program, each through frmMain's own menu items and the program's own forms.
' A modal window (a message box, frmKey, frmRegister) is answered from inside by a Forms timer.
Public Class JobTests

    ' Runs act; once it opens a modal window, a Forms timer hands that window to answer.
    Private Shared Sub Answering(answer As Action(Of Form), act As Action)
        ' Polls every 100 ms for a modal window; the ticks are dispatched by the modal window's
        ' own message loop while act is blocked inside it.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Takes the last open form whose Modal flag is set, so a dialog
                                   ' opened on top of another is the one answered.
                                   Dim modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                   If modal IsNot Nothing Then
                                       ' Stopped before answer runs, because answer may pump
                                       ' messages itself (as WaitFor does), and a tick then must
                                       ' not hand the same window over again.
                                       timer.Stop()
                                       answer(modal)
                                   End If
                               End Sub
        timer.Start()
        Try
            ' Returns only after the modal window is closed, so every answer must close it or act
            ' never finishes.
            act()
        Finally
            ' Disposed even when act throws or no modal window ever opened.
            timer.Dispose()
        End Try
    End Sub

    ' Runs act and closes the message box it opens; returns that box's caption.
    Private Shared Function MessageCaption(act As Action) As String
        ' Stays Nothing when act opens no window, which is how tests prove that a command showed
        ' no message.
        Dim caption As String = Nothing
        Answering(Sub(box)
                      caption = box.Text
                      box.Close()
                  End Sub, act)
        Return caption
    End Function

    ' Pumps messages until done, ten seconds at most.
    Private Shared Sub WaitFor(done As Func(Of Boolean))
        ' On timeout it returns quietly, leaving the assertion that follows to fail.
        Dim deadline = Now.AddSeconds(10)
        Do Until done() OrElse Now > deadline
            ' Lets resize, load and tick messages be handled while waiting.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Function ShownMain() As frmMain
        ' The My.Forms default instance, reused between calls and made anew once the old one is
        ' disposed.
        Dim main = Global.encryptMe.My.Forms.frmMain
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowAndFileExitEndsTheProgram()
        Dim main As frmMain = Nothing
        Dim shown As Boolean
        Dim menus As String() = Nothing
        ' Application.Run blocks until the main window closes, so the checks must happen from a
        ' tick inside its loop.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   main = Global.encryptMe.My.Forms.frmMain
                                   shown = main.Visible AndAlso main.txtMessage.Visible AndAlso main.txtCMessage.Visible
                                   menus = main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text).ToArray()
                                   ' Exit closes the main window, which ends Run below.
                                   main.ExitToolStripMenuItem.PerformClick()
                               End Sub
        timer.Start()
        ' Starts the program as it would be launched, with no command-line arguments.
        Global.encryptMe.My.Application.Run(New String() {})
        timer.Dispose()

        Assert.True(shown)
        Assert.Equal("Encrypt Me", main.Text)
        Assert.Equal({"File", "Key", "Encrypt", "Decrypt", "Help"}, menus)
        ' A closed main window is disposed, proving Exit really ended the program.
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub KeyFromTheKeyDialogEncryptsAndDecryptsBackToTheText()
        Dim main = ShownMain()
        ' frmKey's OK copies the typed key into myKey, which encrypt and decrypt then read.
        Answering(Sub(dialog)
                      CType(dialog, frmKey).txtKey.Text = "k3y"
                      CType(dialog, frmKey).btnOK.PerformClick()
                  End Sub, AddressOf main.KeyToolStripMenuItem1.PerformClick)
        main.txtMessage.Text = "Hello World"
        ' Null means encrypting raised no message box.
        Assert.Null(MessageCaption(AddressOf main.EncryptToolStripMenuItem.PerformClick))
        Dim encrypted = main.txtCMessage.Text
        ' Cleared so the text seen after decrypting can only have come from the lower box.
        main.txtMessage.Text = ""
        Assert.Null(MessageCaption(AddressOf main.DecryptToolStripMenuItem.PerformClick))

        ' "Hello World" and one space fill four key lengths; "H" + "k" is the first character
        Assert.Equal(12, encrypted.Length)
        Assert.Equal(Chr(Asc("H"c) + Asc("k"c)), encrypted(0))
        ' The padding space survives decryption.
        Assert.Equal("Hello World ", main.txtMessage.Text)

        ' 200 characters and their pad pass the limit, which cuts only pad from the lower box
        main.txtMessage.Text = New String("a"c, 200)
        ' The "Error Message" caption shows that the limit cut the encrypted text.
        Assert.Equal("Error Message", MessageCaption(AddressOf main.EncryptToolStripMenuItem.PerformClick))
        main.txtMessage.Text = ""
        Assert.Null(MessageCaption(AddressOf main.DecryptToolStripMenuItem.PerformClick))
        Assert.Equal(New String("a"c, 200), main.txtMessage.Text)
        ' Reopening the key dialog must show the key typed earlier; it is closed without OK.
        Dim keyShownAgain As String = Nothing
        Answering(Sub(dialog)
                      keyShownAgain = CType(dialog, frmKey).txtKey.Text
                      dialog.Close()
                  End Sub, AddressOf main.KeyToolStripMenuItem1.PerformClick)
        Assert.Equal("k3y", keyShownAgain)
    End Sub

    <Fact>
    Public Sub EncryptAndDecryptRefuseWithoutKeyOrText()
        Dim main = ShownMain()
        main.txtMessage.Text = "Hello"
        main.txtCMessage.Text = "Hello"
        ' With no key, both commands refuse even though both boxes hold text.
        myKey = Nothing
        Assert.Equal("No encryption/decryption key entered", MessageCaption(AddressOf main.EncryptToolStripMenuItem.PerformClick))
        Assert.Equal("No encryption/decryption key entered", MessageCaption(AddressOf main.DecryptToolStripMenuItem.PerformClick))

        myKey = "k3y"
        ' With a key but both boxes empty, both commands report the same caption, "Encryption
        ' failed".
        main.txtMessage.Text = ""
        main.txtCMessage.Text = ""
        Assert.Equal("Encryption failed", MessageCaption(AddressOf main.EncryptToolStripMenuItem.PerformClick))
        Assert.Equal("Encryption failed", MessageCaption(AddressOf main.DecryptToolStripMenuItem.PerformClick))
    End Sub

    <Fact>
    Public Sub EitherBoxIsCutToTheFreewareLimit()
        Dim main = ShownMain()
        ' Setting Text directly is enough to trigger the cut; 201 characters become 200 and a
        ' message appears.
        Assert.Equal("Error Message", MessageCaption(Sub() main.txtMessage.Text = New String("a"c, 201)))
        Assert.Equal("Error Message", MessageCaption(Sub() main.txtCMessage.Text = New String("b"c, 201)))
        Assert.Equal(New String("a"c, 200), main.txtMessage.Text)
        Assert.Equal(New String("b"c, 200), main.txtCMessage.Text)
    End Sub

    <Fact>
    Public Sub BoxesAndLowerLabelFollowTheWindowSize()
        Dim main = ShownMain()
        ' At 700 by 600 the boxes are 668 wide, the lower box is 216 high (600 × 0.36) with its
        ' top at 291, and the label's top is at 271.
        main.Size = New Drawing.Size(700, 600)
        ' The layout follows the resize through window messages, so the test waits for it.
        WaitFor(Function() main.txtMessage.Width = 700 - 32)

        Assert.Equal(700 - 32, main.txtMessage.Width)
        Assert.Equal(700 - 32, main.txtCMessage.Width)
        Assert.Equal(CInt(600 * 0.36), main.txtCMessage.Height)
        Assert.Equal(CInt(75 + 600 * 0.36), main.txtCMessage.Top)
        Assert.Equal(CInt(55 + 600 * 0.36), main.Label2.Top)
    End Sub

    <Fact>
    Public Sub AboutShowsNameAndVersionAndOpensAgainAfterOK()
        Dim main = ShownMain()
        ' The About window opens without blocking, so it is already visible when the click
        ' returns.
        main.AboutToolStripMenuItem.PerformClick()
        Dim about = Global.encryptMe.My.Forms.frmAbout
        Assert.True(about.Visible)
        Assert.Equal(main.Text, about.lblName.Text)
        Assert.Equal("Version " & GetType(frmMain).Assembly.GetName().Version.ToString(), about.lblVersion.Text)

        about.btnOK.PerformClick()
        ' Closing a non-modal form disposes it, so the next My.Forms access builds a new window.
        Assert.True(about.IsDisposed)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.True(Global.encryptMe.My.Forms.frmAbout.Visible)
        Global.encryptMe.My.Forms.frmAbout.Close()
    End Sub

    <Fact>
    Public Sub HelpTellsHowToUseTheProgramAndOpensAgainAfterOK()
        Dim main = ShownMain()
        main.HelpToolStripMenuItem1.PerformClick()
        Dim help = Global.encryptMe.My.Forms.frmHelp
        Assert.True(help.Visible)
        ' The help text is read-only and must name each step and the 200-character limit.
        Assert.True(help.txtHelp.ReadOnly)
        Assert.Contains("Click Key", help.txtHelp.Text)
        Assert.Contains("click Encrypt", help.txtHelp.Text)
        Assert.Contains("click Decrypt", help.txtHelp.Text)
        Assert.Contains("200 characters", help.txtHelp.Text)

        help.btnOK.PerformClick()
        Assert.True(help.IsDisposed)
        main.HelpToolStripMenuItem1.PerformClick()
        Assert.True(Global.encryptMe.My.Forms.frmHelp.Visible)
        Global.encryptMe.My.Forms.frmHelp.Close()
    End Sub

    <Fact>
    Public Sub UpgradeSetsItsTextsAndItsButtonSendsTheVendorPageToTheBrowser()
        ' The stubs folder lies four levels above the test output and goes first on PATH, so
        ' programs there are found before any others.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Dim opened = IO.Path.GetTempFileName()
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        ' IEXPLORE_LOG names the temporary file in which the launched program records the address
        ' it was given.
        Environment.SetEnvironmentVariable("IEXPLORE_LOG", opened)
        Dim main = ShownMain()
        Dim labelText As String = Nothing
        Dim buttonText As String = Nothing
        Answering(Sub(dialog)
                      Dim register = CType(dialog, frmRegister)
                      ' The button's text still equals its control name until the form's own code
                      ' has set it.
                      WaitFor(Function() register.btnWeb.Text <> "btnWeb")
                      labelText = register.Label1.Text
                      buttonText = register.btnWeb.Text
                      register.btnWeb.PerformClick()
                      ' Waits until the address has been written to the file before the window is
                      ' closed.
                      WaitFor(Function() IO.File.ReadAllText(opened) <> "")
                      register.Close()
                  End Sub, AddressOf main.RegisterToolStripMenuItem.PerformClick)

        Assert.StartsWith("You will be sent to my website", labelText)
        Assert.Equal("Click here to continue.", buttonText)
        ' The file holds the page address followed by a single line feed.
        Assert.Equal("http://www.vendor.example/software/enCryptMeWeb.php?action=menu" & vbLf, IO.File.ReadAllText(opened))
    End Sub
End Class
