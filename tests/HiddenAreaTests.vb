''' <summary>
''' Walks the program's hidden routes: the status strip to About, About's dot to Secret, Secret's
''' dot to the game, and Secret's Button23 messages.
''' </summary>
Public Class HiddenAreaTests
    Inherits FormTest

    <Fact>
    Public Sub AStatusStripClickOpensAboutAndItsOKClosesIt()
        Dim main As New Global.BSC.BSC
        main.Show()

        Dim strip As StatusStrip = Find(Of StatusStrip)(main, "status")
        Raise(strip, "OnItemClicked", New ToolStripItemClickedEventArgs(strip.Items("statusCopyright")))
        Dim about As Global.BSC.About = Opened(Of Global.BSC.About)().Single()
        Find(Of Button)(about, "btnOK").PerformClick()

        Assert.Empty(Opened(Of Global.BSC.About)())
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub AboutsDotOpensTheSecretArea()
        Dim about As New Global.BSC.About
        about.Show()

        ClickLabel(Find(Of Label)(about, "Label3"))

        Assert.Single(Opened(Of Global.BSC.Secret)())
    End Sub

    <Fact>
    Public Sub Button23GivesItsFiveMessagesInOrderAndTheProgramGoesOn()
        Dim secret As New Global.BSC.Secret
        secret.Show()

        ' Answering closes each of the five message boxes in turn and keeps them in order; the
        ' form must stay open afterwards.
        Dim messages As List(Of String) = Answering(Sub() Find(Of Button)(secret, "Button23").PerformClick())

        Assert.Equal({"YOU'VE FOUND IT!", "YOU DON'T GET ANYTHING!", "OR DO YOU???????", "Here's a Clue:", "Look Around"}, messages)
        Assert.True(secret.Visible)
    End Sub

    <Fact>
    Public Sub TheSecretAreasDotOpensTheGame()
        Dim secret As New Global.BSC.Secret
        secret.Show()

        ClickLabel(Find(Of Label)(secret, "Label2"))

        Assert.Single(Opened(Of Global.BSC.RPS)())
    End Sub
End Class
