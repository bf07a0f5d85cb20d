' SoundEngine（WindowsのWAVE編集ソフト）の代わりのスタブです。編集はせず、渡されたファイルと
' それがあるかどうかを、隣のSoundEngine.logに1行書きます。
Module SoundEngine

    Sub Main(ByVal args() As String)
        Dim file As String = String.Join(" ", args)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoundEngine.log"), _
                              file & If(IO.File.Exists(file), " : あり", " : なし") & Environment.NewLine)
    End Sub

End Module
