''' <summary>
''' Calculates five baseball figures on a Windows Forms window: runs times nine over innings, hits
''' over at-bats, bases over at-bats, weighted total bases, and wins over games played. Each figure
''' has its own button and text boxes. Each Click handler reads its inputs in separate Try blocks.
''' An empty box is highlighted orange-red with white text, filled with "0" and reported in a
''' warning, and text that cannot become a Decimal gets the same highlight with an "Enter Numbers
''' Only" warning. A final Try block then computes the result and writes "N/A" or "Overflow" into
''' the output box instead of letting the exception escape. GotFocus handlers clear the highlight
''' when the user returns to a box, loading the form briefly paints a splash window, and clicking
''' the status strip opens an About window.
''' </summary>
Public Class BSC


    ''' <summary>
    ''' Both locals start at 0. When a box is empty or fails to convert, the variable stays 0 and
    ''' the calculation at the end still runs with it, so a bad input never stops the handler early.
    ''' </summary>
    Private Sub btnCalculateERA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateERA.Click
        Dim RunsAllowed As Decimal
        Dim InningsPitched As Decimal

        Try
            ' An empty box is refilled with "0", so the next click converts cleanly. The
            ' orange-red highlight stays until the box regains focus.
            If txtRunsAllowed.Text = "" Then
                txtRunsAllowed.BackColor = Color.OrangeRed
                txtRunsAllowed.ForeColor = Color.White
                txtRunsAllowed.Text = "0"
                MessageBox.Show("Please Input Runs Allowed", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                ' This is an implicit String-to-Decimal conversion. Non-numeric text raises
                ' InvalidCastException and a value beyond Decimal's range raises
                ' OverflowException, and the filtered Catch below handles both.
                RunsAllowed = txtRunsAllowed.Text

            End If

        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            ' Only conversion failures reach here. The text is left as typed so the user can
            ' correct it, and RunsAllowed keeps its default of 0.
            txtRunsAllowed.BackColor = Color.OrangeRed
            txtRunsAllowed.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtInningsPitched.Text = "" Then
                txtInningsPitched.BackColor = Color.OrangeRed
                txtInningsPitched.ForeColor = Color.White
                txtInningsPitched.Text = "0"
                MessageBox.Show("Please Input Innings Pitched", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                ' Converts the same way as runs allowed. A "0" here, whether typed or filled in
                ' above, leads to division by zero in the final block.
                InningsPitched = txtInningsPitched.Text

            End If

        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtInningsPitched.BackColor = Color.OrangeRed
            txtInningsPitched.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


        Try
            Dim ERA As Decimal
            ' Worked example: 20 runs over 60 innings gives 180 / 60 = 3, shown as "3". Zero
            ' innings raises DivideByZeroException, and the Catch below turns it into "N/A".
            ' Because Decimal is used, the quotient keeps its fractional digits.
            ERA = (RunsAllowed * 9) / InningsPitched
            ' The Decimal result becomes text through an implicit conversion that uses the current
            ' culture's number format.
            txtERA.Text = ERA

            ' The status label text is set only when the division succeeds, because any exception
            ' above skips this line.
            status1.Text = "ERA: "

        Catch ex As InvalidCastException
            txtERA.Text = "N/A"
        Catch ex As DivideByZeroException
            txtERA.Text = "N/A"

        Catch ex As OverflowException
            txtERA.Text = "Overflow"
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same read-validate-compute pattern as the ERA handler. Each input has its own Try
    ''' block, so a failure in the hits box still lets the at-bats box be checked and warned about.
    ''' </summary>
    Private Sub btnCalculateAVG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateAVG.Click
        Dim TotalHits As Decimal
        Dim OfficialatBats As Decimal

        Try
            If txtTotalHits.Text = "" Then
                ' Here the box is filled before it is recoloured, but the result matches the ERA
                ' handler: "0" text, highlight, then the warning.
                txtTotalHits.Text = "0"
                txtTotalHits.BackColor = Color.OrangeRed
                txtTotalHits.ForeColor = Color.White
                MessageBox.Show("Please Input Total Hits", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else
                TotalHits = txtTotalHits.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtTotalHits.BackColor = Color.OrangeRed
            txtTotalHits.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtOfficialatBats.Text = "" Then
                txtOfficialatBats.Text = "0"
                txtOfficialatBats.BackColor = Color.OrangeRed
                txtOfficialatBats.ForeColor = Color.White
                MessageBox.Show("Please Input Official at Bats", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                OfficialatBats = txtOfficialatBats.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtOfficialatBats.BackColor = Color.OrangeRed
            txtOfficialatBats.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            Dim AVG As Decimal
            ' Worked example: 45 hits in 150 at-bats gives 0.3. An empty or zero at-bats box gives
            ' "N/A" through the divide-by-zero Catch.
            AVG = TotalHits / OfficialatBats
            txtAVG.Text = AVG

            status2.Text = "AVG: "

        Catch ex As InvalidCastException
            txtAVG.Text = "N/A"
        Catch ex As DivideByZeroException
            txtAVG.Text = "N/A"

        Catch ex As OverflowException
            txtAVG.Text = "Overflow"
        End Try
    End Sub

    ''' <summary>
    ''' This handler reads its own at-bats box, txtOfficialatBats2, which is separate from the one
    ''' used for the average, so each box must be filled on its own.
    ''' </summary>
    Private Sub btnCalculateSLG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateSLG.Click
        Dim TotalBases As Decimal
        Dim OfficialatBats As Decimal

        Try
            If txtTotalBases.Text = "" Then
                txtTotalBases.Text = "0"
                txtTotalBases.BackColor = Color.OrangeRed
                txtTotalBases.ForeColor = Color.White
                MessageBox.Show("Please Input Total Bases", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                TotalBases = txtTotalBases.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtTotalBases.BackColor = Color.OrangeRed
            txtTotalBases.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtOfficialatBats2.Text = "" Then
                txtOfficialatBats2.Text = "0"
                txtOfficialatBats2.BackColor = Color.OrangeRed
                txtOfficialatBats2.ForeColor = Color.White
                MessageBox.Show("Please Input Official at Bats", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                OfficialatBats = txtOfficialatBats2.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtOfficialatBats2.BackColor = Color.OrangeRed
            txtOfficialatBats2.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            Dim SLG As Decimal
            ' Worked example: 270 total bases over 150 at-bats gives 1.8. A failed conversion of
            ' either box leaves that value at 0.
            SLG = TotalBases / OfficialatBats
            txtSLG.Text = SLG

            status3.Text = "SLG: "

        Catch ex As InvalidCastException
            txtSLG.Text = "N/A"
        Catch ex As DivideByZeroException
            txtSLG.Text = "N/A"

        Catch ex As OverflowException
            txtSLG.Text = "Overflow"
        End Try
    End Sub

    ''' <summary>
    ''' The locals declared inside these four checks live only within their Else blocks. The sum at
    ''' the end reads the box text again, so what these checks contribute is the "0" written into
    ''' empty boxes, the highlight and the warnings.
    ''' </summary>
    Private Sub btnCalculateTB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateTB.Click
        Try
            If txtSingle.Text = "" Then
                txtSingle.Text = "0"
                txtSingle.BackColor = Color.OrangeRed
                txtSingle.ForeColor = Color.White
                MessageBox.Show("Please Input Singles", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else

                ' A successful conversion here only confirms the text is numeric. An invalid entry
                ' is reported, then read again by the sum below.
                Dim Singles As Decimal = txtSingle.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtSingle.BackColor = Color.OrangeRed
            txtSingle.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtDouble.Text = "" Then
                txtDouble.Text = "0"
                txtDouble.BackColor = Color.OrangeRed
                txtDouble.ForeColor = Color.White
                MessageBox.Show("Please Input Doubles", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                Dim Doubles As Decimal = txtDouble.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtDouble.BackColor = Color.OrangeRed
            txtDouble.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtTriple.Text = "" Then
                txtTriple.Text = "0"
                txtTriple.BackColor = Color.OrangeRed
                txtTriple.ForeColor = Color.White
                MessageBox.Show("Please Input Triples", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim Triples As Decimal = txtTriple.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtTriple.BackColor = Color.OrangeRed
            txtTriple.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtHomeRuns.Text = "" Then
                txtHomeRuns.Text = "0"
                txtHomeRuns.BackColor = Color.OrangeRed
                txtHomeRuns.ForeColor = Color.White
                MessageBox.Show("Please Input Home Runs", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else

                Dim HomeRuns As Decimal = txtHomeRuns.Text

            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtHomeRuns.BackColor = Color.OrangeRed
            txtHomeRuns.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


        Try
            Dim TB As Double

            ' Each String operand is converted to Double for the multiplication. Worked example:
            ' 10 singles, 3 doubles, 1 triple and 2 home runs give 10 + 6 + 3 + 8 = 27.
            ' Non-numeric text in any box raises InvalidCastException here, and the result becomes
            ' "N/A".
            TB = (1 * txtSingle.Text) + (2 * txtDouble.Text) + (3 * txtTriple.Text) + (4 * txtHomeRuns.Text)
            txtTB.Text = TB

            ' This line is reached only if every box converted, so the label and result always
            ' appear together.
            status4.Text = "TB: "

        Catch ex As InvalidCastException
            txtTB.Text = "N/A"
        Catch ex As DivideByZeroException
            txtTB.Text = "N/A"

        Catch ex As OverflowException
            txtTB.Text = "Overflow"
        End Try
    End Sub
    ''' <summary>
    ''' Divides wins by games played. Unlike the other handlers, an empty input also writes "N/A" to
    ''' the result straight away.
    ''' </summary>
    Private Sub btnCalculatePCT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculatePCT.Click
        Dim Won As Decimal
        Dim Lost As Decimal

        Try
            If txtWon.Text = "" Then
                txtWon.Text = "0"
                txtWon.BackColor = Color.OrangeRed
                txtWon.ForeColor = Color.White
                ' This early "N/A" is overwritten whenever the final division succeeds. For
                ' example, an empty Won box with 5 in Lost gives 0 / 5 = 0, so "0" replaces "N/A".
                txtPCT.Text = "N/A"

                MessageBox.Show("Please Input Games Won", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else
                Won = txtWon.Text
            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtWon.BackColor = Color.OrangeRed
            txtWon.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            If txtLost.Text = "" Then
                txtLost.Text = "0"
                txtLost.BackColor = Color.OrangeRed
                txtLost.ForeColor = Color.White
                txtPCT.Text = "N/A"

                MessageBox.Show("Please Input Games Lost", "Lack of Data", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else
                ' If Lost fails to convert, it stays 0, so a valid Won alone gives Won / Won = 1.
                Lost = txtLost.Text
            End If
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            txtLost.BackColor = Color.OrangeRed
            txtLost.ForeColor = Color.White
            MessageBox.Show("Enter Numbers Only", "Input Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        Try
            Dim PCT As Decimal
            ' Worked example: 6 won and 4 lost gives 6 / 10 = 0.6. When both are 0 the divisor is
            ' zero, and the Catch below shows "N/A".
            PCT = Won / (Won + Lost)
            txtPCT.Text = PCT

            status5.Text = "PCT: "

        Catch ex As InvalidCastException
            txtPCT.Text = "N/A"
        Catch ex As DivideByZeroException
            txtPCT.Text = "N/A"

        Catch ex As OverflowException
            txtPCT.Text = "Overflow"
        End Try
    End Sub
    ''' <summary>
    ''' Setting Color.Empty makes the box fall back to its default colours. This undoes the
    ''' highlight the Click handlers apply, each time the user enters the box.
    ''' </summary>
    Private Sub txtInningsPitched_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInningsPitched.GotFocus
        txtInningsPitched.BackColor = Color.Empty
        txtInningsPitched.ForeColor = Color.Empty

    End Sub
    Private Sub txtRunsAllowed_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRunsAllowed.GotFocus
        txtRunsAllowed.BackColor = Color.Empty
        txtRunsAllowed.ForeColor = Color.Empty

    End Sub
    Private Sub txtTotalHits_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalHits.GotFocus
        txtTotalHits.BackColor = Color.Empty
        txtTotalHits.ForeColor = Color.Empty

    End Sub
    Private Sub txtOfficialatBats_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOfficialatBats.GotFocus
        txtOfficialatBats.BackColor = Color.Empty
        txtOfficialatBats.ForeColor = Color.Empty

    End Sub
    Private Sub txtTotalBases_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalBases.GotFocus
        txtTotalBases.BackColor = Color.Empty
        txtTotalBases.ForeColor = Color.Empty

    End Sub

    ''' <summary>
    ''' This handler resets the second at-bats box, which is separate from txtOfficialatBats.
    ''' </summary>
    Private Sub txtOfficialatBats2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOfficialatBats2.GotFocus
        txtOfficialatBats2.BackColor = Color.Empty
        txtOfficialatBats2.ForeColor = Color.Empty

    End Sub
    Private Sub txtSingle_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSingle.GotFocus
        txtSingle.BackColor = Color.Empty
        txtSingle.ForeColor = Color.Empty

    End Sub
    Private Sub txtDouble_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDouble.GotFocus
        txtDouble.BackColor = Color.Empty
        txtDouble.ForeColor = Color.Empty

    End Sub
    Private Sub txtTriple_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTriple.GotFocus
        txtTriple.BackColor = Color.Empty
        txtTriple.ForeColor = Color.Empty

    End Sub
    Private Sub txtHomeRuns_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHomeRuns.GotFocus
        txtHomeRuns.BackColor = Color.Empty
        txtHomeRuns.ForeColor = Color.Empty

    End Sub
    Private Sub txtWon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWon.GotFocus
        txtWon.BackColor = Color.Empty
        txtWon.ForeColor = Color.Empty

    End Sub
    ''' <summary>
    ''' The Won and Lost boxes are reset the same way. The "N/A" left in the result box stays until
    ''' the next calculation.
    ''' </summary>
    Private Sub txtLost_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLost.GotFocus
        txtLost.BackColor = Color.Empty
        txtLost.ForeColor = Color.Empty

    End Sub
    ''' <summary>
    ''' This runs for any item clicked on the status strip. Each click creates a new About window
    ''' and shows it modelessly, so several can be open at once.
    ''' </summary>
    Private Sub Status_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles status.ItemClicked
        Dim abt As About = New About
        abt.Show()
    End Sub

    Private Sub BSC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Refresh forces the splash to paint immediately. This is needed because pending paint
        ' messages are not handled while Load is still running.
        Dim splashForm As New Splash()
        splashForm.Show()
        splashForm.Refresh()
        splashForm.Refresh()
        ' The splash is hidden right after painting, so it is visible only while Load runs, and
        ' the main form appears once Load returns.
        splashForm.Hide()
    End Sub

End Class
