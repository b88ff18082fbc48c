''' <summary>
''' Drives the main calculator form through its five statistic tabs. A test types into a tab's
''' boxes, clicks its button inside Answering, then checks the messages shown, the result box, the
''' box colours and the status strip. xUnit builds a new instance for each test, and FormTest's
''' Dispose closes every form afterwards, so each test starts from one freshly shown main form.
''' </summary>
Public Class CalculatorTests
    Inherits FormTest

    Private ReadOnly main As New Global.BSC.BSC

    Public Sub New()
        ' Showing runs the Load handler and creates the controls, which the visibility, focus and
        ' splash checks need.
        main.Show()
    End Sub

    ''' <summary>Selects the tab, fills its boxes in order, clicks its button; returns the messages.</summary>
    Private Function Calculate(ByVal tab As String, ByVal button As String, ByVal boxes As String, ByVal values As String) As List(Of String)
        Find(Of TabControl)(main, "tabMain").SelectedTab = Find(Of TabPage)(main, tab)
        ' Values "," split into two empty strings, which blank both boxes; the loop runs over the
        ' values, so each value needs a matching name.
        Dim names As String() = boxes.Split(","c)
        Dim texts As String() = values.Split(","c)
        For i As Integer = 0 To texts.Length - 1
            Find(Of TextBox)(main, names(i)).Text = texts(i)
        Next
        Return Answering(Sub() Find(Of Button)(main, button).PerformClick())
    End Function

    ''' <summary>
    ''' Worked rows: ERA 20 × 9 / 60 = 3; AVG 50 / 200 = 0.25; SLG 300 / 500 = 0.6; TB 10 + 2 × 5 +
    ''' 3 × 2 + 4 × 3 = 38; PCT 60 / (60 + 40) = 0.6.
    ''' </summary>
    <Theory>
    <InlineData("tabERA", "btnCalculateERA", "txtRunsAllowed,txtInningsPitched", "20,60", "txtERA", "3", "status1", "ERA: ")>
    <InlineData("tabAVG", "btnCalculateAVG", "txtTotalHits,txtOfficialatBats", "50,200", "txtAVG", "0.25", "status2", "AVG: ")>
    <InlineData("tabSLG", "btnCalculateSLG", "txtTotalBases,txtOfficialatBats2", "300,500", "txtSLG", "0.6", "status3", "SLG: ")>
    <InlineData("tabTB", "btnCalculateTB", "txtSingle,txtDouble,txtTriple,txtHomeRuns", "10,5,2,3", "txtTB", "38", "status4", "TB: ")>
    <InlineData("tabPCT", "btnCalculatePCT", "txtWon,txtLost", "60,40", "txtPCT", "0.6", "status5", "PCT: ")>
    Public Sub EachTabComputesItsStatistic(ByVal tab As String, ByVal button As String, ByVal boxes As String, ByVal values As String,
                                           ByVal result As String, ByVal expected As String, ByVal status As String, ByVal statusText As String)
        Assert.Empty(Calculate(tab, button, boxes, values))

        Assert.Equal(expected, Find(Of TextBox)(main, result).Text)
        Dim strip As StatusStrip = Find(Of StatusStrip)(main, "status")
        ' The status item shows only the bare label, such as "ERA: ", with no value after it.
        Assert.Equal(statusText, strip.Items(status).Text)
        ' btnCalculateAVG carries DialogResult.Cancel; no click may close the main window.
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub BlankFieldsAreFlaggedFilledWithZeroAndABlankDivisorGivesNA()
        Dim messages As List(Of String) = Calculate("tabERA", "btnCalculateERA", "txtRunsAllowed,txtInningsPitched", ",")

        ' Each blank box gives its own message, in box order, and is set to "0"; the divisor is
        ' then 0, hence N/A.
        Assert.Equal({"Please Input Runs Allowed", "Please Input Innings Pitched"}, messages)
        For Each name As String In {"txtRunsAllowed", "txtInningsPitched"}
            Dim box As TextBox = Find(Of TextBox)(main, name)
            Assert.Equal("0", box.Text)
            Assert.Equal(Color.OrangeRed, box.BackColor)
            Assert.Equal(Color.White, box.ForeColor)
        Next
        Assert.Equal("N/A", Find(Of TextBox)(main, "txtERA").Text)
    End Sub

    <Fact>
    Public Sub NonNumericTextIsHighlightedUntilFocusAndAZeroDivisorGivesNA()
        Dim messages As List(Of String) = Calculate("tabAVG", "btnCalculateAVG", "txtTotalHits,txtOfficialatBats", "abc,0")

        Assert.Equal({"Enter Numbers Only"}, messages)
        Dim hits As TextBox = Find(Of TextBox)(main, "txtTotalHits")
        Assert.Equal(Color.OrangeRed, hits.BackColor)
        Assert.Equal("N/A", Find(Of TextBox)(main, "txtAVG").Text)

        hits.Focus()
        ' Focus restores the default colours, which are taken from a fresh TextBox.
        Assert.Equal(New TextBox().BackColor, hits.BackColor)
        Assert.NotEqual(Color.White, hits.ForeColor)
    End Sub

    <Fact>
    Public Sub TotalBasesWithNonNumericTextGivesNA()
        Dim messages As List(Of String) = Calculate("tabTB", "btnCalculateTB", "txtSingle,txtDouble,txtTriple,txtHomeRuns", "1,x,1,1")

        Assert.Equal({"Enter Numbers Only"}, messages)
        Assert.Equal("N/A", Find(Of TextBox)(main, "txtTB").Text)
    End Sub

    <Fact>
    Public Sub WinningPercentageWithNoGamesGivesNA()
        Calculate("tabPCT", "btnCalculatePCT", "txtWon,txtLost", "0,0")

        Assert.Equal("N/A", Find(Of TextBox)(main, "txtPCT").Text)
    End Sub

    <Fact>
    Public Sub AnOverflowIsShownInTheTabsOwnResultBox()
        Find(Of TextBox)(main, "txtERA").Text = "3"

        ' The first value is Decimal.MaxValue, and dividing by 0.5 would double it; the preset ERA
        ' box shows that the overflow text lands only in this tab's own box.
        Calculate("tabAVG", "btnCalculateAVG", "txtTotalHits,txtOfficialatBats", "79228162514264337593543950335,0.5")

        Assert.Equal("Overflow", Find(Of TextBox)(main, "txtAVG").Text)
        Assert.Equal("3", Find(Of TextBox)(main, "txtERA").Text)
    End Sub

    <Fact>
    Public Sub LoadShowsAndHidesTheSplash()
        Dim splash As Global.BSC.Splash = Application.OpenForms.OfType(Of Global.BSC.Splash)().Single()

        Assert.False(splash.Visible)
    End Sub
End Class
