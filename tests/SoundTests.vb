''' <summary>The alert wave, played through the sound device (stubs/asoundrc writes it to sound.raw).</summary>
Public Class SoundTests

    Public Shared Function MakeWave(ByVal sName As String, ByVal dSeconds As Double) As String
        Dim sPath As String = IO.Path.Combine(Environment.CurrentDirectory, sName)
        Dim iSamples As Integer = CInt(8000 * dSeconds)
        Using oWriter As New IO.BinaryWriter(IO.File.Create(sPath))
            oWriter.Write("RIFF".ToCharArray()) : oWriter.Write(36 + iSamples) : oWriter.Write("WAVEfmt ".ToCharArray())
            oWriter.Write(16) : oWriter.Write(CShort(1)) : oWriter.Write(CShort(1)) : oWriter.Write(8000) : oWriter.Write(8000)
            oWriter.Write(CShort(1)) : oWriter.Write(CShort(8)) : oWriter.Write("data".ToCharArray()) : oWriter.Write(iSamples)
            For i As Integer = 1 To iSamples
                oWriter.Write(CByte(If((i \ 10) Mod 2 = 0, 64, 192)))
            Next
        End Using
        Return sPath
    End Function

    <Fact>
    Public Sub A_wave_plays_to_its_end_through_the_sound_device()
        Dim sRaw As String = IO.Path.Combine(Environment.CurrentDirectory, "sound.raw")
        Dim oWave As New mSound.WaveFile(MakeWave("alert.wav", 2))
        IO.File.Delete(sRaw)
        oWave.OpenFile()
        oWave.Play()
        Assert.True(WaitFor(Function() Not oWave.bPlaying, 10))
        ' The device keeps the last part of the wave until the program ends.
        Assert.True(New IO.FileInfo(sRaw).Length >= 8000)
    End Sub

End Class
