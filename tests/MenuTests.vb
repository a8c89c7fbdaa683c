''' <summary>
''' Checks the menu forms: the program's own startup shows only MainMenu, and the leaderboard reads
''' LeaderBoard.txt, ranks its wins and returns to the menu.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub TheProgramStartsAtTheMainMenu()
        Dim shown As New List(Of String)
        Run(Sub()
                ' The timer ticks only once Run below starts the message loop. It records each
                ' visible form with its controls' text, reversed, then closes MainMenu so that Run
                ' returns.
                Dim timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        timer.Stop()
                        For Each f As Form In Application.OpenForms
                            If f.Visible Then shown.Add(f.Name & ": " & String.Join(", ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text).Reverse()))
                        Next
                        My.Forms.MainMenu.Close()
                    End Sub
                timer.Start()
                ' Run starts the project's application framework, which shows the startup form and
                ' blocks until that form closes.
                Call New My.MyApplication().Run({})
            End Sub)
        Assert.Equal({"MainMenu: Start Game, Leaderboard, Exit"}, shown)
    End Sub

    <Fact>
    Sub TheLeaderboardShowsTheTenFewestDiscsAndTheMostRecentWin()
        Run(Sub()
                ' Eleven wins are written in file order, four lines each, with odd counts as Blue
                ' and even counts as Red. The count 14 is written last, so it is the most recent
                ' win.
                Dim discs = {20, 7, 15, 9, 30, 12, 8, 25, 10, 11, 14}
                IO.File.WriteAllLines("LeaderBoard.txt", discs.SelectMany(Function(n) {"P" & n, If(n Mod 2 = 0, "Red", "Blue"), n.ToString(), Date.Today.ToString("d")}))
                My.Forms.MainMenu.Show()
                My.Forms.MainMenu.Lead.PerformClick()
                Dim board = My.Forms.Leaderboard
                Assert.False(My.Forms.MainMenu.Visible)
                Assert.Equal({"Player", "Winning Colour", "Discs Placed", "Date Won"}, {board.ListBox6.Items(0), board.ListBox3.Items(0), board.ListBox4.Items(0), board.ListBox8.Items(0)})
                ' Only the ten fewest discs appear, in ascending order, so 30 is dropped; ListBox2
                ' holds the counts as integers.
                Dim ten = {7, 8, 9, 10, 11, 12, 14, 15, 20, 25}
                Assert.Equal(ten.Select(Function(n) "P" & n), board.ListBox5.Items.Cast(Of String)())
                Assert.Equal(ten, board.ListBox2.Items.Cast(Of Integer)())
                Assert.Equal(ten.Select(Function(n) If(n Mod 2 = 0, "Red", "Blue")), board.ListBox1.Items.Cast(Of String)())
                ' The most recent win, at 14 discs, ranks seventh among the ten.
                Assert.Equal({"Position 7", "P14", "Red", "14"}, {board.ListBox9.Items(0), board.ListBox10.Items(0), board.ListBox11.Items(0), board.ListBox12.Items(0).ToString()})
                board.Menuu.PerformClick()
                Assert.True(My.Forms.MainMenu.Visible)
                Assert.True(board.IsDisposed)
            End Sub)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub TheLeaderboardOpensEmptyBeforeAnyWinIsSaved(fileMade As Boolean)
        Run(Sub()
                ' With no file or an empty one, the board opens with no entries and no most-recent
                ' row.
                If fileMade Then IO.File.WriteAllText("LeaderBoard.txt", "")
                My.Forms.MainMenu.Show()
                My.Forms.MainMenu.Lead.PerformClick()
                Assert.True(My.Forms.Leaderboard.Visible)
                Assert.Empty(My.Forms.Leaderboard.ListBox5.Items)
                Assert.Empty(My.Forms.Leaderboard.ListBox9.Items)
            End Sub)
    End Sub
End Class
