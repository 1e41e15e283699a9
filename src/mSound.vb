Module mSound

    ''' <summary>
    ''' Plays one wave file through System.Media.SoundPlayer. bPlaying stays True until the wave
    ''' has played to its end or StopPlay is called.
    ''' </summary>
    Public Class WaveFile

        Public Filename As String
        Public bPlaying As Boolean
        Private m_Player As System.Media.SoundPlayer

        Public Sub New(ByVal sFilename As String)
            Filename = sFilename
        End Sub

        Public Sub OpenFile()
            m_Player = New System.Media.SoundPlayer(Filename)
        End Sub

        Public Sub Play()
            Dim oThread As New System.Threading.Thread(AddressOf PlayToEnd)
            bPlaying = True
            oThread.IsBackground = True
            oThread.Start(m_Player)
        End Sub

        Private Sub PlayToEnd(ByVal oPlayer As Object)
            Try
                oPlayer.PlaySync()
            Catch
            End Try
            If oPlayer Is m_Player Then bPlaying = False
        End Sub

        Public Sub StopPlay()
            If Not m_Player Is Nothing Then m_Player.Stop()
            bPlaying = False
        End Sub

    End Class

End Module
