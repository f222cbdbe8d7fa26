Imports My_Computer.ClipBoard

Public Class MyComputerClipBoardTests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        Clipboard.Clear()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Texto_goes_to_the_clipboard_and_back()
        form.btnColocarTexto.PerformClick()
        Assert.Empty(ClickCaptions(form.btnObterTexto))
        Assert.Equal("Lanvevio .net - Quase tudo para Visual Basic", form.txtTexto.Text)
    End Sub

    <Fact>
    Public Sub Imagem_goes_to_the_clipboard()
        ' Mono's X11 clipboard gives no Bitmap back, so only that the clipboard holds an image is seen.
        form.btnColocarImagem.PerformClick()
        Assert.Empty(ClickCaptions(form.btnObterImagem))
    End Sub

    <Fact>
    Public Sub Audio_goes_to_the_clipboard_and_plays_from_there()
        ' Mono's File.Delete does not map a Windows path, so the file is named as it is stored.
        File.Delete("c:/dados/wav/sax.wav")
        ' While the wave file is missing, putting audio opens exactly one box, captioned Erro;
        ' once the file is written, the same click succeeds.
        Assert.Equal({"Erro"}, ClickCaptions(form.btnColocarAudio))
        WriteWave("c:\dados\wav\sax.wav")
        PlayedReset()
        form.btnColocarAudio.PerformClick()
        Assert.Empty(ClickCaptions(form.btnObterAudio))
        Assert.True(WaitPlayed(1) > 0)
    End Sub

    <Fact>
    Public Sub Arquivos_lists_the_program_folder()
        form.btnColocarArquivos.PerformClick()
        Assert.Empty(ClickCaptions(form.btnObterArquivos))
        Assert.Equal(Directory.GetFiles(Application.StartupPath), form.lbArquivos.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub Dados_brings_the_Pessoa_back()
        form.btnColocarDados.PerformClick()
        form.btnObterDados.PerformClick()
        Assert.Equal("Lanvevio  //  autor@exemplo.example", form.txtDados.Text)
    End Sub

    <Fact>
    Public Sub Obter_buttons_report_an_empty_clipboard()
        For Each button In {form.btnObterTexto, form.btnObterImagem, form.btnObterAudio, form.btnObterArquivos, form.btnObterDados}
            ' On the cleared clipboard, each read must open exactly one message box, whatever its
            ' caption.
            Assert.Single(ClickCaptions(button))
        Next
    End Sub

    <Fact>
    Public Sub Limpar_empties_the_clipboard_and_the_form()
        form.btnColocarTexto.PerformClick()
        Assert.Empty(ClickCaptions(form.btnObterTexto))
        ' An image is set directly so that Limpar has one to clear.
        form.picImagem.Image = form.picMac.Image
        form.btnLimpar.PerformClick()
        Assert.Null(form.picImagem.Image)
        Assert.Equal("", form.txtTexto.Text)
        ' The single box shows that the clipboard was emptied as well as the text box.
        Assert.Single(ClickCaptions(form.btnObterTexto))
    End Sub

    <Fact>
    Public Sub Sair_closes_the_form()
        form.Button4.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
