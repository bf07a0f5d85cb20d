''' <summary>
''' Opens generated WAVEs through OpenForm and checks which controls OpenWave shows. It covers a
''' file with a smpl chunk, a file without one that is then given one, an empty path and a non-PCM
''' file. The appended chunk is checked at its byte offsets and by reopening the file.
''' </summary>
Public Class WaveTests

    <Fact>
    Public Sub FileWithSmplExtendsTheMenu()
        Using f = OpenForm(WriteWave(1000, loopStart:=100, loopEnd:=900))
            Assert.True(f.TableLayoutPanel3.Visible)
            Assert.False(f.Link_smpl.Visible)
            ' LinkLabel2's Tag shows Panel5 alongside opening the file.
            Assert.Equal({f.Panel5}, VisiblePanels(f))
        End Using
    End Sub

    <Fact>
    Public Sub SmplLinkAppendsAStandardLoopOverTheData()
        ' With loopEnd left at -1, WriteWave adds no smpl chunk.
        Dim path = WriteWave(1000)
        Using f = OpenForm(path)
            Assert.False(f.TableLayoutPanel3.Visible)
            Assert.True(f.Link_smpl.Visible)
            ClickLink(f.Link_smpl)
            Assert.True(f.TableLayoutPanel3.Visible)
            Assert.False(f.Link_smpl.Visible)
        End Using
        Dim bytes = IO.File.ReadAllBytes(path)
        ' The file is 2056 bytes long, even, so no pad byte is added before the smpl chunk. The
        ' RIFF size is then patched to the new length minus 8.
        Assert.Equal(bytes.Length - 8, BitConverter.ToInt32(bytes, 4))
        Dim smpl = FindChunk(bytes, "smpl")
        ' The size field sits 4 bytes before the body. The period is at +8, the loop count at +28,
        ' and the loop at +44 and +48, running from 0 to DataSamples − 1 = 999.
        Assert.Equal(60, BitConverter.ToInt32(bytes, smpl - 4))
        Assert.Equal(1000000000 \ 44100, BitConverter.ToInt32(bytes, smpl + 8))
        Assert.Equal(1, BitConverter.ToInt32(bytes, smpl + 28))
        Assert.Equal(0, BitConverter.ToInt32(bytes, smpl + 44))
        Assert.Equal(999, BitConverter.ToInt32(bytes, smpl + 48))
        Using f = OpenForm(path)
            Assert.True(f.TableLayoutPanel3.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyPathAndNonPcmFileAreRefused()
        ' An empty path stops OpenWave at its first check, before any file is opened.
        Using f = OpenForm("")
            Assert.Equal("　WAVEファイルが指定されていません。", f.Label36.Text)
            ' A format tag of 3 fails ReadChunks even though a smpl chunk exists.
            f.TextBox1.Text = WriteWave(1000, formatTag:=3, loopEnd:=999)
            ClickLink(f.LinkLabel2)
            Assert.Equal("　標準WAVE形式（PCM）のファイルではありません。", f.Label38.Text)
            ' OpenWave sets Label40 to "break" first and returns before replacing it.
            Assert.Equal("　break", f.Label40.Text)
            Assert.False(f.TableLayoutPanel3.Visible)
            Assert.False(f.Link_smpl.Visible)
        End Using
    End Sub

End Class
