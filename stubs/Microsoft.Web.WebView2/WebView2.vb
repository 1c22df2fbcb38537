' Stand-in for the browser control of Microsoft.Web.WebView2, which does not run under Mono. It is no
' browser: it shows its address and each script it is asked to run, writes each script to standard
' output, and answers as a page whose script returns no value.
Namespace Microsoft.Web.WebView2.Core
    Public Class CoreWebView2
    End Class
End Namespace

Namespace Microsoft.Web.WebView2.WinForms
    Public Class WebView2
        Inherits Control

        Private ReadOnly page As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}
        Private _source As Uri
        Private coreWebView As Core.CoreWebView2

        Public Sub New()
            Controls.Add(page)
        End Sub

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                _source = value
                page.AppendText(value.ToString() & Environment.NewLine)
            End Set
        End Property

        Public Function EnsureCoreWebView2Async() As Task
            If coreWebView Is Nothing Then coreWebView = New Core.CoreWebView2()
            Return Task.CompletedTask
        End Function

        Public Function ExecuteScriptAsync(script As String) As Task(Of String)
            If coreWebView Is Nothing Then Throw New InvalidOperationException("CoreWebView2 is not initialized.")
            page.AppendText(script & Environment.NewLine)
            Console.WriteLine(script)
            Return Task.FromResult("null")
        End Function
    End Class
End Namespace
