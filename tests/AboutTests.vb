''' <summary>
''' The program's one job: its start shows the About window as InitializeComponent sets it, and closing it ends the start.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub StartShowsAboutUntilItIsClosed()
        Dim shown As Form = Nothing
        Dim controls As Control() = Nothing
        Dim picture As System.Drawing.Image = Nothing
        ' The timer's Tick needs a running message loop, so it fires only once the entry point
        ' below is showing the window, about 200 ms after it starts.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    shown = Application.OpenForms(0)
                                    ' Controls and image are copied out before Close, because
                                    ' closing the shown window disposes it.
                                    controls = shown.Controls.Cast(Of Control)().ToArray()
                                    picture = controls.OfType(Of PictureBox)().FirstOrDefault()?.Image
                                    shown.Close()
                                End Sub
        closer.Start()
        ' Invoke blocks until the window closes, so the asserts run only after the Tick handler
        ' has finished.
        GetType(about).Assembly.EntryPoint.Invoke(Nothing, Nothing)

        Assert.IsType(Of about)(shown)
        Assert.True(shown.IsDisposed)
        Assert.Equal("About - WebX 1.0", shown.Text)
        Assert.False(shown.MaximizeBox)
        Assert.NotNull(shown.Icon)
        Assert.NotNull(picture)
        Assert.Equal("Under GNU GENERAL PUBLIC LICENSE", controls.Single(Function(c) c.Name = "Label5").Text)
    End Sub
End Class
