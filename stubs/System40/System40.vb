' System4.0（Windowsのゲームエンジン）の代わりのスタブです。何も再生せず、起動したことと
' 作業フォルダを、隣のSystem40.logに1行書きます。
Module System40

    Sub Main()
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "System40.log"), _
                              "起動 : " & Environment.CurrentDirectory & Environment.NewLine)
    End Sub

End Module
