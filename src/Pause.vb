Public Class Pause
    ''' <summary>
    ''' Whether the column buttons showed when the board opened Pause. After a win they were
    ''' already hidden, and Resume leaves them so.
    ''' </summary>
    Dim Playing As Boolean

    Private Sub Resumer_Click(sender As Object, e As EventArgs) Handles Resumer.Click
        For Each c As Control In MainGame.Controls
            If TypeOf c Is Button Then
                If c.Name.Substring(0, 5) = "Butto" And Playing Then c.Show()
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
        ' The board shows Pause before it hides its column buttons.
        Playing = MainGame.Button1.Visible
    End Sub
End Class
