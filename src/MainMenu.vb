''' <summary>
''' Start menu form that centres itself on load, opens the game or leaderboard while hiding itself,
''' and ends the program from its quit button.
''' </summary>
Public Class MainMenu
    Private Sub Starter_Click(sender As Object, e As EventArgs) Handles Starter.Click
        MainGame.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub Closer_Click(sender As Object, e As EventArgs) Handles Closer.Click
        End
    End Sub

    Private Sub MainMenu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
    End Sub

    Private Sub Lead_Click(sender As Object, e As EventArgs) Handles Lead.Click
        Leaderboard.Clearer()
        Leaderboard.Inputter()
        Leaderboard.Show()
        Me.Hide()
    End Sub

End Class
