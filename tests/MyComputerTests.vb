Imports My_Computer

Public Class MyComputerTests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A loop that a broken stop leaves running would go on filling the stand-in's file.
        Global.My_Computer.My.Computer.Audio.Stop()
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ExecutarSom_plays_the_named_file_once()
        WriteWave("c:\dados\wav\tenorsax.wav")
        PlayedReset()
        ' Bytes are checked without waiting, so this test expects the sound to be written before
        ' the click returns.
        Assert.Empty(ClickCaptions(form.btnExecutarSom))
        Assert.True(PlayedBytes() > 0)
    End Sub

    <Fact>
    Public Sub ExecutarSom_ignores_a_blank_name_and_reports_a_missing_file()
        PlayedReset()
        form.txtArquivo.Text = " "
        Assert.Empty(ClickCaptions(form.btnExecutarSom))
        form.txtArquivo.Text = "c:\dados\wav\nenhum.wav"
        Assert.Equal({"Erro"}, ClickCaptions(form.btnExecutarSom))
        ' Neither the blank name nor the missing file may send any bytes.
        Assert.Equal(0, PlayedBytes())
    End Sub

    <Fact>
    Public Sub SomRecurso_loops_until_Parar()
        PlayedReset()
        form.chkExecucaoContinua.Checked = True
        Assert.Empty(ClickCaptions(form.btnExecutarSomRecurso))
        ' One pass can't write more than the whole sound: more means it plays again.
        Dim wholeSound = Global.My_Computer.My.Resources.sax.Length
        Assert.True(WaitPlayed(wholeSound + 1) > wholeSound)
        form.btnParar.PerformClick()
        ' The first sleep lets writes already under way finish; after that the count must stay the
        ' same for 300 ms.
        Threading.Thread.Sleep(200)
        Dim afterStop = PlayedBytes()
        Threading.Thread.Sleep(300)
        Assert.Equal(afterStop, PlayedBytes())
    End Sub

    <Fact>
    Public Sub ExecutarSomSistema_plays_the_asterisk_sound()
        PlayedReset()
        form.btnExecutarSomSistema.PerformClick()
        Assert.True(WaitPlayed(1) > 0)
    End Sub

End Class
