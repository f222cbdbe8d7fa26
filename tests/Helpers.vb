<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests of both programs share: the sound stand-in's file, a wave file to play and the
''' message boxes a click opens.
''' </summary>
Friend Module Helpers

    ' stubs/asound.conf writes what is played here, in the working folder.
    Friend Const Played As String = "played.raw"

    ''' <summary>Bytes that reached the sound stand-in since the last PlayedReset.</summary>
    Friend Function PlayedBytes() As Long
        Return If(File.Exists(Played), New FileInfo(Played).Length, 0)
    End Function

    ''' <summary>Removes the stand-in's file, so that a device opened later starts a new one.</summary>
    Friend Sub PlayedReset()
        File.Delete(Played)
    End Sub

    ''' <summary>Waits, pumping the form's messages, until a sound that plays in the background
    ''' has written at least the given number of bytes.</summary>
    Friend Function WaitPlayed(atLeast As Long) As Long
        Dim limit = DateTime.Now.AddSeconds(5)
        While PlayedBytes() < atLeast AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Return PlayedBytes()
    End Function

    ''' <summary>Writes the wave file that 001_MyComputer embeds as sax to the path a job reads.</summary>
    Friend Sub WriteWave(path As String)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        Using wave As New FileStream(path, FileMode.Create)
            Global.My_Computer.My.Resources.sax.CopyTo(wave)
        End Using
    End Sub

    ''' <summary>Clicks the button, closing each message box that opens meanwhile; returns
    ''' their captions.</summary>
    Friend Function ClickCaptions(button As Button) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.Modal Then
                                           captions.Add(box.Text)
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            button.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return captions
    End Function

End Module
