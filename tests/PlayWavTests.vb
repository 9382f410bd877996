Imports System.IO

Public Class PlayWavTests

    <Fact>
    Sub Un_WAV_se_reproduce()
        Dim wav As String = Path.Combine(Path.GetTempPath(), "veotv_prueba.wav")
        ' The data holds four zero bytes, which are two silent 16-bit samples.
        Dim datos() As Byte = {0, 0, 0, 0}
        Using escritor As New BinaryWriter(File.Create(wav))
            escritor.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
            ' The RIFF size counts the 36 header bytes after this field plus the data: 36 + 4 =
            ' 40.
            escritor.Write(36 + datos.Length)
            escritor.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            escritor.Write(16)
            escritor.Write(CShort(1))
            escritor.Write(CShort(1))
            escritor.Write(8000)
            ' By the WAV format, the byte rate is 8000 samples per second times 2 bytes per mono
            ' sample = 16000, and the block align is 2.
            escritor.Write(16000)
            escritor.Write(CShort(2))
            escritor.Write(CShort(16))
            escritor.Write(Text.Encoding.ASCII.GetBytes("data"))
            escritor.Write(datos.Length)
            escritor.Write(datos)
        End Using
        Assert.True(New Form1().PlayWav(wav))
    End Sub

    <Fact>
    Sub Un_archivo_que_falta_o_que_no_es_WAV_no_se_reproduce()
        Dim texto As String = Path.Combine(Path.GetTempPath(), "veotv_prueba.txt")
        File.WriteAllText(texto, "RIFF pero no es un WAV")
        ' The text file starts with "RIFF" but has no valid WAV structure, and the second path
        ' does not exist; both must give False.
        Assert.False(New Form1().PlayWav(texto))
        Assert.False(New Form1().PlayWav(Path.Combine(Path.GetTempPath(), "veotv_no_existe.wav")))
    End Sub

End Class
