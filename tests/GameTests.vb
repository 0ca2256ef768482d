''' <summary>
''' Tests that drive a FindTheNumber form with no user present: they plant the secret number through
''' reflection, fill the guess box, click keys, buttons and menu items, and then check the four
''' result columns and the boxes that appear. Boxes opened during an action are handled by Answer,
''' which polls from a timer while the action is blocked in the box's loop. Columns and
''' AssertNewGameAtLevel4 turn the form's state into strings that are easy to compare.
''' </summary>
Public Class GameTests

    ' Runs act on the open game and answers each message or input box it opens: a message box is
    ' closed and its "caption: text" returned; an input box gets the next reply and OK.
    Private Function Answer(ByVal act As Action, ByVal ParamArray replies() As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   ' Only visible forms are taken, so a box that has just closed
                                   ' is not answered twice, and the game form itself is skipped.
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(d) d.Visible AndAlso Not TypeOf d Is FindTheNumber)
                                   If box Is Nothing Then Exit Sub
                                   ' A message box is recognised by its private msgbox_text field;
                                   ' any other box is treated as an input box.
                                   Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If text Is Nothing Then
                                       ' Each input box uses up one reply, so the replies must
                                       ' cover every input box that the action opens.
                                       box.Controls.OfType(Of TextBox)().First().Text = replies(0)
                                       replies = replies.Skip(1).ToArray()
                                       box.AcceptButton.PerformClick()
                                   Else
                                       ' For example, this gives "Guess Error: Guess only digits",
                                       ' with the caption first.
                                       seen.Add(box.Text & ": " & text.GetValue(box))
                                       box.Close()
                                   End If
                               End Sub
        timer.Start()
        ' The timer ticks only while act is inside a box's modal loop, because that loop keeps
        ' processing messages.
        act()
        ' Disposing the timer stops it, so it cannot answer boxes opened by later steps.
        timer.Dispose()
        Return seen
    End Function

    ''' <summary>
    ''' The secret number is stored padded with spaces, such as " 1234 "; the tests write to this
    ''' field to fix the answer.
    ''' </summary>
    Private Shared ReadOnly numberField As FieldInfo = GetType(FindTheNumber).GetField("number", BindingFlags.NonPublic Or BindingFlags.Instance)

    ' Raises a control's event as the user's click or focus does, e.g. Raise(key, "OnClick").
    Private Shared Sub Raise(ByVal target As Control, ByVal onEvent As String)
        ' This calls Control's protected On-method with a single EventArgs, so handlers run just
        ' as they would for a real click or focus.
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ' Types a guess and presses Guess; returns the boxes that it opened.
    Private Function Guess(ByVal game As FindTheNumber, ByVal entry As String) As List(Of String)
        game.guesst.Text = entry
        Return Answer(AddressOf game.guessb.PerformClick)
    End Function

    Private Shared Function Columns(ByVal game As FindTheNumber) As String
        ' Each label holds one line per guess, ending in a line feed, shown here as "/"; when
        ' there are no guesses the result is "|||".
        Return String.Join("|", game.guessl.Text, game.rightl.Text, game.wrongl.Text, game.nonel.Text).Replace(vbLf, "/")
    End Function

    ' What new_game leaves at level 4: empty columns and a fresh number (never " 0000 ").
    Private Shared Sub AssertNewGameAtLevel4(ByVal game As FindTheNumber)
        Assert.Equal("|||", Columns(game))
        ' The first digit cannot be zero, so a planted " 0000 " fails this check, which proves
        ' that a new number was picked.
        Assert.Matches("^ [1-9][0-9]{3} $", numberField.GetValue(game))
    End Sub

    <Fact>
    Public Sub StartOpensTheFormWithAGameAtLevel4()
        Using game As New FindTheNumber
            Assert.Equal("Find The Number", game.Text)
            AssertNewGameAtLevel4(game)
            Assert.Equal("Guess Here", game.guesst.Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeypadEntersItsDigitsAndClearKeyEmptiesTheEntry()
        Using game As New FindTheNumber
            ' In this order the keys enter 1 through 9 and then 0.
            For Each key As Control In New Control() {game.PictureBox1, game.PictureBox2, game.PictureBox3, game.PictureBox8, game.PictureBox7, game.PictureBox6, game.PictureBox5, game.PictureBox4, game.PictureBox10, game.PictureBox9}
                Raise(key, "OnClick")
            Next
            Assert.Equal("1234567890", game.guesst.Text)
            Raise(game.PictureBox12, "OnClick")
            Assert.Equal("", game.guesst.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FocusOnTheGuessBoxClearsItAndEnablesTheInputPanel()
        Using game As New FindTheNumber
            Raise(game.PictureBox1, "OnClick")
            ' Gaining focus clears the "1" that the key entered.
            Raise(game.guesst, "OnGotFocus")
            Assert.Equal("", game.guesst.Text)
            Assert.True(game.InputPanel1.Enabled)
            Guess(game, "12")
            ' Pressing Guess turns the input panel off again, even though "12" is refused.
            Assert.False(game.InputPanel1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EachValidGuessAddsARowOfCounts()
        Using game As New FindTheNumber
            numberField.SetValue(game, " 1234 ")
            Assert.Empty(Guess(game, "1243"))
            Guess(game, "5678")
            Guess(game, "1111")
            ' Against 1234, 1243 scores 2 right, 2 wrong and 0 none; 5678 scores 0, 0 and 4; 1111
            ' scores 1 right and 3 wrong, because each extra 1 counts as misplaced.
            Assert.Equal("1243 /5678 /1111 /|2/0/1/|2/0/3/|0/4/0/", Columns(game))
            Assert.Equal("", game.guesst.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckGuessRefusesWrongLengthAndNonDigits()
        Using game As New FindTheNumber
            ' A refused guess adds no row, as the "|||" check below confirms.
            Assert.Equal({"Guess Error: Your guess was not 4 digits"}, Guess(game, "123"))
            Assert.Equal({"Guess Error: Guess only digits"}, Guess(game, "12a4"))
            Assert.Equal("|||", Columns(game))
        End Using
    End Sub

    <Fact>
    Public Sub TheWholeNumberWinsAndStartsANewGame()
        Using game As New FindTheNumber
            numberField.SetValue(game, " 0000 ")
            Guess(game, "1234")
            ' The earlier miss does not stop the win, and the win starts a new game.
            Assert.Equal({"Congratulations: You got it"}, Guess(game, "0000"))
            AssertNewGameAtLevel4(game)
        End Using
    End Sub

    <Fact>
    Public Sub FourthValidMissEndsTheTrialButARefusedGuessDoesNotCount()
        Using game As New FindTheNumber
            numberField.SetValue(game, " 0000 ")
            For Each miss As String In {"1111", "2222", "3333"}
                Assert.Empty(Guess(game, miss))
            Next
            ' The refused guess does not count, so the trial ends only at 4444, the fourth valid
            ' miss.
            Assert.Equal({"Guess Error: Guess only digits"}, Guess(game, "x444"))
            Dim over As List(Of String) = Guess(game, "4444")
            Assert.Single(over)
            Assert.StartsWith("GameOver: Trial Over.", over(0))
            ' The message ends with the padded number, which is why there are two spaces.
            Assert.EndsWith("the number was  0000 ", over(0))
            AssertNewGameAtLevel4(game)
        End Using
    End Sub

    <Fact>
    Public Sub LevelMenuSetsThreeToSixAndRefusesTheRest()
        Using game As New FindTheNumber
            Assert.Empty(Answer(AddressOf game.MenuItem1.PerformClick, "5"))
            Dim number As Object = numberField.GetValue(game)
            ' Level 5 picks a five-digit number.
            Assert.Matches("^ [1-9][0-9]{4} $", number)
            Assert.Empty(Answer(AddressOf game.MenuItem1.PerformClick, ""))
            For Each reply As String In {"7", "abc"}
                Assert.Equal({"Level Error: Enter level between 3-6"}, Answer(AddressOf game.MenuItem1.PerformClick, reply))
            Next
            ' Returning the same object shows that an empty reply and refused levels leave the
            ' number untouched.
            Assert.Same(number, numberField.GetValue(game))
            ' The level is still 5, so a four-digit guess is refused.
            Assert.Equal({"Guess Error: Your guess was not 5 digits"}, Guess(game, "1234"))
        End Using
    End Sub

    <Fact>
    Public Sub NewGameAndCheatClearTheColumnsAndPickANewNumber()
        Using game As New FindTheNumber
            numberField.SetValue(game, " 0000 ")
            Guess(game, "1234")
            ' The New Game item clears the columns and picks a new number without showing a box.
            game.MenuItem2.PerformClick()
            AssertNewGameAtLevel4(game)
            numberField.SetValue(game, " 0000 ")
            Guess(game, "1234")
            ' The cheat item shows the padded number and then starts a new game.
            Assert.Equal({"Cheat: The Number Was  0000 "}, Answer(AddressOf game.MenuItem6.PerformClick))
            AssertNewGameAtLevel4(game)
        End Using
    End Sub

    <Fact>
    Public Sub AboutAndHelpShowTheirMessages()
        Using game As New FindTheNumber
            Assert.Equal({"About: Written by Sam Example"}, Answer(AddressOf game.MenuItem5.PerformClick))
            Dim help As List(Of String) = Answer(AddressOf game.MenuItem4.PerformClick)
            Assert.StartsWith("Help: PC pics a number and you try to find it", help.Single())
        End Using
    End Sub

End Class
