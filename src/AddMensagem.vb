Public Class AddMensagem


    Public aviso As String = "Resposta Adicionada"
    Public editar As Boolean = False
    Public id_message As Integer
    Dim Bdados As BData = New BData("data.json")

    ''' <summary>
    ''' midia takes the chosen file only when the dialog is confirmed, so Cancel keeps the media
    ''' already chosen.
    ''' </summary>
    Private Sub abrirmidia_Click(sender As Object, e As EventArgs) Handles abrirmidia.Click
        Using dlg As New OpenFileDialog
            dlg.InitialDirectory = "Downloads"
            dlg.Title = "Selecionar Mídia"
            dlg.Filter = "Imagens|*.jpeg;*.jpg;*.png;*.gif;|Vídeos|*.mp4|Áudios|*.ogg|Documentos|*.pdf;*.doc;*.xls"
            If dlg.ShowDialog() = DialogResult.OK Then midia.Text = dlg.FileName
        End Using
    End Sub

    Private Sub active_message_CheckedChanged(sender As Object, e As EventArgs) Handles active_message.CheckedChanged
        ' The message box stays editable only while this box is ticked.
        Select Case active_message.Checked
            Case True
                mensagem.Enabled = True
            Case False
                mensagem.Enabled = False

        End Select
    End Sub

    Private Sub AddMensagem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True

    End Sub

    Private Async Sub adicionar_Click(sender As Object, e As EventArgs) Handles adicionar.Click

        ' Message takes mensagem's text only when active_message is ticked; otherwise the reply
        ' has no text.
        Dim data = New BDataModel()
        data.Title = assunto.Text
        data.Message = If(active_message.Checked, mensagem.Text, "")
        data.Media = midia.Text
        data.HasAudio = audio.Checked
        ' When editar is set, the record under id_message is replaced by the edited one.
        If (editar) Then
            data.Id = id_message
            BData.DeleteData(id_message)
            BData.AddNewData(data)

        Else
            Dim random As New Random
            ' Next(10000) gives 0 to 9999; an id already in the store is drawn again.
            Do
                data.Id = random.Next(10000)
            Loop While BData.HasId(data.Id)

            BData.AddNewData(data)


        End If

        ' The list is emptied before the reload so entries are not listed twice.
        FrmFlash.mensagens.Items.Clear()
        BData.ListDataByCategory("")

        Me.Close()

    End Sub

End Class
