Imports System.IO
Public Class Form1

    Private Sub btnObterTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObterTexto.Click
        Try
            'Verifica se existe texto no Clipboard.
            If My.Computer.Clipboard.ContainsText Then
                txtTexto.Text = My.Computer.Clipboard.GetText()
            Else
                MessageBox.Show("Não existe Texto na área de transferência.")
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnObterImagem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObterImagem.Click
        Try
            'Verifica se existe imagem no Clipboard
            If My.Computer.Clipboard.ContainsImage Then
                ' Chama o método GetDataObject e exibe o conteúdo se
                ' ela for uma imagem bitmap
                If My.Computer.Clipboard.GetDataObject().GetDataPresent(DataFormats.Bitmap) Then
                    ' When ContainsImage is true but no Bitmap format is present, the picture box
                    ' stays unchanged and no message is shown.
                    picImagem.Image = CType(My.Computer.Clipboard.GetDataObject().GetData(DataFormats.Bitmap), Bitmap)
                End If

            Else
                MessageBox.Show("Não existe imagem na área de transferência.")
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            'Limpa a área de transferência
            My.Computer.Clipboard.Clear()
            ' The shown image and text are reset too, so the form does not show data the clipboard
            ' no longer holds.
            picImagem.Image = Nothing
            txtTexto.Text = ""
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnObterAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObterAudio.Click
        Dim audio As Stream = Nothing

        Try

            'Obtém o áudio do Clipboard
            'Nota: Certifique-se de que a área de transferência contenha um BufferedStream

            'Verifica se a área de tranferência contém o áudio
            If My.Computer.Clipboard.ContainsAudio Then

                audio = My.Computer.Clipboard.GetAudioStream()
                ' Background mode returns at once, so the handler does not wait for the sound to
                ' finish.
                My.Computer.Audio.Play(audio, AudioPlayMode.Background)

            Else
                MessageBox.Show("Não existe áudio na área de transferência.")
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnObterArquivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObterArquivos.Click
        'Obtém arquivos do ClipBoard

        ' Verifica se os dados são os nomes dos arquivos
        If My.Computer.Clipboard.ContainsFileDropList Then
            ' Obtém os nomes dos arquivos
            Dim nomes() As String = CType(My.Computer.Clipboard.GetData(DataFormats.FileDrop), String())
            ' Exibe os nomes no listbox.
            lbArquivos.DataSource = nomes
        Else
            ' Nenhum arquivo foi encontrado
            MessageBox.Show("Não existe arquivos na área de transferência.")

        End If
    End Sub

    Private Sub btnObterDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnObterDados.Click

        ' If the clipboard is empty, the Pessoa format is absent or the cast fails, obj stays
        ' Nothing and a message is shown, as the other buttons do.
        Try
            ' Declara um objeto para manter os dados
            Dim obj As Pessoa = Nothing

            ' Chama o método GetDataObject para obter uma interface de 
            ' objeto de dados do Clipboard
            Dim iData As System.Windows.Forms.IDataObject = _
            My.Computer.Clipboard.GetDataObject()

            ' Verifica o tipo de objeto utilizado para trabalhar
            ' com os dados (seu tipo de formato)
            Dim format As String = GetType(Pessoa).FullName

            ' Chama o método GetDataPresent para determinar
            ' se o formato necessário está no objeto de dados
            If (iData IsNot Nothing AndAlso iData.GetDataPresent(format)) Then

                ' Se for, converte o objeto.
                obj = TryCast(iData.GetData(format), Pessoa)

            End If
            ' Neste ponto, o objeto obj conterá os dados do ClipBoard

            If obj Is Nothing Then
                MessageBox.Show("Não existem dados na área de transferência.")
            Else
                txtDados.Text = obj.Nome & "  //  " & obj.Email
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnColocarTexto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColocarTexto.Click
        '#### Coloca dados no ClipBoard ####
        ' Vamos Colocar Texto no ClipBoard

        Try
            My.Computer.Clipboard.SetText("Lanvevio .net - Quase tudo para Visual Basic")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnColocarImagem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColocarImagem.Click
        '## Colocando a imagem no ClipBoard
        Try
            ' picMac is hidden on the form and serves only as the source of the image copied here.
            My.Computer.Clipboard.SetImage(picMac.Image)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnColocarDados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColocarDados.Click
        Try
            ' Coloca os dados no ClipBoard
            Dim obj As New Pessoa("Lanvevio", "autor@exemplo.example")

            obj.CopiaParaClipBoard()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' If the wave file cannot be read, the error is shown and SetAudio is not reached, so the
    ''' clipboard keeps its previous content.
    ''' </summary>
    Private Sub btnColocarAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColocarAudio.Click
        Try
            'Coloca audio no ClipBoard

            ' Recupera os dados de áudio
            Dim audio As Byte() = My.Computer.FileSystem.ReadAllBytes("c:\dados\wav\sax.wav")
            ' Coloca os dados no ClipBoard
            My.Computer.Clipboard.SetAudio(audio)

        Catch ex As Exception

            MessageBox.Show("Erro :" + ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End Try

    End Sub


    Private Sub btnColocarArquivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColocarArquivos.Click

        ' FileDrop data must be a String array, so the ArrayList is converted with
        ' ToArray(GetType(String)); autoConvert False stores it only under FileDrop.
        Try
            ' Cria o objeto de dados
            Dim dObject As New DataObject()
            ' Cria um ArrayList para armazenar o nome do arquivo
            Dim arquivo As New ArrayList()
            ' Adiciona o path do arquivo à ArrayList
            arquivo.Add("C:\dados\mensagem.txt")
            arquivo.Add("C:\dados\teste.txt")
            ' Adiciona os nomes dos arquivos no objeto dataobject
            dObject.SetData(DataFormats.FileDrop, False, arquivo.ToArray(GetType(System.String)))

            ' Define qual dataObject será usado como formato
            My.Computer.Clipboard.SetDataObject(dObject)

            ' Coloca uma lista genérica de nomes de arquivos em uma área de transferência
            Dim lista As New List(Of String)()

            ' GetFiles returns only files directly in the startup folder, with full paths and no
            ' subfolders; an empty folder gives an empty list.
            For Each arquivo1 As String In Directory.GetFiles(Application.StartupPath())
                lista.Add(arquivo1)
            Next

            ' Clear discards the data object set above, so the clipboard ends up holding only the
            ' file list from the startup folder.
            My.Computer.Clipboard.Clear()
            'Coloca os nomes na área de transferência
            My.Computer.Clipboard.SetData(DataFormats.FileDrop, lista.ToArray)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
