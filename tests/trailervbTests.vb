''' <summary>
''' Checks that trailervb is the entry point's class and that a shown window has its title, fixed
''' border, resource icon and one docked browser, then is disposed when closed.
''' </summary>
Public Class trailervbTests

    <Fact>
    Public Sub StartOpensTheGameTrailerWindow()
        Assert.Equal(GetType(trailervb), GetType(trailervb).Assembly.EntryPoint.DeclaringType)
        Dim window As New trailervb()
        window.Show()
        Assert.True(window.Visible)
        Assert.Equal("Game Trailer", window.Text)
        Assert.Equal(FormBorderStyle.FixedSingle, window.FormBorderStyle)
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(trailervb))
        ' Icons are compared by their saved bytes, since Icon objects do not compare by value.
        Using expected As New IO.MemoryStream(), actual As New IO.MemoryStream()
            CType(resources.GetObject("$this.Icon"), Drawing.Icon).Save(expected)
            window.Icon.Save(actual)
            Assert.Equal(expected.ToArray(), actual.ToArray())
        End Using
        Assert.Equal(DockStyle.Fill, Assert.IsType(Of WebBrowser)(Assert.Single(window.Controls)).Dock)
        window.Close()
        ' A form shown modelessly with Show is disposed by Close.
        Assert.True(window.IsDisposed)
    End Sub

End Class
