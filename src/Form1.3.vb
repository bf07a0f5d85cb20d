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

End Class
