Public Class Leaderboard

    ''' <summary>
    ''' Each saved win takes four lines, so this is the last array index: 12 lines give 12 / 4 - 1 =
    ''' 2, and no file or no lines give -1. It is read once, when the form is created.
    ''' </summary>
    Dim LineCount = If(System.IO.File.Exists("LeaderBoard.txt"), System.IO.File.ReadAllLines("LeaderBoard.txt").Length, 0) / 4 - 1
    Dim Names(LineCount) As String
    Dim Winner(LineCount) As String
    Dim Disc(LineCount) As Integer
    Dim Day(LineCount) As DateTime

    Private Sub Leaderboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        ListBox6.Items.Add("Player")
        ListBox3.Items.Add("Winning Colour")
        ListBox4.Items.Add("Discs Placed")
        ListBox8.Items.Add("Date Won")
    End Sub
    Sub Inputter()
        If LineCount < 0 Then Exit Sub
        FileOpen(1, "LeaderBoard.txt", OpenMode.Input)
        ' Each pass reads one four-field record in file order; if the file ends early, the
        ' exception is swallowed and the remaining slots keep their default values.
        For i = 0 To LineCount
            Try
                Input(1, Names(i))
                Input(1, Winner(i))
                Input(1, Disc(i))
                Input(1, Day(i))
            Catch Ex As System.IO.EndOfStreamException
            End Try
        Next i
        ' The last record read is the most recent win, and it is passed on before Displayer runs
        ' because RecentDisp sorts the arrays in place.
        RecentDisp(Names(LineCount), Winner(LineCount), Disc(LineCount), Day(LineCount))
        FileClose(1)
        Displayer()
    End Sub
   Private Sub Displayer()
        ' Capping the bound at 9 limits the table to the first ten sorted rows.
        If LineCount >= 10 Then
            LineCount = 9
        End If
        For i = 0 To LineCount
            ListBox5.Items.Add(Names(i))
            ListBox1.Items.Add(Winner(i))
            ListBox2.Items.Add(Disc(i))
            ListBox7.Items.Add(Day(i))
        Next 
    End Sub
    Private Sub Menuu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menuu.Click
        Me.Close()
        MainMenu.Show()
        Clearer()
    End Sub
    ''' <summary>
    ''' Resetting Position makes the next RecentDisp count its rank from zero; the header rows added
    ''' on load are left in place.
    ''' </summary>
    Sub Clearer()
        Position = 0
        ListBox5.Items.Clear()
        ListBox2.Items.Clear()
        ListBox1.Items.Clear()
        ListBox7.Items.Clear()
        ListBox9.Items.Clear()
        ListBox10.Items.Clear()
        ListBox11.Items.Clear()
        ListBox12.Items.Clear()
        ListBox13.Items.Clear()
    End Sub

    Dim temp As Integer
    Dim temp2(1) As String
    Dim temp3 As DateTime
    ''' <summary>
    ''' Sorts by discs placed, fewest first, and moves all four arrays together so each record stays
    ''' aligned: discs {30, 12} become {12, 30}, and the names swap with them.
    ''' </summary>
    Private Sub Bubble_Sort()
        For x = 0 To LineCount
            For y = 0 To LineCount - 1
                If Disc(y) > Disc(y + 1) Then
                    temp = Disc(y)
                    temp2(0) = Names(y)
                    temp2(1) = Winner(y)
                    temp3 = Day(y)
                    Disc(y) = Disc(y + 1)
                    Names(y) = Names(y + 1)
                    Winner(y) = Winner(y + 1)
                    Day(y) = Day(y + 1)
                    Disc(y + 1) = temp
                    Names(y + 1) = temp2(0)
                    Winner(y + 1) = temp2(1)
                    Day(y + 1) = temp3
                End If
            Next y
        Next x
    End Sub
    Dim Position As Integer
    Sub RecentDisp(ByVal Name, ByVal Colour, ByVal Quantity, ByVal day)
        Bubble_Sort()
        ' Position counts rows up to and including the first match on name, colour and discs,
        ' giving a rank that starts at 1; with no match it ends at LineCount + 1.
        For i = 0 To LineCount
            Position = Position + 1
            If Name = Names(i) And Colour = Winner(i) And Quantity = Disc(i) Then
                Exit For
            End If
        Next
        ListBox9.Items.Add("Position " & Position)
        ListBox10.Items.Add(Name)
        ListBox11.Items.Add(Colour)
        ListBox12.Items.Add(Quantity)
        ListBox13.Items.Add(day)
    End Sub

End Class
