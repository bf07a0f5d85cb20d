' WavLinker（System4.0のWAVEをALDにリンクするWindowsのソフト）の代わりのスタブです。リンクはせず、
' 渡されたHEDと、隣のBGMフォルダのWAVEごとのsmplチャンクの最初のループを、隣のWavLinker.logに1行書きます。
Module WavLinker

    Sub Main(ByVal args() As String)
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Dim hed As String = String.Join(" ", args)
        Dim line As String = hed & If(IO.File.Exists(hed), "", " (なし)")
        For Each wave As String In IO.Directory.GetFiles(IO.Path.Combine(here, "BGM"), "*.wav")
            line &= " | " & IO.Path.GetFileName(wave) & " : " & FirstLoop(IO.File.ReadAllBytes(wave))
        Next
        IO.File.AppendAllText(IO.Path.Combine(here, "WavLinker.log"), line & Environment.NewLine)
    End Sub

    'RIFFチャンクをたどり、smplチャンクの最初のループを返す
    Function FirstLoop(ByVal bytes() As Byte) As String
        Dim pos As Integer = 12
        Do While pos + 8 <= bytes.Length
            Dim size As Integer = BitConverter.ToInt32(bytes, pos + 4)
            If Text.Encoding.ASCII.GetString(bytes, pos, 4) = "smpl" AndAlso size >= 60 Then
                Return "loop " & BitConverter.ToInt32(bytes, pos + 52) & "-" & BitConverter.ToInt32(bytes, pos + 56)
            End If
            pos += 8 + size + (size And 1)
        Loop
        Return "smplなし"
    End Function

End Module
