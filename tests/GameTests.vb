''' <summary>
''' Plays whole games through the menu, board and pause forms, checking turn order, stacking, full
''' columns, wins and the leaderboard file. Each test starts from MainMenu via StartGame, clicks
''' column buttons through Play, and reads the game back from the visible discs and the colour of
''' CurrentP. Play answers any dialog a move raises and returns its prompt.
''' </summary>
Public Class GameTests
    <Fact>
    Sub StartGameDropsDiscsInTurnToTheLowestFreeRowOfTheirColumn()
        Run(Sub()
                Dim game = StartGame()
                Assert.True(game.Visible)
                Assert.False(My.Forms.MainMenu.Visible)
                Assert.Equal("Red", ToMove(game))
                Play(game, "1")
                Assert.Equal("Blue", ToMove(game))
                ' Blue then drops into column 1 and Red into column 7, giving the discs Red0,
                ' Blue0 and Red1. Both Red discs sit on the bottom row, and Blue0 sits one row, 80
                ' to 90 pixels, above Red0.
                Play(game, "1,7")
                Assert.Equal("Blue", ToMove(game))
                Assert.Equal(3, Discs(game).Count)
                Assert.Equal("Button1", ColumnOf(game, Disc(game, "Red0")))
                Assert.Equal("Button1", ColumnOf(game, Disc(game, "Blue0")))
                Assert.Equal("Button7", ColumnOf(game, Disc(game, "Red1")))
                Assert.Equal(Disc(game, "Red0").Top, Disc(game, "Red1").Top)
                Assert.InRange(Disc(game, "Red0").Top - Disc(game, "Blue0").Top, 80, 90)
            End Sub)
    End Sub

    <Fact>
    Sub AFullColumnTakesNoSeventhDisc()
        Run(Sub()
                Dim game = StartGame()
                Play(game, "2,2,2,2,2,2")
                ' Six alternating discs fill column 2, and the seventh click only shows this
                ' message: no disc is added and Red stays to move.
                Assert.Equal("You cannot place another disc in this column", Play(game, "2"))
                Assert.Equal(6, Discs(game).Count)
                Assert.Equal("Red", ToMove(game))
            End Sub)
    End Sub

    ''' <summary>
    ''' The cases are a vertical Red line, a bottom-row Blue line and two diagonals, and the prompt
    ''' counts only the winner's discs.
    ''' </summary>
    <Theory>
    <InlineData("1,2,1,2,1,2,1", "Red Wins after placing 4 discs. What is your name?")>
    <InlineData("7,1,7,2,6,3,6,4", "Blue Wins after placing 4 discs. What is your name?")>
    <InlineData("1,2,2,3,4,3,3,4,6,4,4", "Red Wins after placing 6 discs. What is your name?")>
    <InlineData("7,6,6,5,4,5,5,4,2,4,4", "Red Wins after placing 6 discs. What is your name?")>
    Sub FourInARowSavesTheWinnersName(columns As String, prompt As String)
        Run(Sub()
                Dim game = StartGame()
                Assert.Equal(prompt, Play(game, columns, "Ann"))
                ' Index 0 of the prompt is the colour and index 4 the disc count, the values
                ' stored with the name and today's date.
                Dim words = prompt.Split(" "c)
                Assert.Equal({"Ann", words(0), words(4), Date.Today.ToString("d")}, IO.File.ReadAllLines("LeaderBoard.txt"))
                Assert.Equal(0, ColumnButtonsShown(game))
                ' After a win no column button shows, and the leaderboard then lists Ann as
                ' position 1 in its most-recent-win row.
                game.Pauser.PerformClick()
                My.Forms.Pause.Menuu.PerformClick()
                My.Forms.MainMenu.Lead.PerformClick()
                Assert.Equal({"Position 1", "Ann", words(0), words(4)}, {My.Forms.Leaderboard.ListBox9.Items(0), My.Forms.Leaderboard.ListBox10.Items(0), My.Forms.Leaderboard.ListBox11.Items(0), My.Forms.Leaderboard.ListBox12.Items(0).ToString()})
            End Sub)
    End Sub

    <Fact>
    Sub AWinWithNoNameSavesNothingAndEndsTheGame()
        Run(Sub()
                Dim game = StartGame()
                Play(game, "1,2,1,2,1,2,1", " ")
                Assert.False(IO.File.Exists("LeaderBoard.txt"))
                Assert.Equal(0, ColumnButtonsShown(game))
                ' Pause saw that the column buttons were already hidden, so Resume keeps them
                ' hidden.
                game.Pauser.PerformClick()
                My.Forms.Pause.Resumer.PerformClick()
                Assert.Equal(0, ColumnButtonsShown(game))
            End Sub)
    End Sub

    <Fact>
    Sub TheLeaderboardShowsTheSecondOfTwoWinsAsTheMostRecent()
        Run(Sub()
                ' Both wins take four discs, and the most-recent-win name box shows Bob, the later
                ' one.
                Play(StartGame(), "1,2,1,2,1,2,1", "Ann")
                My.Forms.MainGame.Pauser.PerformClick()
                My.Forms.Pause.Menuu.PerformClick()
                Play(StartGame(), "1,2,1,2,1,2,1", "Bob")
                My.Forms.MainGame.Pauser.PerformClick()
                My.Forms.Pause.Menuu.PerformClick()
                My.Forms.MainMenu.Lead.PerformClick()
                Assert.Equal("Bob", My.Forms.Leaderboard.ListBox10.Items(0))
            End Sub)
    End Sub

    <Fact>
    Sub PauseResumesTheBoardOrGoesBackToTheMenuForANewOne()
        Run(Sub()
                Dim game = StartGame()
                Play(game, "3")
                game.Pauser.PerformClick()
                Assert.True(My.Forms.Pause.Visible)
                ' In mid-game, Pause hides all seven column buttons and Resume shows them again
                ' with the board kept, so Blue's disc stacks above Red's.
                Assert.Equal(0, ColumnButtonsShown(game))
                My.Forms.Pause.Resumer.PerformClick()
                Assert.Equal(7, ColumnButtonsShown(game))
                Play(game, "3")
                Assert.True(Disc(game, "Blue0").Top < Disc(game, "Red0").Top)
                Assert.Equal("Red", ToMove(game))
                game.Pauser.PerformClick()
                ' Menu disposes the board, so the next Start Game builds a new one with no discs
                ' and Red to move.
                My.Forms.Pause.Menuu.PerformClick()
                Assert.True(My.Forms.MainMenu.Visible)
                Assert.True(game.IsDisposed)
                Dim fresh = StartGame()
                Assert.NotSame(game, fresh)
                Assert.Empty(Discs(fresh))
                Assert.Equal("Red", ToMove(fresh))
            End Sub)
    End Sub
End Class
