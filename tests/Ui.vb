<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user would: each test runs on a thread of its own, so
''' My.Forms gives it fresh default instances, in a fresh working directory for the
''' leaderboard file.
''' </summary>
Module Ui
    Sub Run(body As Action)
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        Environment.CurrentDirectory = before
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs act, answering each InputBox or MsgBox it opens with reply; returns their prompts.</summary>
    Function Answer(reply As String, act As Action) As String
        Dim prompts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If dialog Is Nothing Then Exit Sub
                ' Mono's MessageBox draws its text itself rather than in a Label.
                prompts.Add(If(dialog.Controls.OfType(Of Label)().FirstOrDefault()?.Text,
                    dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(dialog)))
                For Each box In dialog.Controls.OfType(Of TextBox)()
                    box.Text = reply
                Next
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End Sub
        timer.Start()
        act()
        timer.Dispose()
        Return String.Join(" | ", prompts)
    End Function

    Function StartGame() As MainGame
        My.Forms.MainMenu.Show()
        My.Forms.MainMenu.Starter.PerformClick()
        Return My.Forms.MainGame
    End Function

    ''' <summary>Clicks the column buttons in turn ("1,2" is Button1, then Button2).</summary>
    Function Play(game As MainGame, columns As String, Optional name As String = "") As String
        Return Answer(name, Sub()
                                For Each column In columns.Split(","c)
                                    DirectCast(game.Controls("Button" & column), Button).PerformClick()
                                Next
                            End Sub)
    End Function

    Function Disc(game As MainGame, name As String) As PictureBox
        Return DirectCast(game.Controls(name), PictureBox)
    End Function

    Function Discs(game As MainGame) As List(Of PictureBox)
        Return game.Controls.OfType(Of PictureBox)().Where(Function(p) p.Visible AndAlso p IsNot game.CurrentP).ToList()
    End Function

    ''' <summary>The column button under the middle of a disc.</summary>
    Function ColumnOf(game As MainGame, disc As PictureBox) As String
        Dim middle = disc.Left + disc.Width \ 2
        Return game.Controls.OfType(Of Button)().Single(Function(b) b.Name <> "Pauser" AndAlso b.Left <= middle AndAlso middle < b.Right).Name
    End Function

    ''' <summary>The colour that CurrentP shows for the player to move.</summary>
    Function ToMove(game As MainGame) As String
        Dim picture = DirectCast(If(game.CurrentP.Image, game.CurrentP.BackgroundImage), Bitmap)
        Return If(picture.GetPixel(picture.Width \ 2, picture.Height \ 2).ToArgb() = Color.Red.ToArgb(), "Red", "Blue")
    End Function

    Function ColumnButtonsShown(game As MainGame) As Integer
        Return game.Controls.OfType(Of Button)().Count(Function(b) b.Name.StartsWith("Button") AndAlso b.Visible)
    End Function
End Module
