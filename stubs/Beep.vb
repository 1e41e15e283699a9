' Stand-in for Microsoft.VisualBasic's Beep(), an empty method in Mono's Visual Basic run-time: the
' program's unqualified Beep() calls bind to this one, which plays a short tone (a wave made in
' memory) through the sound device without waiting, as the system beep does on Windows. The tone is
' followed by 0.6 s of silence: Mono's SoundPlayer closes the device without playing out the last half
' second it handed over, and the device takes sound in periods of 1000 samples, so with only half a
' second of silence after it the tone would never reach the device.
Module mBeep

    Public Sub Beep()
        Dim iSamples As Integer = 5600 ' 0.1 s of an 800 Hz square wave, then 0.6 s of silence (128), 8000 8-bit samples a second
        Dim oWave As New IO.MemoryStream
        Dim oWriter As New IO.BinaryWriter(oWave)
        oWriter.Write("RIFF".ToCharArray()) : oWriter.Write(36 + iSamples) : oWriter.Write("WAVEfmt ".ToCharArray())
        oWriter.Write(16) : oWriter.Write(CShort(1)) : oWriter.Write(CShort(1)) : oWriter.Write(8000) : oWriter.Write(8000)
        oWriter.Write(CShort(1)) : oWriter.Write(CShort(8)) : oWriter.Write("data".ToCharArray()) : oWriter.Write(iSamples)
        For i As Integer = 1 To iSamples
            oWriter.Write(CByte(If(i > 800, 128, If((i \ 5) Mod 2 = 0, 64, 192))))
        Next
        oWave.Position = 0
        With New System.Media.SoundPlayer(oWave)
            .Play()
        End With
    End Sub

End Module
