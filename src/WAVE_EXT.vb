''' <summary>
''' 開いているWAVEファイルのチャンクから読み取った情報
''' </summary>
Public Structure WAVE_EXT
    'fmtチャンク
    Dim FormatTag As Short
    Dim SamplesPerSec As Integer
    ''' <summary>
    ''' Bytes per sample frame over all channels: 16-bit stereo gives 4.
    ''' </summary>
    Dim BlockAlign As Short
    'dataチャンク
    Dim DataSize As Long
    Dim DataSamples As Integer
    'smplチャンクの位置（無ければ0）と、最初のループの開始と終了
    Dim SmplPos As Long
    ''' <summary>
    ''' Counted in sample frames, not bytes.
    ''' </summary>
    Dim LoopStart As Integer
    Dim LoopEnd As Integer
End Structure
