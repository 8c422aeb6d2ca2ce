''' <summary>
''' Drives the letter game through its controls and checks which letters appear on two rows of four
''' buttons. ShowGame and CloseGame give each test a fresh form, so mode, players and any open task
''' never carry over. Play writes the set into ComboBox2 and player 1's letters into TextBox1, then
''' clicks Button9. Button9 reads "HØR IGEN" while a task is open and "HØR" once it is answered.
''' </summary>
Public Class Form4Tests

    Private Const Small As String = "abcdefghijklmnopqrstuvwxyzæøå"
    Private Const Capital As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"

    Private game As Form4

    <SetUp>
    Public Sub ShowGame()
        game = New Form4()
        game.Show()
    End Sub

    <TearDown>
    Public Sub CloseGame()
        game.Dispose()
    End Sub

    Private Function Row1() As Button()
        Return {game.Button1, game.Button2, game.Button3, game.Button4}
    End Function

    Private Function Row2() As Button()
        Return {game.Button5, game.Button6, game.Button7, game.Button8}
    End Function

    Private Function Letters(row As Button()) As String()
        Return row.Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>Chooses the set, types player 1's letters and presses the play button.</summary>
    Private Sub Play(letterSet As String, Optional typed As String = "")
        game.ComboBox2.Text = letterSet
        game.TextBox1.Text = typed
        game.Button9.PerformClick()
    End Sub

    ''' <summary>Four distinct letters, all from the given alphabet.</summary>
    Private Sub AssertDistinctLetters(row As Button(), alphabet As String)
        Dim texts = Letters(row)
        Assert.That(texts.Distinct().Count(), [Is].EqualTo(4), String.Join(",", texts))
        ' Length = 1 rejects empty button text, which alphabet.Contains would accept because every
        ' string contains the empty string.
        Assert.That(texts.All(Function(t) t.Length = 1 And alphabet.Contains(t)), String.Join(",", texts))
    End Sub

    ''' <summary>The right letter once, beside three other letters of its case.</summary>
    Private Sub AssertRow(row As Button(), rightLetter As String)
        Assert.That(Letters(row).Count(Function(t) t = rightLetter), [Is].EqualTo(1))
        ' The alphabet follows the case of the right letter: "k" selects Small, while "Ø" is
        ' absent from Small and selects Capital.
        AssertDistinctLetters(row, If(Small.Contains(rightLetter), Small, Capital))
    End Sub

    <Test>
    Public Sub PlayingSmallLettersDrawsALowerCaseTask()
        Play("Små bogstaver")
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR IGEN"))
        AssertDistinctLetters(Row1(), Small)
    End Sub

    <Test>
    Public Sub PlayingCapitalLettersDrawsAnUpperCaseTask()
        Play("Store bogstaver")
        AssertDistinctLetters(Row1(), Capital)
    End Sub

    <Test>
    Public Sub PlayingTypedLettersDrawsFromTextBox1WithWrongLettersOfTheSameCase()
        For Each typed In {"k", "Ø"}
            ' Button17 is pressed first in each round, as in OneRowModeLeavesOnlyRow1, so each
            ' draw happens in one-row mode.
            game.Button17.PerformClick()
            Play("Udvalgte bogstaver", typed)
            AssertRow(Row1(), typed)
        Next
    End Sub

    <Test>
    Public Sub TypedNonLettersStillGetThreeWrongLetters()
        For Each typed In {"", "5"}
            ' The click runs on a background thread, so a hanging draw fails only this test.
            ' IsBackground stops that thread from keeping the process alive.
            Dim click As New Thread(Sub() Play("Udvalgte bogstaver", typed)) With {.IsBackground = True}
            click.Start()
            Assert.That(click.Join(10000), "the play button hangs on """ & typed & """")
            ' With no letter typed there is no right letter, yet three buttons must still show
            ' lower-case letters. The t <> "" check keeps empty text from counting, since Small
            ' contains the empty string.
            Assert.That(Letters(Row1()).Count(Function(t) Small.Contains(t) And t <> ""), [Is].EqualTo(3), typed)
            game.ComboBox2.Text = "TILSTAND"
        Next
    End Sub

    <Test>
    Public Sub MixedSetKeepsEachRowInOneCase()
        For i = 1 To 20
            Play("Store/Små bogstaver")
            ' The expected alphabet comes from Button1's letter, so the row passes only if all
            ' four letters share its case; twenty rounds repeat the draw.
            AssertDistinctLetters(Row1(), If(Small.Contains(game.Button1.Text), Small, Capital))
            game.ComboBox2.Text = "TILSTAND"
        Next
    End Sub

    <Test>
    Public Sub PlayingAgainKeepsTheLetter()
        Play("Udvalgte bogstaver", "k")
        game.TextBox1.Text = "m"
        ' Pressing Button9 again on the open task ignores the new "m": the task stays open and "k"
        ' is still on Row1.
        game.Button9.PerformClick()
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR IGEN"))
        Row1().First(Function(b) b.Text = "k").PerformClick()
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR"))
    End Sub

    <Test>
    Public Sub RightAnswerEndsTheTaskAndWrongAnswerLeavesItOpen()
        Play("Udvalgte bogstaver", "k")
        game.TextBox1.Text = "m"
        ' A wrong letter leaves the task open. Only "k" returns Button9 to "HØR", and the next
        ' Play then draws "m".
        Row1().First(Function(b) b.Text <> "k").PerformClick()
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR IGEN"))
        Row1().First(Function(b) b.Text = "k").PerformClick()
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR"))
        game.Button9.PerformClick()
        AssertRow(Row1(), "m")
    End Sub

    <Test>
    Public Sub OneRowModeLeavesOnlyRow1()
        game.Button12.PerformClick()
        game.Button17.PerformClick()
        Assert.That(game.Button17.BackColor, [Is].EqualTo(Color.LightSkyBlue))
        Assert.That(game.Button12.BackColor, [Is].Not.EqualTo(Color.LightSkyBlue))
        Play("Små bogstaver")
        Assert.That(Row1().All(Function(b) b.Visible And b.Enabled))
        Assert.That(Row2().All(Function(b) Not b.Visible And Not b.Enabled))
    End Sub

    <Test>
    Public Sub TwoRowModeShowsAndEnablesBothRowsAgain()
        Play("Udvalgte bogstaver", "k")
        ' Changing mode while the "k" task is open returns Button9 to "HØR", so the next click
        ' draws anew. TextBox1 still holds "k", which then sits once in each row.
        game.Button12.PerformClick()
        Assert.That(game.Button12.BackColor, [Is].EqualTo(Color.LightSkyBlue))
        Assert.That(game.Button17.BackColor, [Is].Not.EqualTo(Color.LightSkyBlue))
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR"))
        game.Button9.PerformClick()
        Assert.That(Row1().Concat(Row2()).All(Function(b) b.Visible And b.Enabled))
        AssertRow(Row1(), "k")
        AssertRow(Row2(), "k")
    End Sub

    <Test>
    Public Sub TwoPlayersTakeTurnsWithTheirOwnLetters()
        game.Button13.PerformClick()
        ' TextBox2 holds player 2's letters, while Play fills only TextBox1, so on turn 2 Row2
        ' must show "m". Clicking the right letter passes the turn, and the other row stays
        ' hidden.
        game.TextBox2.Text = "m"
        For Each turn In {1, 2, 1}
            Play("Udvalgte bogstaver", "k")
            Dim own = If(turn = 1, Row1(), Row2())
            Dim other = If(turn = 1, Row2(), Row1())
            Assert.That(own.All(Function(b) b.Visible And b.Enabled), "turn " & turn)
            Assert.That(other.All(Function(b) Not b.Visible), "turn " & turn)
            Dim rightLetter = If(turn = 1, "k", "m")
            AssertRow(own, rightLetter)
            own.First(Function(b) b.Text = rightLetter).PerformClick()
        Next
    End Sub

    <Test>
    Public Sub PromptTextDrawsNothing()
        ' Without Play no set is chosen, so Button9 draws nothing and stays at "HØR".
        game.Button9.PerformClick()
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR"))
        Assert.That(Letters(Row1()).All(Function(t) t = ""))
    End Sub

    <Test>
    Public Sub ChangingTheSetClosesTheOpenTask()
        Play("Udvalgte bogstaver", "k")
        ' Choosing a new set while the "k" task is open draws a fresh capital row instead of
        ' repeating the task.
        Play("Store bogstaver")
        Assert.That(game.Button9.Text, [Is].EqualTo("HØR IGEN"))
        AssertDistinctLetters(Row1(), Capital)
    End Sub
End Class
