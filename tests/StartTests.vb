Public Class StartTests
    Inherits GameTest

    <Fact>
    Public Sub StartShowsIntroThenLoadingScreenThenMainWithStartingValues()
        Forms.intro.Show()
        Dim loading = Forms.newgameload
        Assert.True(loading.Visible)

        TickWhileEnabled(loading.loadtimer)
        Assert.Equal(24, loading.loadingprogress.Value)
        TickWhileEnabled(loading.waittimer)
        Tick(loading.loadtimer2, 74)
        Dim main = Forms.main
        Assert.True(main.Visible)
        Assert.True(Forms.intro.IsDisposed OrElse Not Forms.intro.Visible)
        Tick(loading.loadtimer2, 2)
        Assert.True(loading.IsDisposed)

        Assert.Equal("300", main.geld.Text)
        Assert.Equal("500", main.holz.Text)
        Assert.Equal("500", main.stein.Text)
        Assert.Equal("500", main.nahrung.Text)
        Assert.Equal("3", main.einwohner.Text)
        Assert.Contains("# Herzlich Willkommen bei War Legacy!", ReadData("logbox.wal"))
        Assert.Contains("# Herzlich Willkommen bei War Legacy!", main.logbox.Text)
    End Sub
End Class
