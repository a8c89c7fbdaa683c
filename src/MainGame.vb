''' <summary>
''' Runs a two-player drop-disc game on a form. Clicking a column button drops the current player's
''' disc into the column given by the digits after "Button". HandleButtonClick records the disc in
''' Position and animates it with MoveMe, which also passes the turn; ConnectFour then scans outward
''' from the new cell for four in a row. A win hides the column buttons, and Writer appends the
''' result to LeaderBoard.txt. Current, DiscVal, ColumnH, Position and Count are shared across these
''' calls and are reset in MainGame_Load.
''' </summary>
Public Class MainGame
    Dim Xpos As Integer
    Dim Current As String
    Dim DiscVal As Integer
    ''' <summary>
    ''' Twenty-one discs per colour, indices 0 to 20, enough for a 6 by 7 board; DiscVal picks the
    ''' next one.
    ''' </summary>
    Dim RDisc(20) As PictureBox
    Dim BDisc(20) As PictureBox
    ''' <summary>
    ''' Stacked disc count per column, columns 1 to 7; index 0 is unused.
    ''' </summary>
    Dim ColumnH(7) As Integer
    ''' <summary>
    ''' Board indexed (height, column) with 0 empty, 1 red, 2 blue. Rows 1 to 6 and columns 1 to 7
    ''' are played, while row 0, row 7, column 0 and column 8 stay 0. Because And evaluates both
    ''' operands, ConnectFour reads those border cells at the edges and stays in range.
    ''' </summary>
    Dim Position(7, 8) As Integer
    ''' <summary>
    ''' Neighbour counts per line (0 and 1 the two diagonals, 2 vertical, 3 horizontal) and per
    ''' colour code 1 or 2.
    ''' </summary>
    Dim Win(3, 2) As Integer
    Dim Count(1) As Integer
    Dim Names As String

    Private Sub Pause_Click(sender As Object, e As EventArgs) Handles Pauser.Click
        Pause.Show()
        For Each c As Control In Me.Controls
            If TypeOf c Is Button Then
                ' Hiding the column buttons stops drops while paused; MainGame_Load shows them
                ' again.
                If c.Name.Substring(0, 5) = "Butto" Then c.Hide()
            End If
        Next
    End Sub

    Private Sub Button_MouseHover(sender As Object, e As EventArgs)
        sender.Image = My.Resources.Drop
    End Sub
    Private Sub Button_MouseLeave(sender As Object, e As EventArgs)
        sender.Image = My.Resources.Clear
    End Sub
    Private Sub MainGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterToScreen()
        Current = "Red"
        DiscVal = 0
        For I = 0 To 1 : Count(I) = 0 : Next
        For I = 1 To 7 : ColumnH(I) = 0 : Next
        For I = 0 To 7
            For J = 0 To 8 : Position(I, J) = 0 : Next
        Next

        For Each c As Control In Me.Controls
            If TypeOf c Is Button Then
                If c.Name.Substring(0, 5) = "Butto" Then
                    c.Show()
                    DirectCast(c, Button).Image = My.Resources.Clear
                    AddHandler c.MouseHover, AddressOf Button_MouseHover
                    AddHandler c.MouseLeave, AddressOf Button_MouseLeave
                    AddHandler c.Click, AddressOf HandleButtonClick
                End If
            End If
        Next
        Creator()
    End Sub

    ''' <summary>
    ''' All 42 discs start hidden, and MoveMe shows one per drop.
    ''' </summary>
    Private Sub Creator()
        For I = 0 To 20
            RDisc(I) = New PictureBox()
            RDisc(I).Name = "Red" & I
            RDisc(I).BackColor = Color.White
            RDisc(I).BackgroundImage = My.Resources.Red
            RDisc(I).Size = New Size(79, 109)
            RDisc(I).Visible = False
            Controls.Add(RDisc(I))

            BDisc(I) = New PictureBox()
            BDisc(I).Name = "Blue" & I
            BDisc(I).BackColor = Color.White
            BDisc(I).BackgroundImage = My.Resources.Blue
            BDisc(I).Size = New Size(79, 109)
            BDisc(I).Visible = False
            BDisc(I).BringToFront()
            Controls.Add(BDisc(I))
        Next
    End Sub

    Private Sub HandleButtonClick(sender As Object, e As EventArgs)
        ' The column comes from the text after "Button", so Button3 gives 3, converted at run time
        ' because sender is late bound. The height is raised first so it becomes the new disc's
        ' row.
        ColumnH(sender.Name.Substring(6)) += 1

        ' A seventh disc is refused and the height rolled back, so the turn does not change.
        If ColumnH(sender.Name.Substring(6)) > 6 Then
            MsgBox("You cannot place another disc in this column")
            ColumnH(sender.Name.Substring(6)) -= 1
            Exit Sub
        Else
            Positioner(ColumnH(sender.Name.Substring(6)), sender.Name.Substring(6))
            If Current = "Red" Then
                Count(0) += 1
                MoveMe(RDisc(DiscVal), sender.Name.Substring(6), ColumnH(sender.Name.Substring(6)))
            Else
                Count(1) += 1
                MoveMe(BDisc(DiscVal), sender.Name.Substring(6), ColumnH(sender.Name.Substring(6)))
            End If

            ConnectFour(ColumnH(sender.Name.Substring(6)), sender.Name.Substring(6))
        End If
    End Sub

    Private Sub Positioner(Height, Column)
        If Current = "Red" Then
            Position(Height, Column) = 1
        ElseIf Current = "Blue" Then
            Position(Height, Column) = 2
        Else
            Position(Height, Column) = 0
        End If
    End Sub

    Private Sub MoveMe(Disc As Object, Column As Integer, ColumnHeight As Integer)
        Disc.Show()
        Disc.BringToFront()
        ' Column 1 sits at x 595 and column 7 at x 67, 88 pixels apart, so columns run right to
        ' left.
        Xpos = (683 - 88 * Column)
        Disc.Location = New Point(Xpos, 26)
        Refresh()
        ' The disc falls 5 pixels a step from y 26 until it is no longer above 597 minus 84 per
        ' stacked disc. For height 1 the target is 513, and the disc stops at 516.
        While Disc.Location.y < 597 - 84 * ColumnHeight
            Disc.Location = New Point(Xpos, Disc.Location.Y + 5)
            ' The wait blocks the UI thread, so the explicit Refresh calls are what repaint each
            ' step.
            Task.Delay(5).Wait()
            Controls("Button" & Column).Refresh()
            Disc.Refresh()
        End While
        ' The turn passes only after the animation. DiscVal advances only after Blue, so both
        ' discs of one round share an index.
        If Disc.Name.Substring(0, 3) = "Red" Then
            Current = "Blue"
            CurrentP.Image = My.Resources.Blue
        Else
            Current = "Red"
            CurrentP.Image = My.Resources.Red
            DiscVal += 1
        End If
    End Sub

    Private Sub ConnectFour(Height, Column)
        For I = 0 To 3
            Win(I, 1) = 0
            Win(I, 2) = 0
        Next
        ' Each walk moves up to three cells away from the new disc and stops at the border or at
        ' the first cell of another colour. The vertical walk looks only down, since nothing lies
        ' above the newest disc.
        For I = 1 To 3
            If Height - I <> 0 And Position(Height, Column) = Position(Height - I, Column) Then
                Win(2, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        ' Opposite walks add into the same Win row, so a line counts the cells on both sides of
        ' the new disc.
        For I = 1 To 3
            If Height - I <> 0 And Column + I <> 8 And Position(Height, Column) = Position(Height - I, Column + I) Then
                Win(0, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        For I = 1 To 3
            If Height + I <> 7 And Column - I <> 0 And Position(Height, Column) = Position(Height + I, Column - I) Then
                Win(0, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        For I = 1 To 3
            If Height - I <> 0 And Column - I <> 0 And Position(Height, Column) = Position(Height - I, Column - I) Then
                Win(1, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        For I = 1 To 3
            If Height + I <> 7 And Column + I <> 8 And Position(Height, Column) = Position(Height + I, Column + I) Then
                Win(1, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        For I = 1 To 3
            If Column - I <> 0 And Position(Height, Column) = Position(Height, Column - I) Then
                Win(3, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next
        For I = 1 To 3
            If Column + I <> 8 And Position(Height, Column) = Position(Height, Column + I) Then
                Win(3, Position(Height, Column)) += 1
            Else : Exit For
            End If
        Next

        ' Three matching neighbours plus the new disc make four. For example, with one colour in
        ' columns 2, 3 and 5 of a row and a drop in 4, the left walk counts 2 and the right walk
        ' 1, giving 3.
        For I = 0 To 3
            If Win(I, 1) >= 3 Then
                Names = InputBox("Red Wins after placing " & Count(0) & " discs. What is your name?")
                Writer("Red", 0)
                Exit Sub
            ElseIf Win(I, 2) >= 3 Then
                Names = InputBox("Blue Wins after placing " & Count(1) & " discs. What is your name?")
                Writer("Blue", 1)
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Writer(Colour As String, ColourIndex As Integer)
        For Each c As Control In Me.Controls
            If TypeOf c Is Button Then
                If c.Name.Substring(0, 5) = "Butto" Then c.Hide()
            End If
        Next
        ' A win with no name ends the game unsaved.
        If String.IsNullOrWhiteSpace(Names) Then Exit Sub
        ' AppendText creates the file if it is absent, and each win adds four lines: name, colour,
        ' that colour's disc count and today's short date.
        Using boardFile As IO.StreamWriter = IO.File.AppendText("LeaderBoard.txt")
            boardFile.WriteLine(Names)
            boardFile.WriteLine(Colour)
            boardFile.WriteLine(Count(ColourIndex))
            boardFile.WriteLine(Date.Today.ToString("d"))
        End Using
        ' The leaderboard reads the file once, when it is created, so an earlier one is dropped.
        Leaderboard = Nothing
    End Sub
End Class
