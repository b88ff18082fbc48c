Imports System.Threading

Public Class MagnifierTests
    Inherits FormTest

    ''' <summary>
    ''' A distinctive colour, so the magnifier's view can be told apart from anything else on
    ''' screen.
    ''' </summary>
    Private Shared ReadOnly Patch As Color = Color.FromArgb(200, 40, 90)

    ''' <summary>Lets the repaint timer tick, then reads the screen inside the Magnifier's view.</summary>
    Private Shared Function View(ByVal magnifier As Form) As Color
        ' Ten rounds of 50 ms, about half a second of message pumping in all, before the screen is
        ' read.
        For i As Integer = 1 To 10
            Application.DoEvents()
            Thread.Sleep(50)
        Next
        Using shot As New Bitmap(1, 1)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(magnifier.PointToScreen(New Point(60, 60)), Point.Empty, New Size(1, 1))
            End Using
            Return shot.GetPixel(0, 0)
        End Using
    End Function

    Private Shared Sub AssertNear(ByVal expected As Color, ByVal actual As Color)
        ' Allows a difference of 2 per channel for rounding in the colour transforms.
        Assert.True(Math.Abs(expected.R - CInt(actual.R)) <= 2 AndAlso Math.Abs(expected.G - CInt(actual.G)) <= 2 AndAlso
                    Math.Abs(expected.B - CInt(actual.B)) <= 2, String.Format("expected {0}, saw {1}", expected, actual))
    End Sub

    <Fact>
    Public Sub TheWinLabelOpensAMagnifierOfTheScreenUnderThePointerInItsThreeModes()
        Dim game As New Global.BSC.RPS
        game.Show()
        ' A borderless, topmost 300 × 300 patch at the screen's corner, with the pointer at its
        ' centre (150, 150), so the magnified area is all Patch.
        Dim area As New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual,
                                   .Bounds = New Rectangle(0, 0, 300, 300), .BackColor = Patch, .TopMost = True}
        area.Show()
        Cursor.Position = New Point(150, 150)

        ' Clicking Label1 shows two message boxes and opens the magnifier.
        Assert.Equal(2, Answering(Sub() ClickLabel(Find(Of Label)(game, "Label1"))).Count)
        Dim magnifier As Global.BSC.Magnifier = Opened(Of Global.BSC.Magnifier)().Single()
        Dim modes As Menu.MenuItemCollection = magnifier.Menu.MenuItems(0).MenuItems

        AssertNear(Patch, View(magnifier))
        Assert.Equal("Zoom Factor : 2 X", Find(Of StatusBar)(magnifier, "stbMagnifier").Text)

        modes(2).PerformClick()
        Assert.Equal({False, False, True}, {modes(0).Checked, modes(1).Checked, modes(2).Checked})
        ' The third mode inverts each channel: 200, 40, 90 becomes 55, 215, 165.
        AssertNear(Color.FromArgb(255 - Patch.R, 255 - Patch.G, 255 - Patch.B), View(magnifier))

        modes(1).PerformClick()
        Assert.Equal({False, True, False}, {modes(0).Checked, modes(1).Checked, modes(2).Checked})
        ' Grey mode weighs the channels: 0.3 × 200 + 0.59 × 40 + 0.11 × 90 = 93.5, which CInt
        ' rounds to even, giving 94.
        Dim grey As Integer = CInt(0.3 * Patch.R + 0.59 * Patch.G + 0.11 * Patch.B)
        AssertNear(Color.FromArgb(grey, grey, grey), View(magnifier))

        ' The fifth item hides the magnifier.
        modes(4).PerformClick()
        Assert.False(magnifier.Visible)
    End Sub
End Class
