''' <summary>
''' Plays the rock-paper-scissors form through its radio buttons, Play button, menu and labels,
''' reading the win, lose and tie counts from three text boxes. The computer's choice is not fixed,
''' so tests learn each outcome from the single message box a round shows and check only the
''' matching count.
''' </summary>
Public Class GameTests
    Inherits FormTest

    Private ReadOnly game As New Global.BSC.RPS

    Public Sub New()
        game.Show()
    End Sub

    Private Function Counts() As String()
        Return {"TextBox1", "TextBox2", "TextBox3"}.Select(Function(name) Find(Of TextBox)(game, name).Text).ToArray()
    End Function

    ''' <summary>Plays a round with Rock; returns the index of the count its result raises.</summary>
    Private Function PlayRock() As Integer
        Find(Of RadioButton)(game, "PRock").PerformClick()
        Dim messages As List(Of String) = Answering(Sub() Find(Of Button)(game, "BtnPlay").PerformClick())
        ' Maps the message to 0, 1 or 2, the order in which Counts reads the boxes; any other text
        ' gives -1, which makes the caller's array index throw.
        Return Array.IndexOf({"You Win!", "You Lose!", "Tie!"}, messages.Single())
    End Function

    <Fact>
    Public Sub PlayRaisesTheCountOfItsResultAndClearsTheComputersChoice()
        Dim result As Integer = PlayRock()

        Dim expected As String() = {"0", "0", "0"}
        expected(result) = "1"
        Assert.Equal(expected, Counts())
        Assert.All({"CScissor", "CRock", "CPaper"}, Sub(name) Assert.False(Find(Of RadioButton)(game, name).Checked))
    End Sub

    <Fact>
    Public Sub PlayWithNoChoiceAsksForOneAndCountsNothing()
        Dim messages As List(Of String) = Answering(Sub() Find(Of Button)(game, "BtnPlay").PerformClick())

        Assert.Equal({"Please Select a Choice"}, messages)
        Assert.Equal({"0", "0", "0"}, Counts())
    End Sub

    <Fact>
    Public Sub ThePlayerCannotChooseForTheComputer()
        Dim paper As RadioButton = Find(Of RadioButton)(game, "CPaper")

        ' CPaper is one of the computer's buttons; a click on it is refused with a message and
        ' leaves it unchecked.
        Dim messages As List(Of String) = Answering(Sub() paper.PerformClick())

        Assert.Equal({"Illegal Move!"}, messages)
        Assert.False(paper.Checked)
    End Sub

    <Fact>
    Public Sub ClearScoresBlanksTheCountsAndTheNextResultShowsOne()
        PlayRock()

        ' The first item of the first menu clears the scores; the counts become empty rather than
        ' "0", and the next round shows "1" while the others stay empty.
        game.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Assert.Equal({"", "", ""}, Counts())

        Dim expected As String() = {"", "", ""}
        expected(PlayRock()) = "1"
        Assert.Equal(expected, Counts())
    End Sub

    <Fact>
    Public Sub OKThanksThePlayerAndClosesTheGame()
        Dim messages As List(Of String) = Answering(Sub() Find(Of Button)(game, "Button1").PerformClick())

        Assert.Equal({"Thank You for Playing!"}, messages)
        Assert.False(game.Visible)
    End Sub

    <Fact>
    Public Sub TheLoseLabelOpensTheSecretArea()
        ClickLabel(Find(Of Label)(game, "Label2"))

        Assert.Single(Opened(Of Global.BSC.Secret)())
    End Sub
End Class
