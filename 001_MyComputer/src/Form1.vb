''' <summary>
''' Plays sounds through My.Computer.Audio from a typed file path, the embedded sax resource, or the
''' Windows asterisk system sound, each started by its own button. For the file and resource
''' buttons, the continuous checkbox chooses between background looping and blocking playback. The
''' stop button ends looping playback started by either of those two buttons.
''' </summary>
Public Class Form1

    Private Sub btnExecutarSom_Click(sender As Object, e As EventArgs) Handles btnExecutarSom.Click
        Try
            ' A blank path does nothing and shows no message.
            If Not String.IsNullOrWhiteSpace(txtArquivo.Text) Then

                If (chkExecucaoContinua.Checked) Then

                    ' This loops in the background until btnParar calls Audio.Stop.
                    My.Computer.Audio.Play(txtArquivo.Text, AudioPlayMode.BackgroundLoop)

                Else

                    ' WaitToComplete blocks the UI thread until the sound ends, so the stop button
                    ' cannot respond meanwhile.
                    My.Computer.Audio.Play(txtArquivo.Text,
                                           AudioPlayMode.WaitToComplete)

                End If

            End If
        Catch ex As Exception

            ' Errors from loading or playing the file, such as a missing path, are shown here
            ' instead of being raised.
            MessageBox.Show("Erro :" + ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End Try


    End Sub

    Private Sub btnExecutarSomRecurso_Click(sender As Object, e As EventArgs) Handles btnExecutarSomRecurso.Click
        Try

            ' Unlike the file button, there is no path to check, so the checkbox is read directly.
            If (chkExecucaoContinua.Checked) Then

                My.Computer.Audio.Play(My.Resources.sax,
                                       AudioPlayMode.BackgroundLoop)

            Else

                My.Computer.Audio.Play(My.Resources.sax,
                                       AudioPlayMode.WaitToComplete)

            End If

        Catch ex As Exception

            MessageBox.Show("Erro :" + ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End Try

    End Sub


    Private Sub btnParar_Click(sender As Object, e As EventArgs) Handles btnParar.Click
        ' During blocking playback this click is queued until the sound finishes.
        My.Computer.Audio.Stop()
    End Sub

    Private Sub btnExecutarSomSistema_Click(sender As Object, e As EventArgs) Handles btnExecutarSomSistema.Click

        ' This call ignores the checkbox and is not in a Try block.
        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)

    End Sub
End Class
