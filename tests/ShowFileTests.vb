Imports GARVEBEX

<Collection("UI")>
Public Class ShowFileTests
    <Fact>
    Public Sub StartShowsDemoModeAndNewShowOpens()
        Dim dir = App.Fresh()
        Assert.True(pDemMod)
        Dim show = App.NewShow(dir)
        Assert.True(IO.File.Exists(show))
        Assert.Equal(show, pCurShowName)
        Assert.Equal(4.2, pShowVer)
    End Sub
End Class
