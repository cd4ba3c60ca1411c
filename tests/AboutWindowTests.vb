''' <summary>The About window, fAbout.</summary>
Public Class AboutWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets the default
    ''' fAbout that exists after Dispose cleared the previous one.
    ''' </summary>
    Private ReadOnly window As fAbout = My.MyProject.Forms.fAbout

    Public Sub New()
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting a My.Forms default instance to Nothing disposes it, so the next read creates a
        ' new window.
        My.MyProject.Forms.fAbout = Nothing
    End Sub

    <Fact>
    Public Sub ShowsTheAssemblyFactsTheMemoryUseAndTheIcon()
        Dim program As Reflection.Assembly = GetType(fAbout).Assembly
        Assert.Equal(CType(Attribute.GetCustomAttribute(program, GetType(Reflection.AssemblyDescriptionAttribute)), Reflection.AssemblyDescriptionAttribute).Description, window.lDes.Text)
        Assert.Equal(": DorvoTix", window.lProduct.Text)
        Assert.Equal(": " & program.GetName().Version.ToString(), window.lVersion.Text)
        Assert.StartsWith("Copyright", window.lcopyright.Text)
        Assert.NotNull(window.pIcon.BackgroundImage)

        ' Clearing lSize first means the pattern can match only if the tUpdate tick rewrote it.
        window.lSize.Text = ""
        Tick(window.tUpdate)
        Assert.Matches("^: [0-9.]+ (KB|MB|GB)$", window.lSize.Text)
    End Sub

    <Fact>
    Public Sub OkAndTheCloseButtonEndItAndItDrags()
        window.Location = New Point(100, 100)
        ' A press at (10, 10) and release at (60, 30) should move the window by (50, 20).
        Raise(window, "OnMouseDown", Mouse(10, 10))
        Raise(window, "OnMouseUp", Mouse(60, 30))
        Assert.Equal(New Point(150, 120), window.Location)
        window.bOk.PerformClick()
        Assert.False(window.Visible)

        Dim again As New fAbout()
        again.Show()
        again.bclose.PerformClick()
        Assert.False(again.Visible)
    End Sub
End Class
