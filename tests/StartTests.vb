''' <summary>
''' Checks Main's start-up through My.Application.Run and its tab switching. Run blocks until Main
''' closes, so the start-up test reads Main's state from a timer that ticks inside Run's message
''' loop, records what it sees, and closes Main to let Run return.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheSplashThenMainWithTheFirstTabOpen()
        Dim splashSeen = False
        Dim shown As Main = Nothing
        Dim panelsVisible As Boolean() = Nothing
        Dim dock As DockStyle
        Dim highlighted = False
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim splash = My.Application.SplashScreen
                                   ' While the splash screen shows, each tick only notes that it
                                   ' was seen; Main is inspected on the first tick after it is
                                   ' visible.
                                   If splash IsNot Nothing AndAlso splash.Visible Then
                                       splashSeen = True
                                       Return
                                   End If
                                   Dim main = Application.OpenForms.OfType(Of Main)().FirstOrDefault()
                                   If main Is Nothing OrElse Not main.Visible Then Return
                                   timer.Stop()
                                   shown = main
                                   panelsVisible = {main.Panel1, main.Panel2, main.Panel3, main.Panel4, main.Panel5, main.Panel6, main.Panel7}.Select(Function(p) p.Visible).ToArray()
                                   dock = main.Panel1.Dock
                                   highlighted = main.PictureBox1.Image Is main.PictureBox1.ErrorImage
                                   main.Close()
                               End Sub
        timer.Start()

        My.Application.Run(New String() {})

        Assert.True(splashSeen)
        Assert.NotNull(shown)
        Assert.Equal({True, False, False, False, False, False, False}, panelsVisible)
        Assert.Equal(DockStyle.Fill, dock)
        Assert.True(highlighted)
    End Sub

    <Fact>
    Public Sub ClickingATabShowsItsPanelAloneAndHighlightsItAlone()
        Using main As New Main()
            main.Show()
            Dim tabs = {main.PictureBox1, main.PictureBox2, main.PictureBox3, main.PictureBox4, main.PictureBox5, main.PictureBox6, main.PictureBox7}
            Dim panels = {main.Panel1, main.Panel2, main.Panel3, main.Panel4, main.Panel5, main.Panel6, main.Panel7}
            ' PictureBox7 is left out because it opens a window rather than a panel; counting down
            ' from index 5 makes every click change tabs and ends on the first. For n = 2, only
            ' Panel3 may be visible and only PictureBox3 may show its ErrorImage.
            For n = 5 To 0 Step -1
                Click(tabs(n))
                For k = 0 To 6
                    Assert.Equal(k = n, panels(k).Visible)
                    Assert.Same(If(k = n, tabs(k).ErrorImage, tabs(k).InitialImage), tabs(k).Image)
                Next
                Assert.Equal(DockStyle.Fill, panels(n).Dock)
            Next
        End Using
    End Sub
End Class
