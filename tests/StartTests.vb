''' <summary>
''' Runs the program's real entry point, which returns only after its main window closes, so a timer
''' ticking inside that message loop records the window's title, visibility and toolbar images and
''' then closes it. The assertions run after Main returns.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartOpensTheMainWindowWithItsImages()
        Dim title As String = Nothing
        Dim shown As Boolean = False
        Dim images As Boolean = False
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim main = Forms().Form1
                                   title = main.Text
                                   shown = main.Visible
                                   images = main.ToolStrip1.Items.OfType(Of ToolStripButton)().All(Function(b) b.Image IsNot Nothing)
                                   main.Close()
                               End Sub
        timer.Start()
        Global.W_Notepad.My.MyApplication.Main(New String() {})
        timer.Dispose()

        Assert.Equal("W-Notepad 2010", title)
        Assert.True(shown)
        Assert.True(images)
    End Sub
End Class
