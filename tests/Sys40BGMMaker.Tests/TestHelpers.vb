Public Module TestHelpers

    'リンクのLinkClickedを、クリックされたときと同じように起こす
    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Application.DoEvents()
    End Sub

    Public Function VisiblePanels(ByVal f As Form1) As Panel()
        Return {f.Panel1, f.Panel2, f.Panel3, f.Panel4, f.Panel5, f.Panel6, f.Panel7, f.Panel8}.Where(Function(p) p.Visible).ToArray()
    End Function

End Module
