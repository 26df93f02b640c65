''' <summary>
''' Drives the real game form as a player would: clicks its letter keys, New Game button and menu
''' items, and reads its controls. The word is random, so a test that needs a known word sets
''' TextBox0 and calls SetTexBox after the round starts, as NewGame does.
''' </summary>
Public Class GameTests

    Private Game As Global.WordGuessingGame.WordGuessingGame

    ''' <summary>
    ''' Opens the game window on a thread of its own, optionally sets the word, runs body there and
    ''' fails if it has not finished within 20 s, so a close that never ends fails the test.
    ''' </summary>
    Private Sub WithGame(word As String, body As Action)
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(
            Sub()
                Try
                    Game = New Global.WordGuessingGame.WordGuessingGame()
                    Game.Show()
                    Application.DoEvents()
                    If word IsNot Nothing Then SetWord(word)
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    Game?.Dispose()
                End Try
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(20000), "the game did not finish within 20 s")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Puts word in play as NewGame does: TextBox0, SetTexBox, then empty slots, so no hyphen of
    ''' the random word stays behind.
    ''' </summary>
    Private Sub SetWord(word As String)
        Ctl("TextBox0").Text = word
        Game.SetTexBox()
        For i As Integer = 1 To 15
            Ctl("TextBox" & i).Text = ""
        Next
    End Sub

    Private Function Ctl(name As String) As Control
        Return Game.Controls(name)
    End Function

    Private Function Key(letter As Char) As Button
        Return Ctl("bt" & letter)
    End Function

    Private Sub Press(letters As String)
        For Each letter As Char In letters
            Key(letter).PerformClick()
        Next
    End Sub

    Private Sub Menu(top As String, item As String)
        Dim strip As MenuStrip = Ctl("MenuStrip1")
        CType(strip.Items(top), ToolStripMenuItem).DropDownItems(item).PerformClick()
    End Sub

    ''' <summary>The visible slots, each its letter or "_" while empty.</summary>
    Private Function Slots() As String
        Dim shown As String = ""
        For i As Integer = 1 To 15
            Dim slot As Control = Ctl("TextBox" & i)
            If slot.Visible Then shown &= If(slot.Text = "", "_", slot.Text)
        Next
        Return shown
    End Function

    Private Sub AssertKeys(enabled As Boolean)
        For Each letter As Char In "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            Assert.Equal(enabled, Key(letter).Enabled)
        Next
    End Sub

    ''' <summary>The random word is hidden and shows one empty slot per letter, and any hyphen.</summary>
    Private Sub AssertFreshRound()
        Dim word As String = Ctl("TextBox0").Text
        Assert.False(Ctl("TextBox0").Visible)
        Assert.Equal(Text.RegularExpressions.Regex.Replace(word, "[A-Z]", "_"), Slots())
    End Sub

    Private Sub AssertLabels(wins As String, losses As String, result As String, tries As String)
        Assert.Equal({wins, losses, result, tries}, {Ctl("Label1").Text, Ctl("Label2").Text, Ctl("Label3").Text, Ctl("Label4").Text})
    End Sub

    <Fact>
    Public Sub The_window_opens_with_a_round_under_way()
        WithGame(Nothing,
            Sub()
                Dim word As String = Ctl("TextBox0").Text
                Assert.Equal("Word Guessing Game", Game.Text)
                Assert.Equal(word.ToUpper, word)
                AssertFreshRound()
                AssertLabels("Wins: 0", "Losses: 0", "", "")
                AssertKeys(True)
                Assert.Equal(New Drawing.Point(115, 125), Key("Q"c).Location)
            End Sub)
    End Sub

    <Fact>
    Public Sub A_hit_shows_the_letter_in_every_slot_and_a_miss_counts_a_try()
        WithGame("APPLE",
            Sub()
                Press("P")
                Assert.Equal("_PP__", Slots())
                AssertLabels("Wins: 0", "Losses: 0", "", "Incorrect Tries 0")
                Assert.False(Key("P"c).Enabled)
                Press("Z")
                Assert.Equal("_PP__", Slots())
                AssertLabels("Wins: 0", "Losses: 0", "", "Incorrect Tries 1")
                Assert.False(Key("Z"c).Enabled)
                Assert.True(Key("A"c).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_last_missing_letter_wins_the_round_even_after_five_misses()
        WithGame("CAT",
            Sub()
                Press("BDEFGCA")
                AssertLabels("Wins: 0", "Losses: 0", "", "Incorrect Tries 5")
                Press("T")
                Assert.Equal("CAT", Slots())
                AssertLabels("Wins: 1", "Losses: 0", "CORRECT - YOU WIN!", "Incorrect Tries 5")
                AssertKeys(False)
                Assert.True(Ctl("TextBox0").Visible)
                ' No key types a hyphen, so NewGame shows it from the start and the word can be won.
                Dim words As String() = Game.GetType().GetField("Words1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Game)
                For i As Integer = 0 To words.Length - 1
                    words(i) = "long-term"
                Next
                CType(Ctl("Button0"), Button).PerformClick()
                Assert.Equal("____-____", Slots())
                Press("LONGTERM")
                AssertLabels("Wins: 2", "Losses: 0", "CORRECT - YOU WIN!", "Incorrect Tries 0")
            End Sub)
    End Sub

    <Fact>
    Public Sub The_sixth_miss_loses_the_round()
        WithGame("CAT",
            Sub()
                Press("BDEFG")
                AssertLabels("Wins: 0", "Losses: 0", "", "Incorrect Tries 5")
                Assert.False(Ctl("TextBox0").Visible)
                Press("H")
                AssertLabels("Wins: 0", "Losses: 1", "INCORRECT - GAME OVER!", "Incorrect Tries 6")
                AssertKeys(False)
                Assert.True(Ctl("TextBox0").Visible)
                Assert.Equal("CAT", Ctl("TextBox0").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub New_game_starts_a_fresh_round_and_keeps_the_score()
        WithGame("CAT",
            Sub()
                Press("CBDEFGH")
                Menu("KeyBoardToolStripMenuItem", "KeyBoard1ToolStripMenuItem")
                CType(Ctl("Button0"), Button).PerformClick()
                AssertFreshRound()
                AssertLabels("Wins: 0", "Losses: 1", "", "")
                AssertKeys(True)
                Assert.Equal(New Drawing.Point(115, 125), Key("Q"c).Location)
                ' The misses of the last round are gone: five new ones do not lose.
                SetWord("DOG")
                Press("ABCEF")
                AssertLabels("Wins: 0", "Losses: 1", "", "Incorrect Tries 5")
                Press("H")
                AssertLabels("Wins: 0", "Losses: 2", "INCORRECT - GAME OVER!", "Incorrect Tries 6")
            End Sub)
    End Sub

    <Fact>
    Public Sub The_keyboard_menu_switches_layouts_and_leaves_the_round_as_it_was()
        WithGame("APPLE",
            Sub()
                Press("PZ")
                Menu("KeyBoardToolStripMenuItem", "KeyBoard1ToolStripMenuItem")
                Assert.Equal(New Drawing.Point(115, 125), Key("A"c).Location)
                Assert.Equal(New Drawing.Point(140, 163), Key("K"c).Location)
                Assert.Equal(New Drawing.Point(160, 201), Key("T"c).Location)
                Menu("KeyBoardToolStripMenuItem", "KeyBoard2ToolStripMenuItem")
                Assert.Equal(New Drawing.Point(115, 125), Key("Q"c).Location)
                Assert.Equal(New Drawing.Point(140, 163), Key("A"c).Location)
                Assert.Equal(New Drawing.Point(160, 201), Key("Z"c).Location)
                Assert.Equal("_PP__", Slots())
                AssertLabels("Wins: 0", "Losses: 0", "", "Incorrect Tries 1")
                Assert.False(Key("P"c).Enabled Or Key("Z"c).Enabled)
                Assert.True(Key("A"c).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub The_info_menu_shows_the_copyright_box()
        WithGame("APPLE",
            Sub()
                Dim message As String = Nothing
                Dim modal As Boolean
                Dim timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        For Each box As Form In New ArrayList(Application.OpenForms)
                            If box IsNot Game Then
                                timer.Stop()
                                modal = box.Modal
                                ' Mono's message box keeps its text in this field.
                                message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                box.Close()
                            End If
                        Next
                    End Sub
                timer.Start()
                Menu("InFoToolStripMenuItem", "InFoToolStripMenuItem1")
                timer.Dispose()
                Assert.True(modal)
                Assert.StartsWith("Copyright ©", message)
                Assert.Equal("APPLE", Ctl("TextBox0").Text)
                Assert.Equal("_____", Slots())
                AssertLabels("Wins: 0", "Losses: 0", "", "")
                AssertKeys(True)
            End Sub)
    End Sub

    <Fact>
    Public Sub Closing_the_window_slides_it_away_and_closes_it()
        WithGame(Nothing,
            Sub()
                Dim top As Integer = Game.Top, left As Integer = Game.Left
                Game.Close()
                Assert.True(Game.Top > top AndAlso Game.Left > left, "the window did not move right and down")
                Assert.True(Game.IsDisposed)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each length from 2 to 15 has its own block in SetTexBox: n touching slots, 32 px apart on
    ''' y = 66, near the middle (x = 316) of the form. Any other length shows none.
    ''' </summary>
    <Fact>
    Public Sub SetTexBox_shows_one_touching_centred_slot_per_letter()
        WithGame(Nothing,
            Sub()
                For n As Integer = 2 To 16
                    SetWord(New String("A"c, n))
                    Dim shown As Integer = If(n > 15, 0, n)
                    Assert.Equal(New String("_"c, shown), Slots())
                    For i As Integer = 1 To shown
                        Assert.Equal(New Drawing.Point(Ctl("TextBox1").Left + 32 * (i - 1), 66), Ctl("TextBox" & i).Location)
                    Next
                    If shown > 0 Then Assert.InRange(Ctl("TextBox1").Left + 16 * shown, 306, 326)
                Next
            End Sub)
    End Sub

End Class
