Imports System.IO
Imports Newtonsoft.Json

''' <summary>
''' The reply store: a JSON list of BDataModel in the file named by the constructor, relative to the
''' working folder. A missing file is an empty store.
''' </summary>
Public Class BData
    Private Shared dataFile As String

    Public Sub New(dataFile As String)
        BData.dataFile = dataFile
    End Sub

    Private Shared Function Load() As List(Of BDataModel)
        If Not File.Exists(dataFile) Then Return New List(Of BDataModel)
        Return JsonConvert.DeserializeObject(Of List(Of BDataModel))(File.ReadAllText(dataFile))
    End Function

    Private Shared Sub Save(data As List(Of BDataModel))
        File.WriteAllText(dataFile, JsonConvert.SerializeObject(data, Formatting.Indented))
    End Sub

    ''' <summary>
    ''' Refills FrmFlash.mensagens with the replies of a category: Assunto, Mensagem, Midia, and the
    ''' id in the Tag. The empty key, or any other, lists them all.
    ''' </summary>
    Public Shared Sub ListDataByCategory(category As String)
        FrmFlash.mensagens.Items.Clear()
        For Each reply In Load().Where(Function(d) InCategory(d, category))
            Dim item = FrmFlash.mensagens.Items.Add(reply.Title)
            item.SubItems.Add(reply.Message)
            item.SubItems.Add(reply.Media)
            item.Tag = reply.Id
        Next
    End Sub

    ''' <summary>
    ''' The categories follow the media's extension, as AddMensagem's file filter groups them; a
    ''' reply marked as audio is listed under audio whatever its file.
    ''' </summary>
    Private Shared Function InCategory(data As BDataModel, category As String) As Boolean
        Dim extension = LCase(Path.GetExtension(data.Media))
        Select Case category
            Case "texto"
                Return data.Media = ""
            Case "image"
                Return {".jpeg", ".jpg", ".png", ".gif"}.Contains(extension)
            Case "video"
                Return extension = ".mp4"
            Case "audio"
                Return extension = ".ogg" OrElse data.HasAudio
            Case "documentos"
                Return {".pdf", ".doc", ".xls"}.Contains(extension)
            Case Else
                Return True
        End Select
    End Function

    Public Shared Sub AddNewData(data As BDataModel)
        Dim all = Load()
        all.Add(data)
        Save(all)
    End Sub

    Public Shared Function HasId(id As Integer) As Boolean
        Return Load().Any(Function(d) d.Id = id)
    End Function

    Public Shared Sub DeleteData(id As Integer)
        Dim all = Load()
        all.RemoveAll(Function(d) d.Id = id)
        Save(all)
    End Sub

    Public Shared Sub ClearData()
        Save(New List(Of BDataModel))
    End Sub
End Class
