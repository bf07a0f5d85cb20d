''' <summary>
''' Opens a looped WAVE and converts between seconds and samples at 44100 Hz in both directions. It
''' then writes the loop with Button6 and checks the bytes in the file. Reopening the file shows
''' that the written values come back through OpenWave.
''' </summary>
Public Class LoopTests

    <Fact>
    Public Sub LoopPointsConvertWriteAndComeBackOnReopen()
        Dim path = WriteWave(200000, loopStart:=441, loopEnd:=199999)
        Using f = OpenForm(path)
            ClickLink(f.LinkLabel10)
            ' 441 samples at 44100 Hz is 10 ms. TextBox6 is DataSamples minus one: 400000 bytes
            ' over a BlockAlign of 2 gives 200000, minus 1.
            Assert.Equal({"0:00.010", "441", "199999"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox6.Text})
            f.TextBox2.Text = "0:01.500"
            f.Button2.PerformClick()
            ' 1.5 s × 44100 = 66150.
            Assert.Equal("66150", f.TextBox3.Text)
            f.TextBox2.Text = ""
            ' TextBox2 was cleared first, so its text can only come from Button3 converting 66150
            ' samples back.
            f.Button3.PerformClick()
            Assert.Equal("0:01.500", f.TextBox2.Text)
            '時の桁は無い
            f.TextBox4.Text = "70:00.000"
            f.Button4.PerformClick()
            ' 70 minutes is 4200 s, and × 44100 that is 185220000. Minutes are not wrapped into
            ' hours.
            Assert.Equal("185220000", f.TextBox5.Text)
            f.Button6.PerformClick()
        End Using
        Dim bytes = IO.File.ReadAllBytes(path)
        Dim smpl = FindChunk(bytes, "smpl")
        ' FindChunk returns the body position, so the first loop's start and end are 44 and 48
        ' bytes in. This is the place Button6 reaches as SmplPos + 52 from the chunk header.
        Assert.Equal(66150, BitConverter.ToInt32(bytes, smpl + 44))
        Assert.Equal(185220000, BitConverter.ToInt32(bytes, smpl + 48))
        Using f = OpenForm(path)
            ' SamplesToTime turns 185220000 samples into 4200000 ms, shown as 70:00.000.
            Assert.Equal({"0:01.500", "66150", "70:00.000", "185220000"}, {f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text})
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberIsRefused()
        Dim path = WriteWave(1000, loopStart:=1, loopEnd:=999)
        Dim before = IO.File.ReadAllBytes(path)
        Using f = OpenForm(path)
            ClickLink(f.LinkLabel10)
            f.TextBox2.Text = "1:0x.5"
            Assert.True(ClosesMessageBox(AddressOf f.Button2.PerformClick))
            Assert.Equal("1", f.TextBox3.Text)
            f.TextBox5.Text = "-5"
            Assert.True(ClosesMessageBox(AddressOf f.Button5.PerformClick))
            Assert.True(ClosesMessageBox(AddressOf f.Button6.PerformClick))
        End Using
        Assert.Equal(before, IO.File.ReadAllBytes(path))
    End Sub

End Class
