''' <summary>
''' Plays rock-paper-scissors on a Windows form: each Play click reads the player's pick from
''' PPaper, PRock or PScissor, draws the computer's pick at random, shows it by checking CPaper,
''' CRock or CScissor, and adds one to a tally box for wins, losses or ties. CheckBox1 is state
''' shared with the three computer-box handlers: it is set while a round runs so those handlers let
''' the round's own checks through, and cleared otherwise so any other check on those boxes is
''' rejected and undone as an illegal move. A menu item clears the tallies, and other controls close
''' the form or open further forms.
''' </summary>
Public Class RPS
    Inherits System.Windows.Forms.Form


    Private Sub BtnPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPlay.Click
        Dim xSelect As Integer
        ' A new Random is made on every click rather than kept in a field.
        Dim oGenerateSelection As New Random

        ' No pick means no round, so the tallies and computer boxes stay untouched.
        If PPaper.Checked = False And PScissor.Checked = False And PRock.Checked = False Then
            MsgBox("Please Select a Choice")
            Exit Sub
        End If
        ' Must be set before any computer box is checked; otherwise checking CScissor, CPaper or
        ' CRock below would fire its CheckedChanged handler, show "Illegal Move!" and uncheck the
        ' box again.
        CheckBox1.Checked = True
        ' The upper bound of Next is exclusive, so xSelect is 1, 2 or 3, read below as scissors,
        ' paper and rock.
        xSelect = oGenerateSelection.Next(1, 4)
        ' Each case tests all three player boxes against the computer's pick; TextBox1 counts
        ' wins, TextBox2 losses and TextBox3 ties. Val turns the box text into a number, an empty
        ' box counting as 0, so after a reset the first win makes TextBox1 "1", and "2" becomes
        ' "3".
        Select Case xSelect
            Case 1
                CScissor.Checked = True
                If PPaper.Checked = True Then
                    MessageBox.Show("You Lose!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' CheckBox1 is cleared before the computer box is unchecked, so the handler
                    ' that this fires runs its checks, finds no computer box checked and shows
                    ' nothing.
                    CheckBox1.Checked = False
                    CScissor.Checked = False
                    TextBox2.Text = Val(TextBox2.Text) + 1
                End If
                If PRock.Checked = True Then
                    MessageBox.Show("You Win!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CScissor.Checked = False
                    TextBox1.Text = Val(TextBox1.Text) + 1
                End If
                If PScissor.Checked = True Then
                    MessageBox.Show("Tie!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CScissor.Checked = False
                    TextBox3.Text = Val(TextBox3.Text) + 1
                End If
            Case 2
                CPaper.Checked = True
                If PPaper.Checked = True Then
                    MessageBox.Show("Tie!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CPaper.Checked = False
                    TextBox3.Text = Val(TextBox3.Text) + 1
                End If
                If PRock.Checked = True Then
                    MessageBox.Show("You Lose!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CPaper.Checked = False
                    TextBox2.Text = Val(TextBox2.Text) + 1
                End If
                If PScissor.Checked = True Then
                    MessageBox.Show("You Win!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CPaper.Checked = False
                    TextBox1.Text = Val(TextBox1.Text) + 1
                End If
            Case 3
                CRock.Checked = True
                If PPaper.Checked = True Then
                    MessageBox.Show("You Win!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CRock.Checked = False
                    TextBox1.Text = Val(TextBox1.Text) + 1
                End If
                If PRock.Checked = True Then
                    MessageBox.Show("Tie!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CRock.Checked = False
                    TextBox3.Text = Val(TextBox3.Text) + 1
                End If
                If PScissor.Checked = True Then
                    MessageBox.Show("You Lose!", "Result", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CheckBox1.Checked = False
                    CRock.Checked = False
                    TextBox2.Text = Val(TextBox2.Text) + 1
                End If
        End Select
    End Sub

    ''' <summary>
    ''' All three computer-box handlers share one body and test every box, so whichever box the user
    ''' clicks, it is unchecked with a warning. That uncheck fires the handler again, which then
    ''' finds nothing checked and stops.
    ''' </summary>
    Private Sub CPaper_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CPaper.CheckedChanged
        ' During a round BtnPlay_Click sets this flag, so the computer's own pick is left alone.
        If CheckBox1.Checked = True Then
            Exit Sub
        End If
        If CPaper.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CPaper.Checked = False
        End If
        If CRock.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CRock.Checked = False
        End If
        If CScissor.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CScissor.Checked = False
        End If
    End Sub

    Private Sub CRock_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CRock.CheckedChanged
        If CheckBox1.Checked = True Then
            Exit Sub
        End If
        If CPaper.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CPaper.Checked = False
        End If
        If CRock.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CRock.Checked = False
        End If
        If CScissor.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CScissor.Checked = False
        End If
    End Sub

    Private Sub CScissor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CScissor.CheckedChanged
        If CheckBox1.Checked = True Then
            Exit Sub
        End If
        If CPaper.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CPaper.Checked = False
        End If
        If CRock.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CRock.Checked = False
        End If
        If CScissor.Checked = True Then
            MessageBox.Show("Illegal Move!", "Game", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CScissor.Checked = False
        End If
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Empty text is read by Val as 0, so the next result in each box starts again from 1.
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
    End Sub


    Private Sub RPS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form closes only after the message box is dismissed.
        MessageBox.Show("Thank You for Playing!", "How Did You Find This?", MessageBoxButtons.OK, MessageBoxIcon.Question)
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Each click makes and shows a new Magnifier without waiting for it, so repeated clicks
        ' open several at once.
        Dim oMagnifier As New Magnifier
        oMagnifier.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Like the Magnifier above, each click opens one more Secret form without waiting for it.
        Dim oSecret As New Secret
        oSecret.Show()
    End Sub
End Class
