Imports System.IO
Imports Microsoft.Web.WebView2.WinForms
Imports Newtonsoft.Json

''' <summary>
''' One WhatsApp Web session. Its browser is shown in its account's tab of FrmAccounts, and each
''' action runs a script on the chat that is open there. The values are handed to the scripts as
''' JSON literals.
''' </summary>
Public Class WhatsAppIntance
    Public ReadOnly Browser As New WebView2 With {.Dock = DockStyle.Fill, .Source = New Uri("https://web.whatsapp.com")}

    Private Async Function RunScript(script As String) As Task
        Await Browser.EnsureCoreWebView2Async()
        Await Browser.ExecuteScriptAsync(script)
    End Function

    ''' <summary>
    ''' Types the text into the chat's message box and sends it. The last two arguments are not used.
    ''' </summary>
    Public Function SendMessage3(text As String, notUsed As Boolean, alsoNotUsed As String) As Task
        Return RunScript("(function (text) {" &
            " var box = document.querySelector('footer div[contenteditable=""true""]'); box.focus();" &
            " document.execCommand('insertText', false, text);" &
            " setTimeout(function () { document.querySelector('footer span[data-icon=""send""]').click(); }, 300);" &
            " })(" & JsonConvert.SerializeObject(text) & ");")
    End Function

    ''' <summary>
    ''' Pastes the file into the chat, which opens the media preview, then types the caption there
    ''' and sends it. The last argument is not used.
    ''' </summary>
    Public Function SendFile2(media As String, caption As String, notUsed As Boolean) As Task
        Dim bytes = Convert.ToBase64String(File.ReadAllBytes(media))
        Return RunScript("(function (name, base64, caption) {" &
            " var bytes = Uint8Array.from(atob(base64), function (c) { return c.charCodeAt(0); });" &
            " var files = new DataTransfer(); files.items.add(new File([bytes], name));" &
            " var box = document.querySelector('footer div[contenteditable=""true""]'); box.focus();" &
            " box.dispatchEvent(new ClipboardEvent('paste', { clipboardData: files, bubbles: true }));" &
            " setTimeout(function () { document.execCommand('insertText', false, caption);" &
            " document.querySelector('span[data-icon=""send""]').click(); }, 1500);" &
            " })(" & JsonConvert.SerializeObject(Path.GetFileName(media)) & ", """ & bytes & """, " &
            JsonConvert.SerializeObject(caption) & ");")
    End Function

    ''' <summary>
    ''' Rings the chat's contact with the voice-call button and hangs up five seconds later.
    ''' </summary>
    Public Function CallFake2() As Task
        Return RunScript("(function () {" &
            " document.querySelector('header span[data-icon=""voice-call""]').parentElement.click();" &
            " setTimeout(function () { document.querySelector('span[data-icon=""end-call""]').parentElement.click(); }, 5000);" &
            " })();")
    End Function
End Class
