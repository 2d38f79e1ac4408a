''' <summary>
''' Opens Form1 modelessly, checks its title, icon and tab captions, then confirms that closing it
''' disposes the form.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub ShowsTheCounterWindowAndClosesIt()
        Dim form As New Form1()
        form.Show()
        Assert.Equal("m9カウンタ Ver0.05", form.Text)
        Dim icon = CType(New ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon"), Icon)
        ' The icons are compared by their saved bytes, because two separate Icon objects do not
        ' compare equal by content.
        Assert.Equal(IconBytes(icon), IconBytes(form.Icon))
        Assert.Equal({"メイン", "表示設定", "送信設定", "音設定", "その他"},
                     form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        form.Close()
        ' A form opened with Show is disposed when it is closed.
        Assert.True(form.IsDisposed)
    End Sub

    Private Shared Function IconBytes(icon As Icon) As Byte()
        Dim stream As New IO.MemoryStream()
        icon.Save(stream)
        Return stream.ToArray()
    End Function
End Class
