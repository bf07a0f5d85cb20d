Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The stream is released when the form is disposed, not when it closes, so it stays open
    ''' through the FormClosing handler below.
    ''' </summary>
    Private Sub Form1_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' With no file opened, fstream is Nothing and there is nothing to release.
        If fstream IsNot Nothing Then
            fstream.Close()
            fstream.Dispose()
            ' Clearing the field means a second Disposed call finds Nothing and skips the stream,
            ' instead of closing it again.
            fstream = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Runs before the form is disposed, so the controls can still be read here. Every value is
    ''' copied into My.Settings first, and only then does Save write them out, so all three come
    ''' back together on the next start.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Wave一覧
        My.Settings.WavePath = Me.TextBox1.Text
        'ウィンドウサイズ
        My.Settings.WindowSize = Me.Size
        'メインフォームの仕切り
        My.Settings.CenterBar = Me.SplitContainer1.SplitterDistance
        '設定を保存
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Restores what FormClosing saved, and lays the content panels out in the order of the menu
    ''' links' Tag values.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TextBox1.Text = My.Settings.WavePath
        If Not My.Settings.WindowSize.IsEmpty Then Me.Size = My.Settings.WindowSize
        Me.SplitContainer1.SplitterDistance = My.Settings.CenterBar
        'パネル一覧（Tagの番号順）
        Me.PanelList.AddRange(New Panel() {Me.Panel1, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8})
        For Each p As Panel In Me.PanelList
            p.Dock = DockStyle.Fill
            p.Visible = p Is Me.Panel1
        Next
        '拡張メニューはsmplチャンクのあるファイルを開くまで隠す
        Me.TableLayoutPanel3.Visible = False
        Me.Link_smpl.Visible = False
        Me.tip.SetToolTip(Me.Button2, "秒数をサンプル数に変換します")
        Me.tip.SetToolTip(Me.Button4, "秒数をサンプル数に変換します")
        Me.tip.SetToolTip(Me.Button3, "サンプル数を秒数に変換します")
        Me.tip.SetToolTip(Me.Button5, "サンプル数を秒数に変換します")
        Me.tip.SetToolTip(Me.LinkLabel11, My.Settings.SEPath)
    End Sub

    ''' <summary>
    ''' A menu link shows the panel whose index is its Tag, and hides the others.
    ''' </summary>
    Private Sub MenuLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked, LinkLabel5.LinkClicked, LinkLabel2.LinkClicked, LinkLabel10.LinkClicked, LinkLabel9.LinkClicked, LinkLabel13.LinkClicked
        Dim shown As Panel = Me.PanelList(CInt(sender.Tag))
        For Each p As Panel In Me.PanelList
            p.Visible = p Is shown
        Next
    End Sub

    ''' <summary>
    ''' 参照: the chosen file goes into TextBox1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then Me.TextBox1.Text = Me.OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' WAVE操作の開始: the menu handler above shows Panel5, and this opens TextBox1's file.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.OpenWave(Me.TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Opens and checks a file step by step, each step reporting in its own label. A file that
    ''' fails a step changes nothing else: the file opened before stays in fstream and ThisExt.
    ''' </summary>
    Private Sub OpenWave(ByVal path As String)
        Me.Label38.Text = "　break"
        Me.Label40.Text = "　break"
        If String.IsNullOrEmpty(path) Then
            Me.Label36.Text = "　WAVEファイルが指定されていません。"
            Return
        ElseIf Not IO.File.Exists(path) Then
            Me.Label36.Text = "　ファイルが見つかりません。"
            Return
        End If
        '他のソフトでも読めるように共有して開く
        Dim fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
        Me.Label36.Text = "　ファイルを開きました。"
        Dim ext As WAVE_EXT
        If Not ReadChunks(fs, ext) Then
            fs.Close()
            Me.Label38.Text = "　標準WAVE形式（PCM）のファイルではありません。"
            Return
        End If
        Me.Label38.Text = "　標準WAVE形式（PCM）のファイルです。"
        If fstream IsNot Nothing Then fstream.Close()
        fstream = fs
        OpeFiles = path
        ThisExt = ext
        Dim hasSmpl As Boolean = ThisExt.SmplPos > 0
        Me.Label40.Text = If(hasSmpl, "　smplチャンクがあります。メニューが拡張されました。", "　smplチャンクがありません。下のリンクから付与してください。")
        Me.TableLayoutPanel3.Visible = hasSmpl
        Me.Link_smpl.Visible = Not hasSmpl
        If hasSmpl Then
            'ループ情報の設定に最初のループを出す
            Me.TextBox2.Text = Me.SamplesToTime(ThisExt.LoopStart)
            Me.TextBox3.Text = ThisExt.LoopStart
            Me.TextBox4.Text = Me.SamplesToTime(ThisExt.LoopEnd)
            Me.TextBox5.Text = ThisExt.LoopEnd
            Me.TextBox6.Text = ThisExt.DataSamples - 1
        End If
    End Sub

    ''' <summary>
    ''' Walks the RIFF chunks by their sizes into ext, and tells whether the file is a PCM WAVE.
    ''' </summary>
    Private Function ReadChunks(ByVal fs As IO.FileStream, ByRef ext As WAVE_EXT) As Boolean
        Dim ascii As System.Text.Encoding = System.Text.Encoding.ASCII
        Dim br As New IO.BinaryReader(fs, ascii, True)
        If ascii.GetString(br.ReadBytes(4)) <> "RIFF" Then Return False
        br.ReadInt32()
        If ascii.GetString(br.ReadBytes(4)) <> "WAVE" Then Return False
        Do While fs.Position + 8 <= fs.Length
            Dim id As String = ascii.GetString(br.ReadBytes(4))
            Dim size As Long = br.ReadUInt32()
            Dim body As Long = fs.Position
            Select Case id
                Case "fmt "
                    ext.FormatTag = br.ReadInt16()
                    br.ReadInt16() 'チャンネル数
                    ext.SamplesPerSec = br.ReadInt32()
                    br.ReadInt32() '1秒あたりのバイト数
                    ext.BlockAlign = br.ReadInt16()
                Case "data"
                    ext.DataSize = size
                Case "smpl"
                    '最初のループの開始と終了は、チャンクの先頭から52バイト目
                    If size >= 60 Then
                        ext.SmplPos = body - 8
                        fs.Position = body + 44
                        ext.LoopStart = br.ReadInt32()
                        ext.LoopEnd = br.ReadInt32()
                    End If
            End Select
            '奇数サイズのチャンクは1バイト詰める
            fs.Position = body + size + (size And 1)
        Loop
        If ext.FormatTag <> 1 OrElse ext.BlockAlign <= 0 Then Return False
        ext.DataSamples = CInt(ext.DataSize \ ext.BlockAlign)
        Return True
    End Function

    ''' <summary>
    ''' smplチャンクを付与する: appends one forward loop over the whole data, then reads the file again.
    ''' </summary>
    Private Sub Link_smpl_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_smpl.LinkClicked
        Dim bw As New IO.BinaryWriter(fstream, System.Text.Encoding.ASCII, True)
        fstream.Position = fstream.Length
        If fstream.Length Mod 2 = 1 Then bw.Write(CByte(0))
        bw.Write(System.Text.Encoding.ASCII.GetBytes("smpl"))
        bw.Write(60)
        'メーカー, 製品, サンプル周期(ns), MIDIユニティノート, ピッチ, SMPTE形式, SMPTEオフセット, ループ数, サンプラーデータ,
        'キューID, 種類(0:順方向), 開始, 終了, 端数, 回数(0:無限)
        For Each value As Integer In New Integer() {0, 0, 1000000000 \ ThisExt.SamplesPerSec, 60, 0, 0, 0, 1, 0, _
                                                    0, 0, 0, ThisExt.DataSamples - 1, 0, 0}
            bw.Write(value)
        Next
        'RIFFのサイズ
        fstream.Position = 4
        bw.Write(CInt(fstream.Length - 8))
        bw.Flush()
        Me.OpenWave(OpeFiles)
    End Sub

    ''' <summary>
    ''' →: the seconds beside the button become samples at the file's sample rate.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click, Button4.Click
        Dim secondsBox As TextBox = If(sender Is Me.Button2, Me.TextBox2, Me.TextBox4)
        Dim samplesBox As TextBox = If(sender Is Me.Button2, Me.TextBox3, Me.TextBox5)
        Dim samples As Long = Me.TimeToSamples(secondsBox.Text)
        If samples >= 0 Then samplesBox.Text = samples
    End Sub

    ''' <summary>
    ''' ←: the samples beside the button become seconds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click, Button5.Click
        Dim secondsBox As TextBox = If(sender Is Me.Button3, Me.TextBox2, Me.TextBox4)
        Dim samplesBox As TextBox = If(sender Is Me.Button3, Me.TextBox3, Me.TextBox5)
        Dim samples As Integer = Me.ParseSamples(samplesBox.Text)
        If samples >= 0 Then secondsBox.Text = Me.SamplesToTime(samples)
    End Sub

    ''' <summary>
    ''' かきこみを行う: the two sample values go into the first loop of the open file's smpl chunk.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim loopStart As Integer = Me.ParseSamples(Me.TextBox3.Text)
        If loopStart < 0 Then Return
        Dim loopEnd As Integer = Me.ParseSamples(Me.TextBox5.Text)
        If loopEnd < 0 Then Return
        Dim bw As New IO.BinaryWriter(fstream, System.Text.Encoding.ASCII, True)
        fstream.Position = ThisExt.SmplPos + 52
        bw.Write(loopStart)
        bw.Write(loopEnd)
        bw.Flush()
    End Sub

    '分:秒.ミリ秒（時の桁は無い）
    Private Function SamplesToTime(ByVal samples As Long) As String
        Dim ms As Long = CLng(samples * 1000.0 / ThisExt.SamplesPerSec)
        Return String.Format("{0}:{1:00}.{2:000}", ms \ 60000, (ms \ 1000) Mod 60, ms Mod 1000)
    End Function

    '分:秒.ミリ秒（分は省略可）をサンプル数に。読めなければ知らせて -1
    Private Function TimeToSamples(ByVal time As String) As Long
        Dim parts() As String = time.Trim().Split(":"c)
        Dim minutes As Integer, seconds As Double
        Dim invariant As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        If parts.Length > 2 OrElse Not Double.TryParse(parts(parts.Length - 1), Globalization.NumberStyles.AllowDecimalPoint, invariant, seconds) _
            OrElse (parts.Length = 2 AndAlso Not Integer.TryParse(parts(0), Globalization.NumberStyles.None, invariant, minutes)) Then
            MsgBox("秒数は 分:秒.ミリ秒 の形で入力してください。（例：70:00.000）", MsgBoxStyle.Exclamation)
            Return -1
        End If
        Return CLng((minutes * 60.0 + seconds) * ThisExt.SamplesPerSec)
    End Function

    'サンプル数（0以上の整数）を読む。読めなければ知らせて -1
    Private Function ParseSamples(ByVal text As String) As Integer
        Dim samples As Integer
        If Integer.TryParse(text.Trim(), Globalization.NumberStyles.None, Globalization.CultureInfo.InvariantCulture, samples) Then Return samples
        MsgBox("サンプル数は整数で入力してください。", MsgBoxStyle.Exclamation)
        Return -1
    End Function

    ''' <summary>
    ''' SoundEngineの起動: hands the open file to SoundEngine, asking where it is first when the link isn't set.
    ''' </summary>
    Private Sub LinkLabel11_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        If Not IO.File.Exists(My.Settings.SEPath) AndAlso Not Me.AskSEPath() Then Return
        Process.Start(My.Settings.SEPath, """" & OpeFiles & """")
    End Sub

    ''' <summary>
    ''' リンク修正
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.AskSEPath()
    End Sub

    'SoundEngine.exeの場所を聞いて設定に残す
    Private Function AskSEPath() As Boolean
        If Me.OpenFileDialog2.ShowDialog() <> DialogResult.OK Then Return False
        My.Settings.SEPath = Me.OpenFileDialog2.FileName
        Me.tip.SetToolTip(Me.LinkLabel11, My.Settings.SEPath)
        Return True
    End Function

    ''' <summary>
    ''' WavLinkerフォルダ内にWAVEを出力: the open file goes into WavLinker's BGM folder as test.wav,
    ''' the name that sys40\!設置方法.txt has the user list in BGM.HED.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Dim bgm As String = Me.Sys40Path("WavLinker", "BGM")
        If Not Me.Found(IO.Directory.Exists(bgm), "WavLinkerのBGMフォルダ") Then Return
        'fstreamが開いたままなので、fstreamから書き出す
        fstream.Position = 0
        Using copy As IO.FileStream = IO.File.Create(IO.Path.Combine(bgm, "test.wav"))
            fstream.CopyTo(copy)
        End Using
    End Sub

    ''' <summary>
    ''' WavLinkerを実行: as when BGM.HED is dropped onto WavLinker.
    ''' </summary>
    Private Sub LinkLabel14_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Dim exe As String = Me.Sys40Path("WavLinker", "WavLinker.exe")
        If Not Me.Found(IO.File.Exists(exe), "WavLinker.exe") Then Return
        Process.Start(exe, """" & Me.Sys40Path("WavLinker", "BGM.HED") & """")
    End Sub

    ''' <summary>
    ''' System4.0を実行: starts it in the sys40 folder.
    ''' </summary>
    Private Sub LinkLabel15_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Dim exe As String = Me.Sys40Path("System40.exe")
        If Not Me.Found(IO.File.Exists(exe), "System40.exe") Then Return
        Process.Start(New ProcessStartInfo(exe) With {.WorkingDirectory = Me.Sys40Path()})
    End Sub

    'プログラムの隣のsys40フォルダの中のパス
    Private Function Sys40Path(ByVal ParamArray parts() As String) As String
        Return IO.Path.Combine(Application.StartupPath, "sys40", IO.Path.Combine(parts))
    End Function

    'テストに要るものが無ければ知らせる
    Private Function Found(ByVal there As Boolean, ByVal name As String) As Boolean
        If Not there Then MsgBox(name & "が見つかりません。sys40フォルダの!設置方法.txtを参照してください。", MsgBoxStyle.Exclamation)
        Return there
    End Function

    ''' <summary>
    ''' SoundEngine's site. VBMP3.DLL is copied into SoundEngine's folder (Label32), so its link opens the same site.
    ''' </summary>
    Private Sub Link_OpenSE_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_OpenSE.LinkClicked, LinkLabel8.LinkClicked, LinkLabel6.LinkClicked
        Process.Start("http://soundengine.jp/")
    End Sub

End Class
