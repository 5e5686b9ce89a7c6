<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the real forms, the program's own default instances, as a player would.
Public Class GameTests
    ''' <summary>
    ''' Default instances are reused between tests; after one is disposed, the next read of
    ''' Forms.frmGame or Forms.frmSetUp makes a new one.
    ''' </summary>
    Private ReadOnly Forms As myMemory_Game.My.MyProject.MyForms = myMemory_Game.My.MyProject.Forms

    ' Fresh forms for each test; the setup window is shown as the program's start shows it.
    Public Sub New()
        ' Tests run one at a time, and xUnit builds a new GameTests before each test. Disposing
        ' both forms here means no board, score or name text carries over from the previous test.
        Forms.frmGame.Dispose()
        Forms.frmSetUp.Dispose()
        Forms.frmSetUp.Show()
    End Sub

    ''' <summary>
    ''' Passing Nothing for size leaves the size buttons as the new setup form has them. A
    ''' delayIndex of -1 clears the delay choice. The second name is always "Bob".
    ''' </summary>
    Private Function StartGame(size As RadioButton, name1 As String, yes As Boolean, delayIndex As Integer) As frmGame
        Dim setUp = Forms.frmSetUp
        If size IsNot Nothing Then size.Checked = True
        setUp.txtName1.Text = name1
        setUp.txtName2.Text = "Bob"
        setUp.rbtnYes.Checked = yes
        setUp.cmbDelay.SelectedIndex = delayIndex
        ' The start handler runs inside PerformClick, so Forms.frmGame is already the board it
        ' showed when this returns.
        setUp.btnStart.PerformClick()
        Return Forms.frmGame
    End Function

    Private Function Cards(game As frmGame) As PictureBox()
        ' Sorting by Tag lines each card up with its entry in ImageNums, so Cards(game)(0) is the
        ' card with Tag 0. Every PictureBox on the form must carry a numeric Tag.
        Return game.Controls.OfType(Of PictureBox)().OrderBy(Function(pb) CInt(pb.Tag)).ToArray()
    End Function

    ' The picture number under each card, by the card's Tag.
    Private Function Faces(game As frmGame) As Integer()
        Return CType(GetType(frmGame).GetField("ImageNums", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(game), Integer())
    End Function

    ''' <summary>
    ''' PictureBox has no PerformClick, so the protected OnClick is called to raise Click. This
    ''' happens whether or not the card is enabled, so the game's own handler decides what a click
    ''' on a matched card does.
    ''' </summary>
    Private Sub ClickCard(card As PictureBox)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(card, {EventArgs.Empty})
    End Sub

    Private Function PairOf(game As frmGame, card As PictureBox) As PictureBox
        Dim faceNums = Faces(game)
        ' First throws if the card has no partner, which would mean a face was dealt only once.
        Return Cards(game).First(Function(c) c IsNot card AndAlso faceNums(CInt(c.Tag)) = faceNums(CInt(card.Tag)))
    End Function

    Private Function MissOf(game As frmGame, card As PictureBox) As PictureBox
        Dim faceNums = Faces(game)
        ' The card itself can never pass this test, so no self-check is needed.
        Return Cards(game).First(Function(c) faceNums(CInt(c.Tag)) <> faceNums(CInt(card.Tag)))
    End Function

    Private Sub FindAllPairs(game As frmGame)
        ' Cards already matched earlier in the loop are disabled and skipped. On a 12-card board
        ' this clicks six pairs, each a match, so no miss delay is ever waited out.
        For Each card In Cards(game)
            If card.Enabled Then
                ClickCard(card)
                ClickCard(PairOf(game, card))
            End If
        Next
    End Sub

    <Fact>
    Public Sub Start_OpensTheSetupWindow()
        Dim app As New myMemory_Game.My.MyApplication()
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm and MainForm are protected, so both are reached by reflection on a new
        ' application object.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim mainForm = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), Form)
        Assert.Same(Forms.frmSetUp, mainForm)
        Assert.Equal("VALROVO Concentration Game: Setting Up", mainForm.Text)
    End Sub

    <Fact>
    Public Sub Start_WithChoices_OpensACoveredBoardWithEachPictureTwice()
        Dim game = StartGame(Forms.frmSetUp.rbtn24, "Ann", True, 0)
        Assert.False(Forms.frmSetUp.Visible)
        Assert.True(game.Visible)
        Assert.Equal("VALROVO Concentration Game", game.Text)
        Dim board = Cards(game)
        Assert.Equal(24, board.Length)
        ' The covered face is the exact Image object held by Form3.door, so covers are compared by
        ' reference.
        Assert.All(board, Sub(c) Assert.Same(Forms.Form3.door.Image, c.Image))
        Assert.Equal(4, board.Select(Function(c) c.Top).Distinct().Count())
        Assert.Equal(6, board.Select(Function(c) c.Left).Distinct().Count())
        Dim faceNums = Faces(game)
        ' 24 cards hold 12 pictures, and each number from 1 to 12 must appear on exactly two
        ' cards.
        Assert.All(Enumerable.Range(1, 12), Sub(n) Assert.Equal(2, board.Count(Function(c) faceNums(CInt(c.Tag)) = n)))
        Assert.Contains(player, {"Ann", "Bob"})
        Assert.Equal(player + ", it is your turn", game.lblTurn.Text)
        Assert.Equal("Ann's score: 0", game.lblPlayer1Score.Text)
        Assert.Equal("Bob's score: 0", game.lblPlayer2Score.Text)
        Assert.True(stillYourTurnAfterAMatch)
        Assert.Equal(1000, delay)
    End Sub

    <Fact>
    Public Sub Start_WithNothingChosen_UsesTheDefaults()
        ' With nothing chosen the board has 12 cards in 3 rows, player one is "Player 1", and the
        ' delay is 2000 ms.
        Dim game = StartGame(Nothing, "", False, -1)
        Assert.Equal(12, Cards(game).Length)
        Assert.Equal(3, Cards(game).Select(Function(c) c.Top).Distinct().Count())
        Assert.Equal("Player 1", player1)
        Assert.False(stillYourTurnAfterAMatch)
        Assert.Equal(2000, delay)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Match_StaysFaceUpAndScores_TurnStaysOnlyWithYes(yes As Boolean)
        Dim game = StartGame(Forms.frmSetUp.rbtn12, "Ann", yes, 0)
        Dim first = player
        Dim card = Cards(game)(0), pair = PairOf(game, card)
        ClickCard(card)
        ClickCard(pair)
        Assert.False(card.Enabled)
        Assert.False(pair.Enabled)
        Assert.NotSame(Forms.Form3.door.Image, card.Image)
        Assert.Same(card.Image, pair.Image)
        Assert.Contains(first + "'s score: 1", {game.lblPlayer1Score.Text, game.lblPlayer2Score.Text})
        ' With yes the turn stays with the matcher. With no it passes, so player equals first
        ' exactly when yes is True.
        Assert.Equal(yes, player = first)
        Assert.Equal(player + ", it is your turn.", game.lblTurn.Text)
    End Sub

    <Fact>
    Public Sub Miss_StaysForTheDelayThenCoversBothAndPassesTheTurn()
        Dim game = StartGame(Forms.frmSetUp.rbtn12, "Ann", True, 0)
        Dim first = player
        Dim card = Cards(game)(0), other = MissOf(game, card)
        ClickCard(card)
        ' Timing starts after the first pick, so only the second click is measured. Its 900 to
        ' 5000 ms range around a 1000 ms delay shows the click returns only after the wait.
        Dim watch = Diagnostics.Stopwatch.StartNew()
        ClickCard(other)
        Assert.InRange(watch.ElapsedMilliseconds, 900, 5000)
        Assert.Same(Forms.Form3.door.Image, card.Image)
        Assert.Same(Forms.Form3.door.Image, other.Image)
        ' Even with "Yes" chosen, a miss passes the turn.
        Assert.NotEqual(first, player)
        Assert.Equal(player + ", it is your turn.", game.lblTurn.Text)
        Assert.Equal("Ann's score: 0", game.lblPlayer1Score.Text)
    End Sub

    <Fact>
    Public Sub FirstCardClickedAgain_IsNotTheSecondPick()
        Dim game = StartGame(Forms.frmSetUp.rbtn12, "Ann", True, 0)
        Dim card = Cards(game)(0)
        ClickCard(card)
        ' A second click on the same card must not count as the second pick, so the card stays
        ' enabled until its real pair is clicked.
        ClickCard(card)
        Assert.True(card.Enabled)
        ClickCard(PairOf(game, card))
        Assert.False(card.Enabled)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub LastPair_ShowsTheWinnerOrATie_AndFurtherClicksChangeNothing(yes As Boolean)
        Dim game = StartGame(Forms.frmSetUp.rbtn12, "Ann", yes, 0)
        Dim first = player
        FindAllPairs(game)
        ' With "Yes" the first player finds all six pairs; with "No" the turn alternates, three each.
        Assert.Equal(If(yes, "Congratulations, " + first + ", you won.", "You tied."), game.lblResult.Text)
        ' After the game ends, a click must leave the turn text unchanged and no card may go back
        ' to the cover.
        Dim turn = game.lblTurn.Text
        ClickCard(Cards(game)(0))
        Assert.Equal(turn, game.lblTurn.Text)
        Assert.All(Cards(game), Sub(c) Assert.NotSame(Forms.Form3.door.Image, c.Image))
    End Sub

    <Fact>
    Public Sub PlayAgain_ReturnsToTheSetUpWindow_AndStartsAFreshBoardWithTheSameDelay()
        Dim game = StartGame(Forms.frmSetUp.rbtn12, "Ann", True, 0)
        FindAllPairs(game)
        Assert.True(game.btnPlayAgain.Visible)
        game.btnPlayAgain.PerformClick()
        ' Play again disposes this board, so the next read of Forms.frmGame makes a new one. The
        ' setup form keeps its fields, so the name and delay index chosen before are still set.
        Assert.True(game.IsDisposed)
        Assert.True(Forms.frmSetUp.Visible)
        Assert.Equal("Ann", Forms.frmSetUp.txtName1.Text)
        Forms.frmSetUp.btnStart.PerformClick()
        Assert.NotSame(game, Forms.frmGame)
        Assert.All(Cards(Forms.frmGame), Sub(c) Assert.Same(Forms.Form3.door.Image, c.Image))
        Assert.Equal(1000, delay)
    End Sub
End Class
