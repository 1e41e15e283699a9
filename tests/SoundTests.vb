''' <summary>The alert wave, played through the sound device (stubs/asoundrc writes it to sound.raw).</summary>
Public Class SoundTests

    ''' <summary>The file that the sound device (stubs/asoundrc) writes what it plays to.</summary>
    Public Shared ReadOnly sRaw As String = IO.Path.Combine(Environment.CurrentDirectory, "sound.raw")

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

    ''' <summary>
    ''' True when the sound device writes its file (sound.raw) again within the given seconds,
    ''' a second after the call: a sound is still being played.
    ''' </summary>
    Public Shared Function PlaysAgain(ByVal iSeconds As Integer) As Boolean
        Dim fWritten As Func(Of String) = Function() If(IO.File.Exists(sRaw), IO.File.GetLastWriteTimeUtc(sRaw).Ticks & "/" & New IO.FileInfo(sRaw).Length, "")
        WaitFor(Function() False, 1)
        Dim sBefore As String = fWritten()
        Return WaitFor(Function() fWritten() <> sBefore, iSeconds)
    End Function

    ''' <summary>
    ''' True when, within the given seconds, the sound device writes a new file (sound.raw) that holds
    ''' sound: bytes other than the silence value 128.
    ''' </summary>
    Public Shared Function PlaysTone(ByVal iSeconds As Integer) As Boolean
        IO.File.Delete(sRaw)
        Return WaitFor(Function()
                           If Not IO.File.Exists(sRaw) Then Return False
                           Using oRaw As New IO.FileStream(sRaw, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite Or IO.FileShare.Delete)
                               Dim oBytes As New IO.MemoryStream
                               oRaw.CopyTo(oBytes)
                               Return oBytes.ToArray().Any(Function(b) b <> 128)
                           End Using
                       End Function, iSeconds)
    End Function

    <Fact>
    Public Sub A_looped_wave_plays_again_until_Stop()
        Startup.Started()
        Dim bReminder As Boolean = gb_SoundReminder
        gb_SoundReminder = False
        Using oForm As New frmSounds
            oForm.Show()
            oForm.lstSound.SelectedItem = "!New Sound!"
            oForm.txtFile.Text = MakeWave("loop.wav", 2)
            oForm.chkLoop.Checked = True
            oForm.cmdPlay.PerformClick()
            Assert.True(PlaysAgain(3))
            Assert.True(PlaysAgain(3))
            oForm.cmdStop.PerformClick()
            Assert.True(oForm.cmdPlay.Enabled)
            Assert.False(PlaysAgain(2))
            oForm.Close()
        End Using
        gb_SoundReminder = bReminder
    End Sub

    <Fact>
    Public Sub A_wave_plays_to_its_end_through_the_sound_device()
        Dim oWave As New mSound.WaveFile(MakeWave("alert.wav", 2))
        IO.File.Delete(sRaw)
        oWave.OpenFile()
        oWave.Play()
        Assert.True(WaitFor(Function() Not oWave.bPlaying, 10))
        ' The device keeps the last part of the wave until the program ends.
        Assert.True(New IO.FileInfo(sRaw).Length >= 8000)
    End Sub

End Class
