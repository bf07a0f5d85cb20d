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

End Class
