Public Class FrmAccounts
    ''' <summary>
    ''' Gives each account tab its WhatsApp Web session, registered under the tab's TabIndex, the key
    ''' that FrmFlash looks the account up by.
    ''' </summary>
    Private Sub FrmAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each tab As TabPage In TabControl1.TabPages
            Dim session As New WhatsAppIntance()
            tab.Controls.Add(session.Browser)
            WhatsAppAccounts.WhatsAppIntances(tab.TabIndex) = session
        Next
    End Sub
End Class
