''' <summary>
''' Each test starts a stub program through the form's launch links, then reads back the one line
''' that stub appends to the log beside it. Tests that need the sys40 layout build it next to the
''' runner: the WavLinker folder with BGM and BGM.HED, and copies of the WavLinker and System40
''' stubs. Dispose removes these after every test, so the refusal test starts without a WavLinker
''' folder. SEPath is pointed at the SoundEngine stub beforehand, so launching SoundEngine never
''' opens the dialog that asks for its path.
''' </summary>
Public Class LaunchTests
    Implements IDisposable

    'テストではApplication.StartupPathはこのフォルダ（ランナーの隣）
    Private ReadOnly here As String = Application.StartupPath
    Private ReadOnly sys40 As String = IO.Path.Combine(here, "sys40")

    ''' <summary>
    ''' xUnit disposes each test's instance after that test runs. File.Delete does nothing for a
    ''' missing file, so this also works after tests that created none of these files. Deleting the
    ''' folder recursively also removes BGM, BGM.HED and the WavLinker log.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(IO.Path.Combine(sys40, "System40.exe"))
        IO.File.Delete(IO.Path.Combine(sys40, "System40.log"))
        If IO.Directory.Exists(IO.Path.Combine(sys40, "WavLinker")) Then IO.Directory.Delete(IO.Path.Combine(sys40, "WavLinker"), True)
    End Sub

    'スタブが書くログの1行目を待つ
    Private Function WaitForLog(ByVal log As String) As String
        Dim watch = Diagnostics.Stopwatch.StartNew()
        ' Process.Start returns without waiting for the stub, so this polls every 100 ms until the
        ' log exists and ends with a newline, meaning its line is complete, or until 20 seconds
        ' pass.
        Do Until IO.File.Exists(log) AndAlso IO.File.ReadAllText(log).EndsWith(Environment.NewLine) OrElse watch.ElapsedMilliseconds > 20000
            Threading.Thread.Sleep(100)
        Loop
        Return IO.File.ReadAllLines(log)(0)
    End Function

    <Fact>
    Public Sub SoundEngineIsStartedOnTheOpenWave()
        Dim log = IO.Path.Combine(here, "SoundEngine.log")
        IO.File.Delete(log)
        ' With SEPath pointing at an existing file, LinkLabel11 skips AskSEPath and its file
        ' dialog.
        Sys40_BGM_Maker.My.MySettings.Default.SEPath = IO.Path.Combine(here, "SoundEngine.exe")
        Dim path = WriteWave(1000, loopEnd:=999)
        Using f = OpenForm(path)
            ClickLink(f.LinkLabel9)
            ClickLink(f.LinkLabel11)
        End Using
        ' The stub joins its arguments back into one path, so the quoted OpeFiles comes back
        ' whole. "あり" shows the file existed when the stub ran.
        Assert.Equal(path & " : あり", WaitForLog(log))
    End Sub

    <Fact>
    Public Sub TestLinksCopyTheWaveAndStartWavLinkerAndSystem40()
        IO.Directory.CreateDirectory(IO.Path.Combine(sys40, "WavLinker", "BGM"))
        IO.File.WriteAllText(IO.Path.Combine(sys40, "WavLinker", "BGM.HED"), "test.wav")
        IO.File.Copy(IO.Path.Combine(here, "WavLinker.exe"), IO.Path.Combine(sys40, "WavLinker", "WavLinker.exe"))
        IO.File.Copy(IO.Path.Combine(here, "System40.exe"), IO.Path.Combine(sys40, "System40.exe"))
        Dim path = WriteWave(1000, loopStart:=10, loopEnd:=900)
        Using f = OpenForm(path)
            ClickLink(f.LinkLabel13)
            ClickLink(f.LinkLabel12)
            ' LinkLabel12 copies from the still-open fstream starting at position 0, so the copy
            ' matches the file byte for byte.
            Assert.Equal(IO.File.ReadAllBytes(path), IO.File.ReadAllBytes(IO.Path.Combine(sys40, "WavLinker", "BGM", "test.wav")))
            ClickLink(f.LinkLabel14)
            ' The stub reads the loop from the copied test.wav, so "10-900" shows that the smpl
            ' chunk came through the copy.
            Assert.Equal(IO.Path.Combine(sys40, "WavLinker", "BGM.HED") & " | test.wav : loop 10-900", WaitForLog(IO.Path.Combine(sys40, "WavLinker", "WavLinker.log")))
            ClickLink(f.LinkLabel15)
            ' The form starts System40 with sys40 as its working directory, which the stub logs as
            ' Environment.CurrentDirectory.
            Assert.Equal("起動 : " & sys40, WaitForLog(IO.Path.Combine(sys40, "System40.log")))
        End Using
    End Sub

    <Fact>
    Public Sub Sys40WithoutWavLinkerIsRefused()
        Using f = OpenForm(WriteWave(1000, loopEnd:=999))
            ClickLink(f.LinkLabel13)
            ' Found reports the missing BGM folder and then the missing exe, and each click
            ' returns only after its box is closed.
            Assert.True(ClosesMessageBox(Sub() ClickLink(f.LinkLabel12)))
            Assert.True(ClosesMessageBox(Sub() ClickLink(f.LinkLabel14)))
        End Using
        ' Neither refused link creates the WavLinker folder.
        Assert.False(IO.Directory.Exists(IO.Path.Combine(sys40, "WavLinker")))
    End Sub

End Class
