''' <summary>
''' Checks the reply store through the panel and AddMensagem: adding text and media replies, editing
''' under an id, deleting selected rows, clearing, listing by category, and a missing data file.
''' Each test seeds data.json through Ui.Run, then reads back both the saved JSON with Ui.Stored and
''' the listed titles with Ui.Listed, so the file and the ListView are checked together.
''' </summary>
Public Class ReplyStoreTests
    <Fact>
    Sub AddingSavesTextAndMediaRepliesAndRelists()
        Ui.Run(
            Sub()
                Dim panel = My.Forms.FrmFlash
                panel.Show()
                panel.IconButton7.PerformClick()
                panel.nova_mensagem.PerformClick()
                With My.Forms.AddMensagem
                    .assunto.Text = "Boas-vindas"
                    .active_message.Checked = True
                    ' Checking active_message must enable the message box before any text can be
                    ' typed into it.
                    Assert.True(.mensagem.Enabled)
                    .mensagem.Text = "Olá!"
                    .adicionar.PerformClick()
                End With
                panel.IconButton7.PerformClick()
                panel.nova_mensagem.PerformClick()
                With My.Forms.AddMensagem
                    .assunto.Text = "Catálogo"
                    ' A media reply leaves the message empty, and the test expects it stored as an
                    ' empty string.
                    .midia.Text = "catalogo.ogg"
                    .audio.Checked = True
                    .adicionar.PerformClick()
                End With
                ' AddNewData appends to the end of the list, so the stored order is the order of
                ' adding.
                Dim text = Ui.Stored()(0), media = Ui.Stored()(1)
                Assert.Equal({"Boas-vindas", "Olá!", ""}, {text.Title, text.Message, text.Media})
                Assert.Equal({"Catálogo", "", "catalogo.ogg"}, {media.Title, media.Message, media.Media})
                Assert.True(media.HasAudio)
                ' The list shows both replies, so the panel relists after each add.
                Assert.Equal({"Boas-vindas", "Catálogo"}, Ui.Listed())
            End Sub)
    End Sub

    <Fact>
    Sub EditingReplacesTheRecordUnderItsId()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                Ui.SelectRows("Oi")
                ' Clicking Label4 opens AddMensagem filled in from the selected row.
                Ui.Raise(My.Forms.FrmFlash.Label4, "OnClick")
                With My.Forms.AddMensagem
                    Assert.Equal("Olá!", .mensagem.Text)
                    .mensagem.Text = "Olá, tudo bem?"
                    .adicionar.PerformClick()
                End With
                Dim edited = Ui.Stored().Single(Function(reply) reply.Id = 7)
                Assert.Equal({"Oi", "Olá, tudo bem?"}, {edited.Title, edited.Message})
                ' Two records still, with id 7 holding the new text, show that the edit replaced
                ' the record instead of adding one.
                Assert.Equal(2, Ui.Stored().Count)
            End Sub, Ui.Reply(7, "Oi", "Olá!"), Ui.Reply(8, "Tchau", "Até logo"))
    End Sub

    <Fact>
    Sub DeletingRemovesTheSelectedRows()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                Ui.SelectRows("Oi", "Tchau")
                ' Label2 deletes every selected row, not just the first.
                Ui.Raise(My.Forms.FrmFlash.Label2, "OnClick")
                Assert.Equal({"Preço"}, Ui.Stored().Select(Function(reply) reply.Title))
                Assert.Equal({"Preço"}, Ui.Listed())
            End Sub, Ui.Reply(1, "Oi", "Olá!"), Ui.Reply(2, "Preço", "R$ 10"), Ui.Reply(3, "Tchau", "Até logo"))
    End Sub

    <Fact>
    Sub ClearingEmptiesTheStoreAndTheList()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                ' ClearData saves an empty list, so data.json still exists for Ui.Stored to read.
                Ui.Raise(My.Forms.FrmFlash.Label3, "OnClick")
                Assert.Empty(Ui.Stored())
                Assert.Empty(Ui.Listed())
            End Sub, Ui.Reply(1, "Oi", "Olá!"), Ui.Reply(2, "Preço", "R$ 10"))
    End Sub

    <Fact>
    Sub EachCategoryButtonListsItsReplies()
        Ui.Run(
            Sub()
                Dim panel = My.Forms.FrmFlash
                panel.Show()
                Dim listed = Function(button As Button) As String()
                                 button.PerformClick()
                                 Return Ui.Listed()
                             End Function
                Assert.Equal({"texto"}, listed(panel.IconButton2))
                ' InCategory lowercases the extension, so a.JPG counts as an image.
                Assert.Equal({"foto", "gif"}, listed(panel.IconButton3))
                Assert.Equal({"video"}, listed(panel.IconButton4))
                ' e.mp3 matches no extension; only its HasAudio flag puts it under audio.
                Assert.Equal({"audio", "gravado"}, listed(panel.IconButton5))
                Assert.Equal({"pdf", "planilha"}, listed(panel.IconButton6))
                ' IconButton1 lists all eight replies, one from every category.
                Assert.Equal(8, listed(panel.IconButton1).Length)
            End Sub, Ui.Reply(1, "texto", "Olá!"), Ui.Reply(2, "foto", "", "/m/a.JPG"), Ui.Reply(3, "gif", "", "/m/b.gif"),
                Ui.Reply(4, "video", "", "/m/c.mp4"), Ui.Reply(5, "audio", "", "/m/d.ogg"),
                Ui.Reply(6, "gravado", "", "/m/e.mp3", hasAudio:=True), Ui.Reply(7, "pdf", "", "/m/f.pdf"), Ui.Reply(8, "planilha", "", "/m/g.xls"))
    End Sub

    <Fact>
    Sub AMissingFileIsAnEmptyStoreAndAnUnknownIdDeletesNothing()
        Ui.Run(
            Sub()
                My.Forms.FrmFlash.Show()
                ' With no replies given, Ui.Run writes no data.json, and Load treats the missing
                ' file as an empty list.
                Assert.Empty(Ui.Listed())
                BData.AddNewData(Ui.Reply(1, "Oi", "Olá!"))
                ' Id 99 matches nothing, so RemoveAll leaves the list unchanged before it is saved
                ' back.
                BData.DeleteData(99)
                Assert.Equal({"Oi"}, Ui.Stored().Select(Function(reply) reply.Title))
            End Sub)
    End Sub
End Class
