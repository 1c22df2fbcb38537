Imports System.IO
Imports System.Reflection
Imports FontAwesome.Sharp
Imports Microsoft.Web.WebView2.Core
Imports System.Windows.Forms

Public Class FrmFlash
    Public linha As String = 0
    ''' <summary>
    ''' Toggles Panel3, which holds this same button, and then opens AddMensagem. Unlike the Label4
    ''' path, it does not set editar or id_message.
    ''' </summary>
    Private Sub nova_mensagem_Click(sender As Object, e As EventArgs) Handles nova_mensagem.Click
        Select Case Panel3.Visible
            Case False
                Panel3.Visible = True
            Case True
                Panel3.Visible = False
        End Select

        AddMensagem.Show()
    End Sub

    Private Sub enviar_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mensagens_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub editar_Click(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try

    End Sub

    Private Sub parar_Tick(sender As Object, e As EventArgs) Handles parar.Tick

    End Sub
    Dim navegador As Boolean = False

    Private Sub verificar_Tick(sender As Object, e As EventArgs) Handles verificar.Tick

    End Sub

    Private Sub btn_licenca_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Btn_configAudio_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub btn_tuto_Click(sender As Object, e As EventArgs)

    End Sub

    Public path As String
    Private Sub btn_sair_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub enviar_midia_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Loads the first selected row into AddMensagem for editing. Exit For stops after one row, so
    ''' with several rows selected only the first is edited. Nothing happens when no row is
    ''' selected.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

        For Each mensagem As ListViewItem In mensagens.SelectedItems
            AddMensagem.Show()
            ' The row's Tag holds the record id set when the list was filled, and AddMensagem uses
            ' it to update that record.
            AddMensagem.id_message = mensagem.Tag
            AddMensagem.editar = True
            AddMensagem.assunto.Text = mensagem.Text
            AddMensagem.mensagem.Text = mensagem.SubItems(1).Text
            ' active_message is only ever checked here, never cleared, so a row with an empty
            ' message leaves the checkbox as it already was.
            If mensagem.SubItems(1).Text <> "" Then
                AddMensagem.active_message.Checked = True
            End If
            AddMensagem.midia.Text = mensagem.SubItems(2).Text
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' Each category button passes a fixed key to BData.ListDataByCategory to refill the list. This
    ''' one passes the empty key, the same key used after load, clear and delete.
    ''' </summary>
    Private Sub IconButton1_Click(sender As Object, e As EventArgs) Handles IconButton1.Click
        BData.ListDataByCategory("")
    End Sub

    Private Sub IconButton2_Click(sender As Object, e As EventArgs) Handles IconButton2.Click
        BData.ListDataByCategory("texto")
    End Sub

    Private Sub IconButton3_Click(sender As Object, e As EventArgs) Handles IconButton3.Click
        BData.ListDataByCategory("image")
    End Sub

    Private Sub IconButton4_Click(sender As Object, e As EventArgs) Handles IconButton4.Click
        BData.ListDataByCategory("video")
    End Sub

    Private Sub IconButton5_Click(sender As Object, e As EventArgs) Handles IconButton5.Click
        BData.ListDataByCategory("audio")
    End Sub

    Private Sub IconButton6_Click(sender As Object, e As EventArgs) Handles IconButton6.Click
        BData.ListDataByCategory("documentos")
    End Sub

    Private enviando As Boolean = False
    Dim Bdados As New BData("data.json")

    Private Sub mensagens_SelectedIndexChanged(sender As Object, e As EventArgs) Handles mensagens.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Drops TopMost on both this form and FrmAccounts so that neither stays above other windows
    ''' once the panel goes. FormClosed repeats this step.
    ''' </summary>
    Private Sub FrmFlash_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FrmAccounts.TopMost = False

        TopMost = False

    End Sub

    Private Sub FrmFlash_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        FrmAccounts.TopMost = False

        TopMost = False

    End Sub

    ''' <summary>
    ''' Looks up the account by the TabIndex of FrmAccounts' selected tab, not by its position, so
    ''' WhatsAppIntances must be indexed the same way. Any failure, such as no selected tab, is
    ''' caught and nothing is shown.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            Console.WriteLine(WhatsAppAccounts.WhatsAppIntances(FrmAccounts.TabControl1.SelectedTab.TabIndex))
            Dim we As WhatsAppIntance

            we = WhatsAppAccounts.WhatsAppIntances(FrmAccounts.TabControl1.SelectedTab.TabIndex)

            we.CallFake2()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Flips Panel3 the same way as nova_mensagem_Click, but does not open AddMensagem.
    ''' </summary>
    Private Sub IconButton7_Click(sender As Object, e As EventArgs) Handles IconButton7.Click
        Select Case Panel3.Visible
            Case False
                Panel3.Visible = True
            Case True
                Panel3.Visible = False
        End Select
    End Sub

    Private Sub IconButton8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub IconButton9_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Restores FrmBrowser and pins it and this form on top, so the reply panel stays visible
    ''' beside the browser.
    ''' </summary>
    Private Sub abrir_navegador__Click(sender As Object, e As EventArgs) Handles abrir_navegador_.Click

        FrmBrowser.Show()
        FrmBrowser.Activate()
        FrmBrowser.WindowState = FormWindowState.Normal
        FrmBrowser.TopMost = True
        TopMost = True

    End Sub

    Private Async Sub excluir_Click(sender As Object, e As EventArgs)
        Try

            BData.DeleteData(linha)


        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub limpar1_Click(sender As Object, e As EventArgs)
        BData.ClearData()
    End Sub

    Private Async Sub FrmFlash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the icon associated with the running executable and replaces the one the designer
        ' loaded.
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Assembly.GetExecutingAssembly().Location)
        mensagens.Items.Clear()
        BData.ListDataByCategory("")
        ' The accounts window is opened with the panel because sending and calling read
        ' FrmAccounts.TabControl1 to pick the account.
        FrmAccounts.Show()
        FrmAccounts.Activate()
        FrmAccounts.WindowState = FormWindowState.Normal
        FrmAccounts.TopMost = True
        Me.TopMost = True
    End Sub

    Private Async Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        ' Relists right after clearing so the ListView matches the emptied store.
        BData.ClearData()
        BData.ListDataByCategory("")
    End Sub

    Private enviando1 As Boolean = False


    ''' <summary>
    ''' Deletes every selected row by its Tag id, then relists once after the loop. The view returns
    ''' to the empty-key listing whatever category was showing.
    ''' </summary>
    Private Async Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        For Each mensagem As ListViewItem In mensagens.SelectedItems
            BData.DeleteData(mensagem.Tag)
        Next
        BData.ListDataByCategory("")
    End Sub

    ''' <summary>
    ''' Sends every selected row to the account of the selected FrmAccounts tab, using the same
    ''' TabIndex lookup as Button1_Click_1.
    ''' </summary>
    Private Async Sub mensagens_DoubleClick(sender As Object, e As EventArgs) Handles mensagens.DoubleClick


        Console.WriteLine(WhatsAppAccounts.WhatsAppIntances.Count)

        Try

            Console.WriteLine(WhatsAppAccounts.WhatsAppIntances(FrmAccounts.TabControl1.SelectedTab.TabIndex))
            Dim we As WhatsAppIntance

            we = WhatsAppAccounts.WhatsAppIntances(FrmAccounts.TabControl1.SelectedTab.TabIndex)

            ' DoEvents lets the form process pending messages between sends, keeping the window
            ' responsive while the loop runs.
            Application.DoEvents()

            For Each mensagem As ListViewItem In mensagens.SelectedItems

                ' A non-empty Midia column means a file send with the message text alongside. For
                ' example, Midia "C:\a.jpg" and message "Olá" call SendFile2("C:\a.jpg", "Olá",
                ' False). Otherwise only the text goes through SendMessage3.
                If mensagem.SubItems(2).Text <> "" Then
                    we.SendFile2(mensagem.SubItems(2).Text, mensagem.SubItems(1).Text, False)
                    Application.DoEvents()
                Else
                    we.SendMessage3(mensagem.SubItems(1).Text, False, "")
                    Application.DoEvents()
                End If

            Next

        Catch ex As Exception
            ' Errors, including a missing account, go only to the console and stop the remaining
            ' sends.
            Console.WriteLine(ex.ToString)
        End Try

    End Sub


End Class
