''' <summary>
''' One quick reply as it is kept in data.json. Media is the file's path, empty for a text reply.
''' </summary>
Public Class BDataModel
    Public Property Id As Integer
    Public Property Title As String
    Public Property Message As String
    Public Property Media As String
    Public Property HasAudio As Boolean
End Class
