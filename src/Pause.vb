Public Class Pause
    Private Sub Resumer_Click(sender As Object, e As EventArgs) Handles Resumer.Click
        For Each c As Control In MainGame.Controls
            If TypeOf c Is Button Then
                If c.Name.Substring(0, 5) = "Butto" Then c.Show()
            End If
        Next
        Me.Close()
    End Sub

    Private Sub Menuu_Click(sender As Object, e As EventArgs) Handles Menuu.Click
        ' A closed MainGame is created anew by the next Start Game, so its Load begins a new board.
        MainGame.Close()
        MainMenu.Show()
        Me.Close()
    End Sub

    Private Sub Pause_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
    End Sub
End Class
