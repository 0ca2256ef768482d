''' <summary>
''' A Windows Forms number-guessing game: the form picks a secret number with `level` digits, and
''' the player builds guesses from the digit picture boxes or the text box. new_game resets the
''' counters, clears the four history labels and draws the secret. guessb_Click validates each guess
''' with check_guess, then scores it against the secret with is_in, adding one line per guess to the
''' guess, right, wrong and none labels. The secret is stored as the Str() text of the number plus a
''' trailing space, so its digits sit at indexes 1 to level, and every comparison shifts by one to
''' line up. The menu items change the level, restart, reveal the secret, or show the help and about
''' boxes.
''' </summary>
Public Class FindTheNumber

    Shared Sub Main()
        ' Runs the form as the application's main window.
        System.Windows.Forms.Application.Run(New FindTheNumber)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Valid guesses made in the current game; new_game resets it.
    ''' </summary>
    Dim guess_count As Integer

    ''' <summary>
    ''' The game ends once guess_count goes past this value, so with 3 the fourth valid guess is the
    ''' last one.
    ''' </summary>
    Private max_guess As Integer = 3
    ''' <summary>
    ''' The secret as Str() text plus a space, e.g. " 1234 " at level 4: index 0 is Str's sign space
    ''' and the digits sit at 1..level.
    ''' </summary>
    Private number As String = ""
    ''' <summary>
    ''' The last guess with a space appended; index i here lines up with index i+1 in number.
    ''' </summary>
    Private gnumber As String = ""
    ''' <summary>
    ''' Digit count of the secret and of every guess; the level menu only accepts values from 3 to
    ''' 6.
    ''' </summary>
    Private level As Integer = 4

    Private Sub FindTheNumber_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        new_game()
    End Sub

    Private Sub MenuItem1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim reply As String
        ' An empty reply leaves the level unchanged. Val turns non-numeric text into 0, which the
        ' range check then rejects.
        reply = InputBox("Enter level between 3-6", "level Selection", Str(level))
        If reply.Length = 0 Then Exit Sub
        If Val(reply) < 3 Or Val(reply) > 6 Then
            MsgBox("Enter level between 3-6", vbOKOnly, "Level Error")
            Exit Sub
        Else
            ' The new level only takes effect through new_game, which draws a secret of the new
            ' length.
            level = Val(reply)
            new_game()
        End If
        Exit Sub
    End Sub

    Private Sub MenuItem2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        new_game()
    End Sub

    ''' <summary>
    ''' Focusing the box drops the placeholder or any partial guess and enables the input panel.
    ''' </summary>
    Private Sub guesst_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles guesst.GotFocus
        guesst.Text = ""
        InputPanel1.Enabled = True
    End Sub

    Private Sub guessb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guessb.Click
        Dim i, right_count, wrong_count, none_count As Integer
        InputPanel1.Enabled = False

        ' Only a guess that passes check_guess is counted or scored, but an invalid one still
        ' reaches the game-over check below.
        If check_guess(guesst.Text) = True Then

            guess_count = guess_count + 1
            gnumber = guesst.Text & " "
            guessl.Text = guessl.Text & gnumber & vbLf

            ' Example at level 4 with number " 1234 " and guess "1243": positions 0 and 1 match,
            ' so right_count is 2.
            For i = 0 To level - 1 ' check right place
                If gnumber.Chars(i).Equals(number.Chars(i + 1)) Then
                    right_count = right_count + 1
                End If
            Next i
            ' A full match wins before any scores are written, so the winning guess appears only
            ' in the guess label until new_game clears it.
            If right_count = level Then
                MsgBox("You got it", vbOKOnly, "Congratulations")
                new_game()
                Exit Sub
            End If

            rightl.Text = rightl.Text & right_count & vbLf

            ' A position counts here when its digit is off its place but appears somewhere in the
            ' secret; for "1243" that is the 4 and the 3, giving 2. Each position is counted on
            ' its own, so "1111" against " 1234 " gives right 1 and wrong 3.
            For i = 0 To level - 1 ' check right number but different place
                If Not gnumber.Chars(i) = number.Chars(i + 1) And is_in(gnumber.Chars(i)) Then
                    wrong_count = wrong_count + 1
                End If
            Next i
            wrongl.Text = wrongl.Text & wrong_count & vbLf

            ' Every position falls into exactly one of the three counts, so right plus wrong plus
            ' none always equals level.
            For i = 0 To level - 1 ' none of the number exist in number
                If Not is_in(gnumber.Chars(i)) Then
                    none_count = none_count + 1
                End If
            Next i
            nonel.Text = nonel.Text & none_count & vbLf

        End If

        ' This runs after every click, even for invalid guesses, but guess_count only grows on
        ' valid ones.
        If guess_count > max_guess Then
            MsgBox("Trial Over. In full version you have 12 guess thank you. Max guess number exceed, the number was " & number, 0, "GameOver")
            new_game()
        End If

        guesst.Text = ""
    End Sub

    Function is_in(ByVal num As Char) As Boolean
        Dim i As Integer

        ' Scans indexes 0..level of number, which covers the leading space and every digit but not
        ' the trailing space. Callers pass only digits, so index 0 never matches.
        For i = 0 To level
            If number.Chars(i) = num Then Return True
        Next i
        Return False
    End Function

    Function new_game()
        Dim i As Integer
        guess_count = 0
        ' Waits a millisecond before creating a Random that is seeded from the system clock.
        System.Threading.Thread.Sleep(1)
        number = ""
        Dim generator As Random = New Random()
        guesst.Text = "Guess Here"
        guessl.Text = ""
        rightl.Text = ""
        wrongl.Text = ""
        nonel.Text = ""
        ' Random.Next excludes its upper bound, so at level 4 the draw is 1000 to 9998. The lower
        ' bound forces a nonzero first digit, so the text always has exactly level digits.
        number = Str(generator.Next(10 ^ (level - 1), 10 ^ (level) - 1)) & " "
    End Function

    Function check_guess(ByVal gnum As String) As Boolean
        Dim i As Integer
        ' Rejecting a wrong length first keeps the Chars(i) calls here and in guessb_Click within
        ' the string.
        If Len(gnum) <> level Then
            MsgBox("Your guess was not " & level & " digits", vbCritical, "Guess Error")
            guesst.Text = "Guess Here"
            Return False
        End If

        For i = 0 To level - 1
            If Not Char.IsDigit(gnum.Chars(i)) Then
                MsgBox("Guess only digits", vbCritical, "Guess Error")
                Return False
            End If
        Next i
        Return True

    End Function

    Private Sub MenuItem6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        ' Shows the secret with its surrounding spaces, then starts a new game.
        MsgBox("The Number Was " & number, vbOKOnly, "Cheat")
        new_game()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        MsgBox("Written by Sam Example", vbOKOnly, "About")
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        MsgBox("PC pics a number and you try to find it" & vbLf & "right place number means number of number exist and on exact place" & vbLf & "wrong place number means number of number exist but not on exact place" & vbLf & "None number means number of number does not exist anyware", MsgBoxStyle.MsgBoxHelp, "Help")
    End Sub

    Private Sub Game_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Game.Click

    End Sub

    Private Sub guesst_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles guesst.TextChanged

    End Sub

    Private Sub InputPanel1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

    End Sub

    Private Sub PictureBox1_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.ParentChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Each digit button first removes the "Guess Here" placeholder and then appends its digit.
        ' The buttons are not numbered by digit: PictureBox8 adds 4 and PictureBox9 adds 0.
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 1
    End Sub

    Private Sub PictureBox2_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.ParentChanged

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 2
    End Sub

    Private Sub PictureBox3_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.ParentChanged

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 3
    End Sub

    Private Sub PictureBox8_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.ParentChanged

    End Sub

    Private Sub PictureBox7_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.ParentChanged

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 4
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 5
    End Sub

    Private Sub PictureBox6_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.ParentChanged

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 6
    End Sub

    Private Sub PictureBox5_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.ParentChanged

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 7
    End Sub

    Private Sub PictureBox4_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.ParentChanged

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 8
    End Sub

    Private Sub PictureBox10_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.ParentChanged

    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 9
    End Sub

    Private Sub PictureBox9_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.ParentChanged

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        If guesst.Text = "Guess Here" Then guesst.Text = ""
        guesst.Text = guesst.Text & 0
    End Sub

    Private Sub PictureBox12_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.ParentChanged

    End Sub

    ''' <summary>
    ''' Clears the whole guess, not just the last digit.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        guesst.Text = ""
    End Sub
End Class
