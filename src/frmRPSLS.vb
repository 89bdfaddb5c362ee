' Runs a Rock-Paper-Scissors-Lizard-Spock game on a Windows form. Each hand button shows a
' highlighted image while hovered. A click asks for confirmation, records and marks the user's
' hand, then calls playGame. playGame flashes 31 random computer hands through playSound, keeps
' the last one as the computer's pick, scores it against the user's hand and updates the win, loss
' and tie counters. The choices and tallies are form fields kept across rounds, so the counters
' keep growing while the form stays open.
Imports System.Threading

Public Class frmRPSLS

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the rules form modelessly through its default instance, so the game form stays usable
    ''' while the rules are open.
    ''' </summary>
    Private Sub HowToPlayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HowToPlayToolStripMenuItem.Click
        frmHowTo.Show()
    End Sub

    ''' <summary>
    ''' Seeded from the current millisecond only, so the seed is one of 1000 values (0–999).
    ''' </summary>
    Private randomNumber As New Random(Date.Now.Millisecond)
    Private strUserChoice As String = "" 'user chosen hand
    Private strComputerChoice As String = "" 'randomly chosen hand
    ''' <summary>
    ''' Holds the random hands for one spin; playGame fills and reads indices 0 to 30, each a value
    ''' 0–4 meaning Rock, Paper, Scissors, Lizard or Spock in that order.
    ''' </summary>
    Private holder(31) As Integer
    ''' <summary>
    ''' Receives the confirm box's DialogResult as an Integer, which the click handlers compare with
    ''' DialogResult.No.
    ''' </summary>
    Private intMsgresult As Integer
    ''' <summary>
    ''' Running tallies shown in the three count labels; nothing resets them, so they count every
    ''' round since the form opened.
    ''' </summary>
    Private intWins As Integer = 0
    Private intLosses As Integer = 0
    Private intTies As Integer = 0

    ''' <summary>
    ''' Hover handlers swap each button to its "Over" image on enter and back to the plain image on
    ''' leave; the click handlers and playGame use the same resource pairs.
    ''' </summary>
    Private Sub btnRock_MouseEnter(sender As Object, e As EventArgs) Handles btnRock.MouseEnter
        btnRock.BackgroundImage = My.Resources.rockOver
    End Sub

    Private Sub btnRock_MouseLeave(sender As Object, e As EventArgs) Handles btnRock.MouseLeave
        btnRock.BackgroundImage = My.Resources.rock
    End Sub

    Private Sub btnPaper_MouseEnter(sender As Object, e As EventArgs) Handles btnPaper.MouseEnter
        btnPaper.BackgroundImage = My.Resources.paperOver
    End Sub

    Private Sub btnPaper_MouseLeave(sender As Object, e As EventArgs) Handles btnPaper.MouseLeave
        btnPaper.BackgroundImage = My.Resources.paper
    End Sub

    Private Sub btnScissors_MouseEnter(sender As Object, e As EventArgs) Handles btnScissors.MouseEnter
        btnScissors.BackgroundImage = My.Resources.scissorsOver
    End Sub

    Private Sub btnScissorsMouseLeave(sender As Object, e As EventArgs) Handles btnScissors.MouseLeave
        btnScissors.BackgroundImage = My.Resources.scissors
    End Sub

    Private Sub btnLizard_MouseEnter(sender As Object, e As EventArgs) Handles btnLizard.MouseEnter
        btnLizard.BackgroundImage = My.Resources.lizardOver
    End Sub

    Private Sub btnLizard_MouseLeave(sender As Object, e As EventArgs) Handles btnLizard.MouseLeave
        btnLizard.BackgroundImage = My.Resources.lizard
    End Sub

    Private Sub btnSpock_MouseEnter(sender As Object, e As EventArgs) Handles btnSpock.MouseEnter
        btnSpock.BackgroundImage = My.Resources.spockOver
    End Sub

    Private Sub btnSpock_MouseLeave(sender As Object, e As EventArgs) Handles btnSpock.MouseLeave
        btnSpock.BackgroundImage = My.Resources.spock
    End Sub

    ''' <summary>
    ''' Called once per flashed hand with the loop index y. Refresh paints the new picture before
    ''' the thread sleeps, since Sleep blocks the UI thread and no paint runs meanwhile. The tick
    ''' plays in Background mode, so the call does not wait for the clip to end. Indices 24 to 29
    ''' lengthen the pause from 100 to 600 ms; every other index, including 30, waits 50 ms. Over a
    ''' full spin that is 25×50 + 100+150+200+300+400+600 = 1250 + 1750 = 3000 ms.
    ''' </summary>
    Private Sub playSound(ByVal y)
        Me.Refresh()
        My.Computer.Audio.Play(My.Resources.tick, AudioPlayMode.Background)
        Select Case y
            Case 24
                Thread.Sleep(100)
            Case 25
                Thread.Sleep(150)
            Case 26
                Thread.Sleep(200)
            Case 27
                Thread.Sleep(300)
            Case 28
                Thread.Sleep(400)
            Case 29
                Thread.Sleep(600)
            Case Else
                Thread.Sleep(50)
        End Select
    End Sub

    ''' <summary>
    ''' Runs entirely on the UI thread, so the form does not respond to input for the roughly
    ''' three-second spin.
    ''' </summary>
    Private Sub playGame()
        ' Hides the previous round's result and computer pick before the new spin starts.
        lblOutcome.Visible = False
        lblCompPick.Visible = False
        ' Random.Next(0, 5) excludes the upper bound, so each entry is 0–4 and matches one of the
        ' Select Case branches below.
        For X = 0 To 30
            holder(X) = randomNumber.Next(0, 5)
        Next
        ' strComputerChoice is overwritten on every pass, so after the loop it holds the hand for
        ' holder(30), which is also the picture left on screen.
        For x = 0 To 30
            Select Case holder(x)
                Case 0
                    'rock
                    picComputerChoice.BackgroundImage = My.Resources.rockOver
                    playSound(x)
                    strComputerChoice = "Rock"
                Case 1
                    'paper
                    picComputerChoice.BackgroundImage = My.Resources.paperOver
                    playSound(x)
                    strComputerChoice = "Paper"
                Case 2
                    'scissors
                    picComputerChoice.BackgroundImage = My.Resources.scissorsOver
                    playSound(x)
                    strComputerChoice = "Scissors"
                Case 3
                    'lizard
                    picComputerChoice.BackgroundImage = My.Resources.lizardOver
                    playSound(x)
                    strComputerChoice = "Lizard"
                Case 4
                    'spock
                    picComputerChoice.BackgroundImage = My.Resources.spockOver
                    playSound(x)
                    strComputerChoice = "Spock"
            End Select
        Next
        lblCompPick.Text = strComputerChoice
        lblCompPick.Visible = True
        'PLAY GAME LOGIC
        If strUserChoice = "Rock" Then
            Select Case strComputerChoice
                Case "Scissors", "Lizard"
                    intWins += 1
                    lblOutcome.Text = "You Win!"
                Case "Spock", "Paper"
                    intLosses += 1
                    lblOutcome.Text = "You Lose!"
                Case Else
                    intTies += 1
                    lblOutcome.Text = "Tie game!"
            End Select
        ElseIf strUserChoice = "Paper" Then
            Select Case strComputerChoice
                Case "Rock", "Spock"
                    intWins += 1
                    lblOutcome.Text = "You Win!"
                Case "Lizard", "Scissors"
                    intLosses += 1
                    lblOutcome.Text = "You Lose!"
                Case Else
                    intTies += 1
                    lblOutcome.Text = "Tie game!"
            End Select
        ElseIf strUserChoice = "Scissors" Then
            Select Case strComputerChoice
                Case "Paper", "Lizard"
                    intWins += 1
                    lblOutcome.Text = "You Win!"
                Case "Rock", "Spock"
                    intLosses += 1
                    lblOutcome.Text = "You Lose!"
                Case Else
                    intTies += 1
                    lblOutcome.Text = "Tie game!"
            End Select
        ElseIf strUserChoice = "Spock" Then
            Select Case strComputerChoice
                Case "Rock", "Scissors"
                    intWins += 1
                    lblOutcome.Text = "You Win!"
                Case "Lizard", "Paper"
                    intLosses += 1
                    lblOutcome.Text = "You Lose!"
                Case Else
                    intTies += 1
                    lblOutcome.Text = "Tie game!"
            End Select
        Else
            Select Case strComputerChoice
                Case "Paper", "Spock"
                    intWins += 1
                    lblOutcome.Text = "You Win!"
                Case "Rock", "Scissors"
                    intLosses += 1
                    lblOutcome.Text = "You Lose!"
                Case Else
                    intTies += 1
                    lblOutcome.Text = "Tie game!"
            End Select
        End If
        lblOutcome.Visible = True

        ' Returns every button to its plain image and hides each "your pick" marker, ready for the
        ' next round.
        btnRock.BackgroundImage = My.Resources.rock
        btnPaper.BackgroundImage = My.Resources.paper
        btnScissors.BackgroundImage = My.Resources.scissors
        btnSpock.BackgroundImage = My.Resources.spock
        btnLizard.BackgroundImage = My.Resources.lizard
        lblYourPickRock.Visible = False
        lblYourPickPap.Visible = False
        lblYourPickLiz.Visible = False
        lblYourPickSpo.Visible = False
        lblYourPickSci.Visible = False
        lblNumWins.Text = intWins.ToString
        lblNumLosses.Text = intLosses.ToString
        lblNumTies.Text = intTies.ToString
        ' Final repaint so the outcome and the new totals appear right away while the click
        ' handler is still running.
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The hand is stored before the question, so strUserChoice changes even when the user answers
    ''' No; nothing reads it then, and the next click overwrites it.
    ''' </summary>
    Private Sub btnRock_Click(sender As Object, e As EventArgs) Handles btnRock.Click
        strUserChoice = "Rock"

        intMsgresult = MessageBox.Show("Are you sure you want to pick " & strUserChoice & "?", "Warning", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Information)
        ' Any answer other than No goes on to play the round.
        If intMsgresult = DialogResult.No Then 'the no button was pressed
            Return
        End If

        btnRock.BackgroundImage = My.Resources.rockOver
        ' Paints the highlighted button now, because playGame blocks the UI thread before a normal
        ' paint could happen.
        Me.Refresh()
        lblYourPickRock.Visible = True
        playGame()
    End Sub

    ''' <summary>
    ''' Same flow as the Rock handler: store the hand, confirm, highlight, show the marker, then
    ''' play.
    ''' </summary>
    Private Sub btnPaper_Click(sender As Object, e As EventArgs) Handles btnPaper.Click
        strUserChoice = "Paper"

        intMsgresult = MessageBox.Show("Are you sure you want to pick " & strUserChoice & "?", "Warning", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Information)
        If intMsgresult = DialogResult.No Then 'the no button was pressed
            Return
        End If

        btnPaper.BackgroundImage = My.Resources.paperOver
        Me.Refresh()
        lblYourPickPap.Visible = True
        playGame()
    End Sub

    ''' <summary>
    ''' Same flow as Rock, using the scissors images and marker.
    ''' </summary>
    Private Sub btnScissors_Click(sender As Object, e As EventArgs) Handles btnScissors.Click
        strUserChoice = "Scissors"

        intMsgresult = MessageBox.Show("Are you sure you want to pick " & strUserChoice & "?", "Warning", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Information)
        If intMsgresult = DialogResult.No Then 'the no button was pressed
            Return
        End If

        btnScissors.BackgroundImage = My.Resources.scissorsOver
        Me.Refresh()
        lblYourPickSci.Visible = True
        playGame()
    End Sub

    ''' <summary>
    ''' Same flow as Rock, using the Spock images and marker.
    ''' </summary>
    Private Sub btnSpock_Click(sender As Object, e As EventArgs) Handles btnSpock.Click
        strUserChoice = "Spock"

        intMsgresult = MessageBox.Show("Are you sure you want to pick " & strUserChoice & "?", "Warning", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Information)
        If intMsgresult = DialogResult.No Then 'the no button was pressed
            Return
        End If

        btnSpock.BackgroundImage = My.Resources.spockOver
        Me.Refresh()
        lblYourPickSpo.Visible = True
        playGame()
    End Sub

    ''' <summary>
    ''' Same flow as Rock; "Lizard" is the hand scored by playGame's final Else branch.
    ''' </summary>
    Private Sub btnLizard_Click(sender As Object, e As EventArgs) Handles btnLizard.Click
        strUserChoice = "Lizard"

        intMsgresult = MessageBox.Show("Are you sure you want to pick " & strUserChoice & "?", "Warning", MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Information)
        If intMsgresult = DialogResult.No Then 'the no button was pressed
            Return
        End If

        btnLizard.BackgroundImage = My.Resources.lizardOver
        Me.Refresh()
        lblYourPickLiz.Visible = True
        playGame()
    End Sub
End Class
