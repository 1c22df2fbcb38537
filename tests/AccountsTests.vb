''' <summary>
''' Checks how FrmFlash drives the WhatsApp sessions and its windows. Each test runs through Ui.Run,
''' which seeds data.json with the given replies before the panel loads them. Sent actions are read
''' back from standard output, where the browser writes each script it is asked to run, so the
''' assertions match script text rather than effects on a page.
''' </summary>
Public Class AccountsTests
    <Fact>
    Sub DoubleClickSendsTextAndMediaRowsToTheSelectedAccount()
        Ui.Run(
            Sub()
                ' The file must exist before sending, since SendFile2 reads its bytes and embeds
                ' them in the script as Base64.
                File.WriteAllBytes("foto.png", {1, 2, 3, 250})
                My.Forms.FrmFlash.Show()
                Ui.SelectRows("Oi", "Foto")
                Dim scripts = Ui.Output(Sub() Ui.Raise(My.Forms.FrmFlash.mensagens, "OnDoubleClick"))
                ' SendMessage3 passes the text through JsonConvert.SerializeObject, so its quotes
                ' reach the script escaped inside a JSON string literal.
                Assert.Contains("""Olá, \""cliente\""!""", scripts)
                Assert.Contains("""foto.png"", ""AQID+g=="", ""Veja a foto""", scripts)
            End Sub, Ui.Reply(1, "Oi", "Olá, ""cliente""!"), Ui.Reply(2, "Foto", "Veja a foto", "foto.png"))
    End Sub

    <Fact>
    Sub WithNoSessionUnderTheSelectedTabNothingIsSentAndTheErrorIsPrinted()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                ' Emptying the sessions after Show leaves nothing under the selected tab's
                ' TabIndex, so the panel's lookup fails.
                WhatsAppAccounts.WhatsAppIntances.Clear()
                Ui.SelectRows("Oi")
                Dim output = Ui.Output(Sub() Ui.Raise(My.Forms.FrmFlash.mensagens, "OnDoubleClick"))
                ' The test expects the exception to be printed rather than thrown out of the
                ' double-click handler.
                Assert.Contains("KeyNotFoundException", output)
                Assert.DoesNotContain("Olá", output)
            End Sub, Ui.Reply(1, "Oi", "Olá!"))
    End Sub

    <Fact>
    Sub FakeCallRingsTheSelectedAccountsContact()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                Dim script = Ui.Output(Sub() My.Forms.FrmFlash.Button1.PerformClick())
                Assert.Contains("voice-call", script)
                Assert.Contains("end-call", script)
            End Sub)
    End Sub

    <Fact>
    Sub OpenWhatsAppWebShowsTheBrowserOnTopBesideThePanel()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                My.Forms.FrmFlash.abrir_navegador_.PerformClick()
                Assert.True(My.Forms.FrmBrowser.Visible)
                Assert.True(My.Forms.FrmBrowser.TopMost)
                Assert.True(My.Forms.FrmFlash.TopMost)
                ' Uri adds the trailing slash to the bare host given in the source address.
                Assert.Equal("https://web.whatsapp.com/", My.Forms.FrmBrowser.WebView21.Source.ToString())
            End Sub)
    End Sub

    <Fact>
    Sub ClosingThePanelTakesBothWindowsOffTop()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                Assert.True(My.Forms.FrmAccounts.TopMost)
                My.Forms.FrmFlash.Close()
                Assert.False(My.Forms.FrmAccounts.TopMost)
            End Sub)
    End Sub
End Class
