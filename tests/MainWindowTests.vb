Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program as it starts, through My.MyApplication, on a thread of its own, and works its
''' main window as a user would. All tests sit in this one class so that xunit runs them in turn.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Maps each hand to the two hands it defeats. The round test uses it to work out which outcome
    ''' the label should show.
    ''' </summary>
    Private Shared ReadOnly Beats As New Dictionary(Of String, String()) From {
        {"Rock", {"Scissors", "Lizard"}},
        {"Paper", {"Rock", "Spock"}},
        {"Scissors", {"Paper", "Lizard"}},
        {"Lizard", {"Paper", "Spock"}},
        {"Spock", {"Rock", "Scissors"}}}

    ''' <summary>Starts the program, hands its main window to work once it shows, then closes it.</summary>
    Private Shared Sub WithMainWindow(work As Action(Of frmRPSLS))
        ' Starts out non-null so that a window that never appears still fails the test. The tick
        ' handler clears it only after it has found the main form.
        Dim failure As Exception = New Exception("the main window never showed")
        Dim ui As New Thread(
            Sub()
                ' Created on the UI thread itself, because Run below blocks that thread with the
                ' message loop until the main form closes.
                Dim start As New WindowsApplication1.My.MyApplication()
                ' A Windows Forms timer ticks on this thread's message loop. It therefore fires
                ' only once Run is pumping messages, which is after the main form has been set up.
                Dim shown As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler shown.Tick,
                    Sub()
                        ' Stopped first so the handler runs once, even if work pumps messages
                        ' while a modal box is open.
                        shown.Stop()
                        ' Single throws unless exactly one main form is open.
                        Dim main = Application.OpenForms.OfType(Of frmRPSLS)().Single()
                        Try
                            failure = Nothing
                            work(main)
                        Catch ex As Exception
                            failure = ex
                        Finally
                            ' Closing the main form ends the message loop, so Run returns and the
                            ' thread can finish. The IsDisposed check covers work that has already
                            ' closed it, such as File > Exit.
                            If Not main.IsDisposed Then main.Close()
                        End Try
                    End Sub
                shown.Start()
                Try
                    ' Blocks until the main form closes. An exception from the program's start or
                    ' loop replaces any earlier failure.
                    start.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment, and the state must be set before Start.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ' The two-minute limit catches a loop that never ends, such as a question box left
        ' unanswered.
        Assert.True(ui.Join(TimeSpan.FromMinutes(2)), "the program did not end")
        ' Rethrows on the test thread, because an exception on the UI thread would not reach
        ' xunit.
        If failure IsNot Nothing Then Throw New Exception("in the main window", failure)
    End Sub

    ''' <summary>Answers the next question box, and returns its title once answered.</summary>
    Private Shared Function Answer(reply As DialogResult) As Func(Of String)
        Dim title As String = Nothing
        ' Must be started before the click, because PerformClick does not return while the box is
        ' open. This timer then ticks inside the box's own message loop.
        Dim answering As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler answering.Tick,
            Sub()
                ' Picks the first open form shown modally, and keeps polling every 100 ms until
                ' one appears.
                Dim question = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If question Is Nothing Then Return
                answering.Stop()
                title = question.Text
                ' Setting DialogResult on a modal form closes it with that answer.
                question.DialogResult = reply
            End Sub
        answering.Start()
        ' The title is read later through this closure. It stays Nothing if no box was answered.
        Return Function() title
    End Function

    ''' <summary>
    ''' Compares only the top-left pixel, so two images that share that pixel count as the same.
    ''' </summary>
    Private Shared Function Shows(button As Control, image As Bitmap) As Boolean
        Return CType(button.BackgroundImage, Bitmap).GetPixel(0, 0) = image.GetPixel(0, 0)
    End Function

    ''' <summary>
    ''' The order wins, losses, ties matches the outcome index used in the round test.
    ''' </summary>
    Private Shared Function Tally(main As frmRPSLS) As String()
        Return {main.lblNumWins.Text, main.lblNumLosses.Text, main.lblNumTies.Text}
    End Function

    Private Shared Function Hands(main As frmRPSLS) As (Name As String, Button As Button, Plain As Bitmap, Over As Bitmap, YourPick As Label)()
        Return {("Rock", main.btnRock, WindowsApplication1.My.Resources.rock, WindowsApplication1.My.Resources.rockOver, main.lblYourPickRock),
                ("Paper", main.btnPaper, WindowsApplication1.My.Resources.paper, WindowsApplication1.My.Resources.paperOver, main.lblYourPickPap),
                ("Scissors", main.btnScissors, WindowsApplication1.My.Resources.scissors, WindowsApplication1.My.Resources.scissorsOver, main.lblYourPickSci),
                ("Lizard", main.btnLizard, WindowsApplication1.My.Resources.lizard, WindowsApplication1.My.Resources.lizardOver, main.lblYourPickLiz),
                ("Spock", main.btnSpock, WindowsApplication1.My.Resources.spock, WindowsApplication1.My.Resources.spockOver, main.lblYourPickSpo)}
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        WithMainWindow(
            Sub(main)
                Assert.Equal("Rock, Paper, Scissors, Lizard, Spock", main.Text)
                Assert.True(main.Visible)
                Assert.All(Hands(main), Sub(hand) Assert.True(hand.Button.Visible AndAlso Shows(hand.Button, hand.Plain)))
                Assert.Equal("Pick your poison", main.lblOutcome.Text)
                Assert.Equal({"0", "0", "0"}, Tally(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub HoverShowsTheOverImage()
        ' OnMouseEnter and OnMouseLeave are protected, so reflection calls them to raise the
        ' events without a real mouse.
        Dim raise = Function(name As String) GetType(Control).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic)
        WithMainWindow(
            Sub(main)
                For Each hand In Hands(main)
                    raise("OnMouseEnter").Invoke(hand.Button, {EventArgs.Empty})
                    Assert.True(Shows(hand.Button, hand.Over), hand.Name & " over")
                    raise("OnMouseLeave").Invoke(hand.Button, {EventArgs.Empty})
                    Assert.True(Shows(hand.Button, hand.Plain), hand.Name & " plain")
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub EachHandPlaysARoundByTheRules()
        WithMainWindow(
            Sub(main)
                For Each hand In Hands(main)
                    ' Snapshot of the counts before the round, adjusted below by the expected
                    ' outcome.
                    Dim expected = Tally(main)
                    Dim asked = Answer(DialogResult.Yes)
                    Dim spin = Stopwatch.StartNew()
                    hand.Button.PerformClick()
                    Assert.Equal("Warning", asked())
                    Assert.True(spin.ElapsedMilliseconds >= 3000, "the spin lasts about 3 s")

                    Dim computer = main.lblCompPick.Text
                    Assert.True(main.lblCompPick.Visible)
                    ' 0 means a win, 1 a loss and 2 a tie. For example, Rock against Lizard gives
                    ' 0 because Beats("Rock") holds Lizard, while Rock against Paper gives 1.
                    Dim outcome = If(computer = hand.Name, 2, If(Beats(hand.Name).Contains(computer), 0, 1))
                    Assert.Equal({"You Win!", "You Lose!", "Tie game!"}(outcome), main.lblOutcome.Text)
                    ' Bumps only that count: a win from {"0","0","0"} expects {"1","0","0"}.
                    expected(outcome) = (CInt(expected(outcome)) + 1).ToString()
                    Assert.Equal(expected, Tally(main))
                    ' After each round every button must be back to its plain image, with its
                    ' your-pick label hidden.
                    Assert.All(Hands(main), Sub(h) Assert.True(Shows(h.Button, h.Plain) AndAlso Not h.YourPick.Visible, h.Name & " reset"))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub NoPlaysNothing()
        WithMainWindow(
            Sub(main)
                ' Answering No must leave the window exactly as it started.
                Dim asked = Answer(DialogResult.No)
                main.btnRock.PerformClick()
                Assert.Equal("Warning", asked())
                Assert.Equal("Pick your poison", main.lblOutcome.Text)
                Assert.False(main.lblCompPick.Visible)
                Assert.False(main.lblYourPickRock.Visible)
                Assert.Equal({"0", "0", "0"}, Tally(main))
            End Sub)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        WithMainWindow(
            Sub(main)
                main.ExitToolStripMenuItem.PerformClick()
                ' The Finally in WithMainWindow then skips Close because the form is already
                ' disposed.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub HowToPlayOpensTheRulesEachTime()
        WithMainWindow(
            Sub(main)
                ' Runs twice to check that the rules open again after being closed.
                For Each time In {"first", "again"}
                    main.HowToPlayToolStripMenuItem.PerformClick()
                    Dim help = Application.OpenForms.OfType(Of frmHowTo)().Single()
                    Assert.True(help.Visible, time)
                    Assert.Contains("Spock vaporizes Rock", help.rtxRules.Text)
                    Assert.NotNull(help.picGameLogic.Image)
                    ' Closed so that on the next pass Single finds only the newly opened form.
                    help.Close()
                Next
            End Sub)
    End Sub
End Class
