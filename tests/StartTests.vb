''' <summary>
''' Checks startup: the panel lists the stored replies and opens FrmAccounts, whose selected tab
''' holds the browser of the session registered under its TabIndex.
''' </summary>
Public Class StartTests
    <Fact>
    Sub LoadListsTheRepliesAndOpensTheAccountWindowWithItsSession()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                Assert.Equal({"Oi"}, Ui.Listed())
                Assert.True(My.Forms.FrmAccounts.Visible)
                Dim tab = My.Forms.FrmAccounts.TabControl1.SelectedTab
                Assert.Same(tab, WhatsAppAccounts.WhatsAppIntances(tab.TabIndex).Browser.Parent)
            End Sub, Ui.Reply(1, "Oi", "Olá!"))
    End Sub
End Class
