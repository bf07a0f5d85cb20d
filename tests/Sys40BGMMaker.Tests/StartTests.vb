''' <summary>
''' Saves known settings and then shows a new form, so Form1_Load restores them. It then clicks the
''' help links one by one, checking that each leaves exactly its own panel visible.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartRestoresSettingsAndHelpLinksShowTheirPages()
        Dim settings = Sys40_BGM_Maker.My.MySettings.Default
        settings.WavePath = "/tmp/last.wav"
        settings.WindowSize = New Size(700, 520)
        settings.CenterBar = 180
        ' Form1_Load reads these values when Show runs.
        settings.Save()
        Using f As New Form1
            f.Show()
            Application.DoEvents()
            Assert.Equal("/tmp/last.wav", f.TextBox1.Text)
            Assert.Equal(New Size(700, 520), f.Size)
            Assert.Equal(180, f.SplitContainer1.SplitterDistance)
            Assert.Equal({f.Panel1}, VisiblePanels(f))
            Assert.False(f.TableLayoutPanel3.Visible)

            ' Each link's Tag picks its panel from PanelList. Clicking LinkLabel1 last brings back
            ' the first panel.
            For Each page In {(f.LinkLabel3, f.Panel2), (f.LinkLabel4, f.Panel3), (f.LinkLabel5, f.Panel4), (f.LinkLabel1, f.Panel1)}
                ClickLink(page.Item1)
                Assert.Equal({page.Item2}, VisiblePanels(f))
            Next
        End Using
    End Sub

End Class
