''' <summary>
''' The open WhatsApp Web sessions, under the TabIndex of their tab in FrmAccounts.TabControl1.
''' </summary>
Public Module WhatsAppAccounts
    Public WhatsAppIntances As New Dictionary(Of Integer, WhatsAppIntance)
End Module
