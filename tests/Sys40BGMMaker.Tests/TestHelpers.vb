''' <summary>
''' Helpers shared by the form tests. OpenForm shows a Form1 so that Load fills PanelList, then
''' starts the WAVE step through ClickLink. WriteWave builds the input files, and FindChunk walks
''' the written bytes the same way ReadChunks does. The form that OpenForm returns is disposed by
''' the caller.
''' </summary>
Public Module TestHelpers

    'リンクのLinkClickedを、クリックされたときと同じように起こす
    Public Sub ClickLink(ByVal link As LinkLabel)
        ' OnLinkClicked is protected, so reflection raises LinkClicked on the link's first Link,
        ' the same as a click. DoEvents then runs any queued messages.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    Public Function VisiblePanels(ByVal f As Form1) As Panel()
        ' Panels are listed in Tag order. Tests compare the result with a one-element array, so
        ' exactly one panel must be visible.
        Return {f.Panel1, f.Panel2, f.Panel3, f.Panel4, f.Panel5, f.Panel6, f.Panel7, f.Panel8}.Where(Function(p) p.Visible).ToArray()
    End Function

    'フォームを開き、WAVE操作の開始をクリックする
    Public Function OpenForm(ByVal path As String) As Form1
        Dim f As New Form1
        f.Show()
        f.TextBox1.Text = path
        ' LinkLabel2 both shows its menu panel and opens TextBox1's file.
        ClickLink(f.LinkLabel2)
        Return f
    End Function

    '44100Hz 16bit モノラルのWAVEを書く。LISTは奇数サイズで詰め物付き、loopEndが負ならsmplチャンクなし
    Public Function WriteWave(ByVal samples As Integer, Optional ByVal formatTag As Short = 1, Optional ByVal loopStart As Integer = 0, Optional ByVal loopEnd As Integer = -1) As String
        ' GetTempFileName creates an empty file, and File.Create then overwrites it.
        Dim path As String = IO.Path.GetTempFileName()
        Dim ascii = System.Text.Encoding.ASCII
        Using bw As New IO.BinaryWriter(IO.File.Create(path))
            ' The RIFF size is written as 0 here and patched at the end, once the length is known.
            bw.Write(ascii.GetBytes("RIFF")) : bw.Write(0) : bw.Write(ascii.GetBytes("WAVE"))
            ' The fmt body is 16 bytes: tag, 1 channel, 44100 Hz, 88200 bytes per second,
            ' BlockAlign 2 and 16 bits.
            bw.Write(ascii.GetBytes("fmt ")) : bw.Write(16) : bw.Write(formatTag) : bw.Write(CShort(1))
            bw.Write(44100) : bw.Write(88200) : bw.Write(CShort(2)) : bw.Write(CShort(16))
            ' LIST has the odd size 3 plus one pad byte. Its chunk starts at 36, and 36 + 8 + 3 +
            ' 1 puts data at 48, but only for readers that skip the pad.
            bw.Write(ascii.GetBytes("LIST")) : bw.Write(3) : bw.Write(New Byte() {1, 2, 3, 0})
            ' Writes 2 bytes per sample, so 1000 samples give a data size of 2000, all zero.
            bw.Write(ascii.GetBytes("data")) : bw.Write(samples * 2) : bw.Write(New Byte(samples * 2 - 1) {})
            If loopEnd >= 0 Then
                bw.Write(ascii.GetBytes("smpl")) : bw.Write(60)
                ' 22675 is 1000000000 \ 44100, the same period Link_smpl writes. loopStart and
                ' loopEnd land 44 and 48 bytes into the body.
                For Each value In {0, 0, 22675, 60, 0, 0, 0, 1, 0, 0, 0, loopStart, loopEnd, 0, 0}
                    bw.Write(value)
                Next
            End If
            ' The RIFF size counts everything after the first 8 bytes.
            bw.Seek(4, IO.SeekOrigin.Begin) : bw.Write(CInt(bw.BaseStream.Length - 8))
        End Using
        Return path
    End Function

    'RIFFチャンクをたどって、idのチャンクの中身の位置を返す（無ければ-1）
    Public Function FindChunk(ByVal bytes As Byte(), ByVal id As String) As Integer
        Dim pos As Integer = 12
        ' The walk starts at 12, past RIFF, the size and WAVE. Each step adds 8 for the header
        ' plus the size, rounded up to even.
        Do While pos + 8 <= bytes.Length
            Dim size As Integer = BitConverter.ToInt32(bytes, pos + 4)
            If System.Text.Encoding.ASCII.GetString(bytes, pos, 4) = id Then Return pos + 8
            pos += 8 + size + (size And 1)
        Loop
        Return -1
    End Function

    'actionが出すメッセージボックスを閉じ、出たかどうかを返す
    Public Function ClosesMessageBox(ByVal action As Action) As Boolean
        Dim closed As Boolean = False
        ' The timer ticks on the UI thread while action's MsgBox runs its modal loop. Each tick
        ' closes the first open form other than Form1 and records that one was closed.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If TypeOf box IsNot Form1 Then
                                           box.Close()
                                           closed = True
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return closed
    End Function

End Module
