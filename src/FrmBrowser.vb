''' <summary>
''' A form that the tests expect the panel to show, topmost, with WhatsApp Web.
''' </summary>
Public Class FrmBrowser

End Class
