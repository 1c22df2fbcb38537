Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Newtonsoft.Json

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test as the program runs: the default forms (My.Forms) are kept per thread, so each
''' test gets a thread of its own, and its own working folder for data.json.
''' </summary>
Module Ui
    Sub Run(test As Action, ParamArray replies As BDataModel())
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
                If replies.Length > 0 Then File.WriteAllText("data.json", JsonConvert.SerializeObject(replies))
                Try
                    test()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Function Reply(id As Integer, title As String, message As String, Optional media As String = "", Optional hasAudio As Boolean = False) As BDataModel
        Return New BDataModel With {.Id = id, .Title = title, .Message = message, .Media = media, .HasAudio = hasAudio}
    End Function

    Function Stored() As List(Of BDataModel)
        Return JsonConvert.DeserializeObject(Of List(Of BDataModel))(File.ReadAllText("data.json"))
    End Function

    Function Listed() As String()
        Return My.Forms.FrmFlash.mensagens.Items.Cast(Of ListViewItem).Select(Function(item) item.Text).ToArray()
    End Function

    ''' <summary>Raises a control's event as the user's click or double-click does.</summary>
    Sub Raise(control As Control, handler As String)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Sub SelectRows(ParamArray titles As String())
        For Each item As ListViewItem In My.Forms.FrmFlash.mensagens.Items
            item.Selected = titles.Contains(item.Text)
        Next
    End Sub

    ''' <summary>What the action writes to standard output, where the browser shows its scripts.</summary>
    Function Output(action As Action) As String
        Dim console As New StringWriter()
        Dim standard = System.Console.Out
        System.Console.SetOut(console)
        Try
            action()
        Finally
            System.Console.SetOut(standard)
        End Try
        Return console.ToString()
    End Function
End Module
