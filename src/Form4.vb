Partial Public Class Form4
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' opgave is the task record that Button9_Click fills and Button1_Click reads. Only the cells
    ''' (1, 1, 1) to (1, 1, 5) are used. Cell 1 holds the drawn number as text in the two alphabet
    ''' blocks, or the drawn character in the set block. Cell 2 holds the right answer, the string
    ''' that Button1_Click compares with. Cell 3 holds the layout number. Cells 4 and 5 hold the
    ''' current wrong-answer candidate, first as a number and then as a letter. Numbers are stored
    ''' as text and turned back into numbers by the comparisons that read them.
    ''' </summary>
    Dim opgave(1, 1, 5) As String
    ''' <summary>
    ''' forkertsvar holds the three wrong answers of the current task in indices 1 to 3, and index 0
    ''' is never read or written. Each layout block clears and refills all three. After a layout
    ''' block has run, they hold exactly the letters shown next to the right one, each one character
    ''' long, all different from each other and from opgave(1, 1, 2).
    ''' </summary>
    Dim forkertsvar(3) As String
    ''' <summary>
    ''' hørigen is True while a task is open and not yet answered right. Button9_Click sets it once
    ''' a block has run its sound table. Button1_Click clears it on a right answer, and
    ''' Button17_Click and ComboBox2_TextChanged clear it when the mode or the set changes. While it
    ''' is True, Button9_Click skips the draw and replays the stored task, and only then does
    ''' Button1_Click accept an answer. Button9's caption follows it: "HØR IGEN" when it is True,
    ''' "HØR" when it is cleared.
    ''' </summary>
    Dim hørigen As Boolean
    ''' <summary>
    ''' spillertur holds whose turn it is in two-player mode, 1 or 2. As an Integer field it starts
    ''' at 0, which matches neither branch of the turn switch in Button9_Click. Button17_Click sets
    ''' it to 2, so the first new task after a mode click flips it to 1 and player 1 goes first. The
    ''' set block reads it again to choose TextBox1 or TextBox2 as the letter source.
    ''' </summary>
    Dim spillertur As Integer
    ''' <summary>
    ''' bogstaver is the string a letter is drawn from in the set block, and it is filled again on
    ''' every draw. bogstaverspiller is the set name that decides which of the three letter blocks
    ''' runs on the current click. It comes from ComboBox2 in single-row and two-row mode, and from
    ''' bogstaverspiller1 or bogstaverspiller2 in two-player mode. ComboBox2_TextChanged writes the
    ''' same name into both per-player fields.
    ''' </summary>
    Dim bogstaver, bogstaverspiller, bogstaverspiller1, bogstaverspiller2 As String

    ''' <summary>
    ''' Click handler for the play/replay button. It sets which answer row the current player may
    ''' use. Unless a task is already open, it draws a new letter. It then plays the letter's sound
    ''' and fills Button1–Button8 with the right letter and three distinct wrong ones. The three
    ''' letter-set blocks below are chosen only by Button11's colour and the text in
    ''' bogstaverspiller.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' P to Æ are the counters of the twelve wrong-answer loops below, one per layout in each
        ' of the three letter-set blocks. They have no meaning outside their own loop.
        Dim P, Q, R, S, Y, Z, A, Bo, B, C, D, Æ As Integer
        ' Set to 1 when the right letter is lower case and 2 when it is upper case. It decides the
        ' case of the wrong answers. Being local, it starts at 1 on every click, so any character
        ' that is not among the 58 letters listed below gets lower-case wrong answers.
        Dim bogstavstørrelse As Integer = 1
        ' Two-row mode: both answer rows are enabled. Only Enabled is set here, so Button5–Button8
        ' keep whatever Visible state they already had.
        If Button12.BackColor = Color.LightSkyBlue Then
            ' Every layout block writes the right letter once into Button1–Button4 and once into
            ' Button5–Button8, so in this mode it can be picked in either row. Button1_Click
            ' handles all eight buttons and accepts either of the two.
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            Button5.Enabled = True
            Button6.Enabled = True
            Button7.Enabled = True
            Button8.Enabled = True
            ' bogstaverspiller must equal one of the set names tested below, spelled the same way.
            ' With any other text, none of the three letter blocks runs and no sound plays.
            bogstaverspiller = ComboBox2.Text
        End If

        ' Single-row mode: only Button1–Button4 can be answered. Button5–Button8 are disabled and
        ' hidden, but the layout code below still writes text into them.
        If Button17.BackColor = Color.LightSkyBlue Then
            ' In this mode only row 1 is answered. Layouts 1 to 4 put the right letter on Button1,
            ' Button2, Button4 and Button3 in that order, so over many tasks each of the four
            ' visible buttons can hold it.
            Button1.Enabled = True
            Button2.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
            ' Button1_Click handles all eight buttons, and row 2 still receives the right letter
            ' in every layout. So row 2 is both disabled and hidden, which keeps it from being
            ' answered.
            Button5.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            Button8.Enabled = False
            ' The two-row branch above sets only Enabled. After this mode, these four buttons stay
            ' hidden until Button17_Click makes all eight visible again on the next mode click.
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False

            ' This is read again on every click, replays included. A change in ComboBox2 clears
            ' hørigen through ComboBox2_TextChanged, so a replay only happens when the set name is
            ' the same as at the draw, and then the same block runs again.
            bogstaverspiller = ComboBox2.Text
        End If
        ' The turn changes only when hørigen is False, that is, when a new task is about to be
        ' drawn. A replay click keeps the same player and the same row.
        If Button13.BackColor = Color.LightSkyBlue And hørigen = False Then
            ' Player 2 just had the turn, so player 1 gets it now. Row 1 (Button1–Button4) is
            ' shown, row 2 is hidden, and player 1's letter set is used.
            If spillertur = 2 Then
                ' This branch also runs for the first new task after any mode click, because
                ' Button17_Click leaves spillertur at 2. Enabled and Visible are set as a pair for
                ' each button, so the other player's row can neither be seen nor clicked during
                ' this turn.
                Button1.Enabled = True
                Button2.Enabled = True
                Button3.Enabled = True
                Button4.Enabled = True
                Button1.Visible = True
                Button2.Visible = True
                Button3.Visible = True
                Button4.Visible = True
                ' Row 2 holds its own copy of the right letter in every layout. It is disabled and
                ' hidden here to keep it out of player 1's turn.
                Button5.Enabled = False
                Button6.Enabled = False
                Button7.Enabled = False
                Button8.Enabled = False
                Button5.Visible = False
                Button6.Visible = False
                Button7.Visible = False
                Button8.Visible = False

                ' bogstaverspiller1 is the text that ComboBox2_TextChanged last copied. When it
                ' equals none of the set names tested below, no block runs on this click, and
                ' nothing is drawn or played.
                bogstaverspiller = bogstaverspiller1
                ' This is set after the row switch so that the next new task takes the ElseIf
                ' branch. Because the two branches are joined by ElseIf, only one switch happens
                ' per click. With two separate Ifs, the 1 set here would be turned straight back
                ' into 2 by the next test.
                spillertur = 1
            ElseIf spillertur = 1 Then
                ' Player 2's turn mirrors the branch above: row 1 is disabled and hidden, row 2 is
                ' enabled and shown, and player 2's set name is used.
                Button1.Enabled = False
                Button2.Enabled = False
                Button3.Enabled = False
                Button4.Enabled = False
                Button1.Visible = False
                Button2.Visible = False
                Button3.Visible = False
                Button4.Visible = False
                Button5.Enabled = True
                Button6.Enabled = True
                Button7.Enabled = True
                Button8.Enabled = True
                Button5.Visible = True
                Button6.Visible = True
                Button7.Visible = True
                Button8.Visible = True

                ' In the set block, player 2 also draws from TextBox2 instead of TextBox1, so each
                ' player's letters come from a separate source.
                bogstaverspiller = bogstaverspiller2
                spillertur = 2
            Else
            End If
        End If
        ' Lower-case alphabet block. Letters are numbered 1–26 for a–z, then 27 æ, 28 ø and 29 å.
        ' The sound table, the answer table and the wrong-answer tables in this block all rely on
        ' that same order.
        If Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Små bogstaver" Then
            ' Randomize without an argument reseeds Rnd from the system timer. Every Rnd call in
            ' this block, including the layout and wrong-answer draws, follows from the most
            ' recent such seed.
            Randomize()
            ' When hørigen is True, opgave(1, 1, 1) keeps the number drawn earlier, so the same
            ' sound is played again.
            If hørigen = True Then
            Else
                Randomize()
                ' Rnd returns a value from 0 up to but not including 1, so the result runs from 1
                ' to 29. For example, Rnd = 0.5 gives 14.5 + 1 = 15.5, which becomes 15, the
                ' letter "o". Str adds a leading space for positive numbers (" 15"). The tests
                ' below compare it with whole numbers.
                opgave(1, 1, 1) = Str(Int(29 * Rnd() + 1))
            End If
            ' One sound per letter number. Numbers 27, 28 and 29 play the resources ae, oe and aa.
            If opgave(1, 1, 1) = 1 Then
                ' The = test turns the text in opgave(1, 1, 1) back into a number, so " 15"
                ' matches 15 despite the leading space from Str. For any value from 1 to 29,
                ' exactly one of the 29 tests holds and one sound starts. In Background mode, Play
                ' returns at once, and the method goes on filling the buttons while the sound
                ' plays.
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 2 Then
                My.Computer.Audio.Play(My.Resources.b, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 3 Then
                ' The sound table, the answer table and the four candidate tables are separate If
                ' chains over the same numbers. Adding a letter means adding an entry to each of
                ' them and raising 29 in every Rnd draw of this block. Otherwise the new number
                ' has no sound or no letter.
                My.Computer.Audio.Play(My.Resources.c, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 4 Then
                My.Computer.Audio.Play(My.Resources.d, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 5 Then
                My.Computer.Audio.Play(My.Resources.e, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 6 Then
                My.Computer.Audio.Play(My.Resources.f, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 7 Then
                My.Computer.Audio.Play(My.Resources.g, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 8 Then
                My.Computer.Audio.Play(My.Resources.h, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 9 Then
                My.Computer.Audio.Play(My.Resources.i, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 10 Then
                My.Computer.Audio.Play(My.Resources.j, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 11 Then
                My.Computer.Audio.Play(My.Resources.k, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 12 Then
                My.Computer.Audio.Play(My.Resources.l, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 13 Then
                My.Computer.Audio.Play(My.Resources.m, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 14 Then
                My.Computer.Audio.Play(My.Resources.n, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 15 Then
                ' Worked case: Rnd = 0.5 drew " 15" above, so this entry plays resource o, and the
                ' answer table below turns the same number into "o".
                My.Computer.Audio.Play(My.Resources.o, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 16 Then
                My.Computer.Audio.Play(My.Resources.p, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 17 Then
                My.Computer.Audio.Play(My.Resources.q, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 18 Then
                My.Computer.Audio.Play(My.Resources.r, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 19 Then
                My.Computer.Audio.Play(My.Resources.s, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 20 Then
                My.Computer.Audio.Play(My.Resources.t, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 21 Then
                My.Computer.Audio.Play(My.Resources.u, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 22 Then
                My.Computer.Audio.Play(My.Resources.v, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 23 Then
                My.Computer.Audio.Play(My.Resources.w, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 24 Then
                My.Computer.Audio.Play(My.Resources.x, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 25 Then
                My.Computer.Audio.Play(My.Resources.y, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 26 Then
                My.Computer.Audio.Play(My.Resources.z, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 27 Then
                My.Computer.Audio.Play(My.Resources.ae, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 28 Then
                My.Computer.Audio.Play(My.Resources.oe, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 29 Then
                ' The tests keep running after a match, but each one tests a different number, so
                ' no second sound starts on the same click.
                My.Computer.Audio.Play(My.Resources.aa, AudioPlayMode.Background)
            End If
            ' Turns the number into the displayed right answer. This table must match the sound
            ' table above entry for entry, or the child hears one letter and sees another marked
            ' right.
            If opgave(1, 1, 1) = 1 Then
                ' opgave(1, 1, 2) is the exact string that Button1_Click compares with the clicked
                ' button's Text. The layout code writes this same string onto two buttons, so the
                ' comparison succeeds on those two and on no other.
                opgave(1, 1, 2) = "a"
            End If
            If opgave(1, 1, 1) = 2 Then
                opgave(1, 1, 2) = "b"
            End If
            If opgave(1, 1, 1) = 3 Then
                opgave(1, 1, 2) = "c"
            End If
            If opgave(1, 1, 1) = 4 Then
                opgave(1, 1, 2) = "d"
            End If
            If opgave(1, 1, 1) = 5 Then
                opgave(1, 1, 2) = "e"
            End If
            If opgave(1, 1, 1) = 6 Then
                opgave(1, 1, 2) = "f"
            End If
            If opgave(1, 1, 1) = 7 Then
                opgave(1, 1, 2) = "g"
            End If
            If opgave(1, 1, 1) = 8 Then
                opgave(1, 1, 2) = "h"
            End If
            If opgave(1, 1, 1) = 9 Then
                opgave(1, 1, 2) = "i"
            End If
            If opgave(1, 1, 1) = 10 Then
                opgave(1, 1, 2) = "j"
            End If
            If opgave(1, 1, 1) = 11 Then
                opgave(1, 1, 2) = "k"
            End If
            If opgave(1, 1, 1) = 12 Then
                opgave(1, 1, 2) = "l"
            End If
            If opgave(1, 1, 1) = 13 Then
                opgave(1, 1, 2) = "m"
            End If
            If opgave(1, 1, 1) = 14 Then
                opgave(1, 1, 2) = "n"
            End If
            If opgave(1, 1, 1) = 15 Then
                ' On a replay, the stored number is unchanged. This table therefore writes the
                ' same letter again, and the right answer stays the same letter even though the
                ' buttons are refilled.
                opgave(1, 1, 2) = "o"
            End If
            If opgave(1, 1, 1) = 16 Then
                opgave(1, 1, 2) = "p"
            End If
            If opgave(1, 1, 1) = 17 Then
                opgave(1, 1, 2) = "q"
            End If
            If opgave(1, 1, 1) = 18 Then
                opgave(1, 1, 2) = "r"
            End If
            If opgave(1, 1, 1) = 19 Then
                opgave(1, 1, 2) = "s"
            End If
            If opgave(1, 1, 1) = 20 Then
                opgave(1, 1, 2) = "t"
            End If
            If opgave(1, 1, 1) = 21 Then
                opgave(1, 1, 2) = "u"
            End If
            If opgave(1, 1, 1) = 22 Then
                opgave(1, 1, 2) = "v"
            End If
            If opgave(1, 1, 1) = 23 Then
                opgave(1, 1, 2) = "w"
            End If
            If opgave(1, 1, 1) = 24 Then
                opgave(1, 1, 2) = "x"
            End If
            If opgave(1, 1, 1) = 25 Then
                opgave(1, 1, 2) = "y"
            End If
            If opgave(1, 1, 1) = 26 Then
                opgave(1, 1, 2) = "z"
            End If
            If opgave(1, 1, 1) = 27 Then
                opgave(1, 1, 2) = "æ"
            End If
            If opgave(1, 1, 1) = 28 Then
                opgave(1, 1, 2) = "ø"
            End If
            If opgave(1, 1, 1) = 29 Then
                ' After this table, opgave(1, 1, 2) is one of the 29 lower-case letters. So in
                ' each wrong-answer loop below, exactly one of the 29 candidate numbers gives the
                ' right letter and is rejected.
                opgave(1, 1, 2) = "å"
            End If
            ' Any later click replays this task. Nothing in this method sets hørigen back to
            ' False.
            hørigen = True
            ' The caption tracks hørigen: Button17_Click, ComboBox2_TextChanged and Button1_Click
            ' each put back "HØR" when they clear it.
            Button9.Text = "HØR IGEN"
            Randomize()
            ' Picks one of four button layouts, from 1 to 4. This and the three wrong letters are
            ' drawn again on every click, replays included. So the letters on the buttons can move
            ' even while the sound stays the same.
            opgave(1, 1, 3) = Int(4 * Rnd() + 1)
            ' opgave(1, 1, 3) holds the layout as text such as "3". Int(4 * Rnd() + 1) gives 1 to
            ' 4. For example, Rnd = 0.6 gives 2.4 + 1 = 3.4, which becomes 3. The four layout Ifs
            ' test distinct numbers, so exactly one of them runs per click.
            If opgave(1, 1, 3) = 1 Then
                ' The slots are cleared first because the uniqueness test below compares against
                ' all three slots. Letters left over from the previous task would otherwise be
                ' wrongly excluded. An empty slot never equals a letter.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Fills wrong answers 1–3 in order. Each loop redraws until it finds a letter not
                ' yet used. With 28 letters other than the right one, a free letter always exists.
                For P = 1 To 3
                    ' Do ... Loop has no condition and ends only through Exit Do, once a candidate
                    ' passes the test. Out of 29 letters, slot 1 accepts a draw with chance 28/29,
                    ' slot 2 with 27/29 and slot 3 with 26/29. So filling the three slots takes
                    ' about 29/28 + 29/27 + 29/26 ≈ 3.2 draws on average.
                    Do
                        ' Same 1–29 numbering as the right answer, so the wrong answers come from
                        ' the whole lower-case alphabet.
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        ' Int's result is assigned straight to a String cell, so opgave(1, 1, 4)
                        ' reads like "15" with no leading space. Each test converts it back, and
                        ' exactly one of them sets opgave(1, 1, 5), so that cell is rewritten on
                        ' every draw.
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "a"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "b"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "c"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "d"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "e"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "f"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "g"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "h"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "i"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "j"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "k"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "l"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "m"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "n"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "o"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "p"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "r"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "s"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "t"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "u"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "v"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "w"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "x"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "å"
                        End If
                        ' A candidate is accepted only if it differs from the right letter and
                        ' from every wrong answer picked so far. This is what keeps the four
                        ' buttons in a row distinct.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            ' Slot P still held "" during the test, so the test in effect checked
                            ' the right letter and the slots filled before it. Worked case: with
                            ' right letter "o" and forkertsvar(1) = "k", a draw of "k" or "o" for
                            ' P = 2 is rejected, and the Do loop draws again.
                            forkertsvar(P) = opgave(1, 1, 5)
                            ' Exit Do leaves only the Do loop. The For loop then moves on to the
                            ' next slot, or ends after slot 3.
                            Exit Do
                        End If
                    Loop
                Next
                ' Layout 1: the right letter goes on Button1 in row 1 and on Button6 in row 2.
                ' Each row gets the three wrong letters once.
                Button1.Text = opgave(1, 1, 2)
                ' Worked case: right letter "o" and wrong letters "k", "t", "b" give row 1 as o,
                ' k, t, b and row 2 as k, o, t, b.
                Button2.Text = forkertsvar(1)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                ' In row 2, the right letter is placed on a different slot than in row 1. That way
                ' two players taking turns do not see it in the same position.
                Button5.Text = forkertsvar(1)
                Button6.Text = opgave(1, 1, 2)
                Button7.Text = forkertsvar(2)
                Button8.Text = forkertsvar(3)

            End If
            ' Layout 2: the right letter goes on Button2 and Button8.
            If opgave(1, 1, 3) = 2 Then
                ' Only the layout block chosen for this click runs, so each block clears
                ' forkertsvar for itself before its own loop.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Same draw-until-unique loop as in layout 1. forkertsvar was cleared just above
                ' for the same reason.
                For Q = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "a"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "b"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "c"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "d"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "e"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "f"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "g"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "h"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "i"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "j"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "k"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "l"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "m"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "n"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "o"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "p"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "r"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "s"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "t"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "u"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "v"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "w"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "x"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "å"
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            ' Q is this loop's own counter, so the accepted letter lands in slot
                            ' 1, 2 or 3 in turn. After the loop, forkertsvar holds three letters,
                            ' all different and none equal to opgave(1, 1, 2).
                            forkertsvar(Q) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Wrong answer 1 takes the first slot in both rows, and the right letter takes the
                ' second slot of row 1.
                Button1.Text = forkertsvar(1)
                ' Worked case: right letter "d" and wrong letters "m", "s", "å" give row 1 as m,
                ' d, s, å and row 2 as m, å, s, d.
                Button2.Text = opgave(1, 1, 2)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                Button5.Text = forkertsvar(1)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(2)
                Button8.Text = opgave(1, 1, 2)

            End If
            ' Layout 3: the right letter goes on Button4 and Button7.
            If opgave(1, 1, 3) = 3 Then
                ' The clearing has to come before the For loop, because the acceptance test reads
                ' all three slots from the very first draw.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' R counts the three wrong answers of layout 3. The body is the same draw, table
                ' and test as in layouts 1 and 2. Only the counter name differs, and it is not
                ' read outside this loop.
                For R = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "a"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "b"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "c"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "d"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "e"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "f"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "g"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "h"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "i"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "j"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "k"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "l"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "m"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "n"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "o"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "p"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "r"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "s"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "t"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "u"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "v"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "w"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "x"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "å"
                        End If
                        ' All four comparisons are needed. Without the first, the right letter
                        ' could also appear as a wrong answer, and Button1_Click would accept both
                        ' buttons. Without one of the slot tests, two buttons in a row could show
                        ' the same letter.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(R) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 order is wrong 1, wrong 3, wrong 2, then the right letter. Row 2 uses a
                ' different order so the slots do not line up with row 1.
                Button1.Text = forkertsvar(1)
                ' Worked case: right letter "g" and wrong letters "a", "p", "e" give row 1 as a,
                ' e, p, g and row 2 as p, e, g, a.
                Button2.Text = forkertsvar(3)
                Button3.Text = forkertsvar(2)
                Button4.Text = opgave(1, 1, 2)
                Button5.Text = forkertsvar(2)
                Button6.Text = forkertsvar(3)
                Button7.Text = opgave(1, 1, 2)
                Button8.Text = forkertsvar(1)

            End If
            ' Layout 4: the right letter goes on Button3 and Button5.
            If opgave(1, 1, 3) = 4 Then
                ' Layout 4 is the last of the four values opgave(1, 1, 3) can take, so together
                ' the four Ifs cover every draw from 1 to 4.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' S counts the three wrong answers of layout 4, with the same draw-until-unique
                ' body as the other layouts.
                For S = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "a"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "b"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "c"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "d"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "e"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "f"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "g"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "h"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "i"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "j"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "k"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "l"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "m"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "n"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "o"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "p"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "r"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "s"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "t"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "u"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "v"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "w"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "x"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "å"
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(S) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 order is wrong 3, wrong 1, then the right letter, then wrong 2. Row 2 puts
                ' the right letter first.
                Button1.Text = forkertsvar(3)
                ' Worked case: right letter "r" and wrong letters "b", "h", "ø" give row 1 as ø,
                ' b, r, h and row 2 as r, ø, b, h.
                Button2.Text = forkertsvar(1)
                Button3.Text = opgave(1, 1, 2)
                Button4.Text = forkertsvar(2)
                Button5.Text = opgave(1, 1, 2)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(1)
                Button8.Text = forkertsvar(2)

            End If
        End If

        ' Upper-case alphabet block. It uses the same 1–29 numbering and the same sound resources
        ' as the lower-case block, because a letter sounds the same in either case.
        If Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Store bogstaver" Then
            ' bogstaverspiller can equal only one set name at a time, so at most one of the three
            ' letter blocks runs on a click. This block differs from the lower-case block only in
            ' the case of the letters it writes.
            Randomize()
            ' On a replay, the stored number is kept, so the sound repeats.
            If hørigen = True Then
            Else
                Randomize()
                ' Range 1 to 29, as in the lower-case block. For example, Rnd = 0.9 gives 26.1 + 1
                ' = 27.1, which becomes 27, the letter "Æ".
                opgave(1, 1, 1) = Str(Int(29 * Rnd() + 1))
            End If
            ' Upper and lower case share these sound resources, so this table is the same as in
            ' the lower-case block.
            If opgave(1, 1, 1) = 1 Then
                ' On a replay, this table plays the same resource again, because opgave(1, 1, 1)
                ' was not redrawn above. The wrong answers and the layout below are still redrawn.
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 2 Then
                My.Computer.Audio.Play(My.Resources.b, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 3 Then
                My.Computer.Audio.Play(My.Resources.c, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 4 Then
                My.Computer.Audio.Play(My.Resources.d, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 5 Then
                My.Computer.Audio.Play(My.Resources.e, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 6 Then
                My.Computer.Audio.Play(My.Resources.f, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 7 Then
                My.Computer.Audio.Play(My.Resources.g, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 8 Then
                My.Computer.Audio.Play(My.Resources.h, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 9 Then
                My.Computer.Audio.Play(My.Resources.i, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 10 Then
                My.Computer.Audio.Play(My.Resources.j, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 11 Then
                My.Computer.Audio.Play(My.Resources.k, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 12 Then
                My.Computer.Audio.Play(My.Resources.l, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 13 Then
                My.Computer.Audio.Play(My.Resources.m, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 14 Then
                My.Computer.Audio.Play(My.Resources.n, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 15 Then
                ' Worked case: Rnd = 0.5 gives Int(15.5) = 15, so this entry plays resource o, and
                ' the answer table below sets "O".
                My.Computer.Audio.Play(My.Resources.o, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 16 Then
                My.Computer.Audio.Play(My.Resources.p, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 17 Then
                My.Computer.Audio.Play(My.Resources.q, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 18 Then
                My.Computer.Audio.Play(My.Resources.r, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 19 Then
                My.Computer.Audio.Play(My.Resources.s, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 20 Then
                My.Computer.Audio.Play(My.Resources.t, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 21 Then
                My.Computer.Audio.Play(My.Resources.u, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 22 Then
                My.Computer.Audio.Play(My.Resources.v, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 23 Then
                My.Computer.Audio.Play(My.Resources.w, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 24 Then
                My.Computer.Audio.Play(My.Resources.x, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 25 Then
                My.Computer.Audio.Play(My.Resources.y, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 26 Then
                My.Computer.Audio.Play(My.Resources.z, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 27 Then
                My.Computer.Audio.Play(My.Resources.ae, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 28 Then
                My.Computer.Audio.Play(My.Resources.oe, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = 29 Then
                My.Computer.Audio.Play(My.Resources.aa, AudioPlayMode.Background)
            End If
            ' Upper-case answer table. It must keep the same numbering as the sound table just
            ' above.
            If opgave(1, 1, 1) = 1 Then
                ' The wrong-answer loops below also draw capitals, so exactly one of their 29
                ' candidate numbers gives this same letter and is rejected.
                opgave(1, 1, 2) = "A"
            End If
            If opgave(1, 1, 1) = 2 Then
                opgave(1, 1, 2) = "B"
            End If
            If opgave(1, 1, 1) = 3 Then
                opgave(1, 1, 2) = "C"
            End If
            If opgave(1, 1, 1) = 4 Then
                opgave(1, 1, 2) = "D"
            End If
            If opgave(1, 1, 1) = 5 Then
                opgave(1, 1, 2) = "E"
            End If
            If opgave(1, 1, 1) = 6 Then
                opgave(1, 1, 2) = "F"
            End If
            If opgave(1, 1, 1) = 7 Then
                opgave(1, 1, 2) = "G"
            End If
            If opgave(1, 1, 1) = 8 Then
                opgave(1, 1, 2) = "H"
            End If
            If opgave(1, 1, 1) = 9 Then
                opgave(1, 1, 2) = "I"
            End If
            If opgave(1, 1, 1) = 10 Then
                opgave(1, 1, 2) = "J"
            End If
            If opgave(1, 1, 1) = 11 Then
                opgave(1, 1, 2) = "K"
            End If
            If opgave(1, 1, 1) = 12 Then
                opgave(1, 1, 2) = "L"
            End If
            If opgave(1, 1, 1) = 13 Then
                opgave(1, 1, 2) = "M"
            End If
            If opgave(1, 1, 1) = 14 Then
                opgave(1, 1, 2) = "N"
            End If
            If opgave(1, 1, 1) = 15 Then
                opgave(1, 1, 2) = "O"
            End If
            If opgave(1, 1, 1) = 16 Then
                opgave(1, 1, 2) = "P"
            End If
            If opgave(1, 1, 1) = 17 Then
                opgave(1, 1, 2) = "Q"
            End If
            If opgave(1, 1, 1) = 18 Then
                opgave(1, 1, 2) = "R"
            End If
            If opgave(1, 1, 1) = 19 Then
                opgave(1, 1, 2) = "S"
            End If
            If opgave(1, 1, 1) = 20 Then
                opgave(1, 1, 2) = "T"
            End If
            If opgave(1, 1, 1) = 21 Then
                opgave(1, 1, 2) = "U"
            End If
            If opgave(1, 1, 1) = 22 Then
                opgave(1, 1, 2) = "V"
            End If
            If opgave(1, 1, 1) = 23 Then
                opgave(1, 1, 2) = "W"
            End If
            If opgave(1, 1, 1) = 24 Then
                opgave(1, 1, 2) = "X"
            End If
            If opgave(1, 1, 1) = 25 Then
                opgave(1, 1, 2) = "Y"
            End If
            If opgave(1, 1, 1) = 26 Then
                opgave(1, 1, 2) = "Z"
            End If
            If opgave(1, 1, 1) = 27 Then
                ' With opgave(1, 1, 1) = " 27" from the example above, this entry sets "Æ".
                opgave(1, 1, 2) = "Æ"
            End If
            If opgave(1, 1, 1) = 28 Then
                opgave(1, 1, 2) = "Ø"
            End If
            If opgave(1, 1, 1) = 29 Then
                opgave(1, 1, 2) = "Å"
            End If
            ' After the first play, later clicks replay this task.
            hørigen = True
            ' From here on, the block matches the lower-case one step for step, with capitals in
            ' every table.
            Button9.Text = "HØR IGEN"
            Randomize()
            ' Layout number from 1 to 4. It is redrawn on every click, as in the lower-case block.
            opgave(1, 1, 3) = Int(4 * Rnd() + 1)
            ' Worked case: Rnd = 0.1 gives 0.4 + 1 = 1.4, which becomes 1, so this layout runs.
            If opgave(1, 1, 3) = 1 Then
                ' The slots are cleared so that the uniqueness test only compares against letters
                ' from this task.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Draws three distinct upper-case wrong letters. The loop ends once a letter
                ' differs from the right one and from those already picked.
                For Y = 1 To 3
                    ' Do ... Loop ends only through Exit Do. A candidate is always found, because
                    ' the table below gives 29 distinct capitals and at most four of them are
                    ' excluded.
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "A"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "B"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "C"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "D"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "E"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "F"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "G"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "H"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "I"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "J"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "K"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "L"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "M"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "N"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "O"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "P"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "Q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "R"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "S"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "T"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "U"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "V"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "W"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "X"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "Y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "Z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            ' Numbers 27 to 29 give Æ, Ø and Å in both the answer table and this
                            ' candidate table. So a right "Æ" is rejected exactly when the draw is
                            ' 27.
                            opgave(1, 1, 5) = "Æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "Ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "Å"
                        End If
                        ' A candidate must differ from the right letter and from all three slots,
                        ' including slots still empty.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            ' Y is this layout's counter. The letter goes into slot Y, which still
                            ' held "" when it was tested.
                            forkertsvar(Y) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Layout 1: the right letter goes on Button1 and Button6.
                Button1.Text = opgave(1, 1, 2)
                ' Worked case: right letter "K" and wrong letters "E", "Å", "T" give row 1 as K,
                ' E, Å, T and row 2 as E, K, Å, T.
                Button2.Text = forkertsvar(1)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                Button5.Text = forkertsvar(1)
                Button6.Text = opgave(1, 1, 2)
                Button7.Text = forkertsvar(2)
                Button8.Text = forkertsvar(3)
            End If
            ' Layout 2: the right letter goes on Button2 and Button8.
            If opgave(1, 1, 3) = 2 Then
                ' Layout 2 starts its own slots from empty, since only this layout block runs on
                ' this click.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Z counts the three wrong answers of layout 2, from 1 to 3.
                For Z = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "A"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "B"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "C"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "D"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "E"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "F"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "G"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "H"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "I"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "J"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "K"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "L"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "M"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "N"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "O"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "P"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "Q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "R"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "S"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "T"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "U"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "V"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "W"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "X"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "Y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "Z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "Æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "Ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "Å"
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(Z) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 gets wrong 1, the right letter, wrong 2, wrong 3. Row 2 ends with the
                ' right letter.
                Button1.Text = forkertsvar(1)
                ' Worked case: right letter "B" and wrong letters "N", "Ø", "F" give row 1 as N,
                ' B, Ø, F and row 2 as N, F, Ø, B.
                Button2.Text = opgave(1, 1, 2)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                Button5.Text = forkertsvar(1)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(2)
                Button8.Text = opgave(1, 1, 2)

            End If
            ' Layout 3: the right letter goes on Button4 and Button7.
            If opgave(1, 1, 3) = 3 Then
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' A counts the three wrong answers of layout 3. It is an Integer counter with no
                ' link to the letter "A" in the tables.
                For A = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "A"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "B"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "C"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "D"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "E"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "F"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "G"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "H"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "I"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "J"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "K"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "L"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "M"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "N"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "O"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "P"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "Q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "R"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "S"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "T"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "U"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "V"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "W"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "X"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "Y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "Z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "Æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "Ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "Å"
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(A) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Worked case: right letter "S" and wrong letters "C", "L", "V" give row 1 as C,
                ' V, L, S and row 2 as L, V, S, C.
                Button1.Text = forkertsvar(1)
                Button2.Text = forkertsvar(3)
                Button3.Text = forkertsvar(2)
                Button4.Text = opgave(1, 1, 2)
                Button5.Text = forkertsvar(2)
                Button6.Text = forkertsvar(3)
                Button7.Text = opgave(1, 1, 2)
                Button8.Text = forkertsvar(1)
            End If
            ' Layout 4: the right letter goes on Button3 and Button5.
            If opgave(1, 1, 3) = 4 Then
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Bo counts the three wrong answers of layout 4. The loop body matches the other
                ' capital layouts.
                For Bo = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If opgave(1, 1, 4) = 1 Then
                            opgave(1, 1, 5) = "A"
                        End If
                        If opgave(1, 1, 4) = 2 Then
                            opgave(1, 1, 5) = "B"
                        End If
                        If opgave(1, 1, 4) = 3 Then
                            opgave(1, 1, 5) = "C"
                        End If
                        If opgave(1, 1, 4) = 4 Then
                            opgave(1, 1, 5) = "D"
                        End If
                        If opgave(1, 1, 4) = 5 Then
                            opgave(1, 1, 5) = "E"
                        End If
                        If opgave(1, 1, 4) = 6 Then
                            opgave(1, 1, 5) = "F"
                        End If
                        If opgave(1, 1, 4) = 7 Then
                            opgave(1, 1, 5) = "G"
                        End If
                        If opgave(1, 1, 4) = 8 Then
                            opgave(1, 1, 5) = "H"
                        End If
                        If opgave(1, 1, 4) = 9 Then
                            opgave(1, 1, 5) = "I"
                        End If
                        If opgave(1, 1, 4) = 10 Then
                            opgave(1, 1, 5) = "J"
                        End If
                        If opgave(1, 1, 4) = 11 Then
                            opgave(1, 1, 5) = "K"
                        End If
                        If opgave(1, 1, 4) = 12 Then
                            opgave(1, 1, 5) = "L"
                        End If
                        If opgave(1, 1, 4) = 13 Then
                            opgave(1, 1, 5) = "M"
                        End If
                        If opgave(1, 1, 4) = 14 Then
                            opgave(1, 1, 5) = "N"
                        End If
                        If opgave(1, 1, 4) = 15 Then
                            opgave(1, 1, 5) = "O"
                        End If
                        If opgave(1, 1, 4) = 16 Then
                            opgave(1, 1, 5) = "P"
                        End If
                        If opgave(1, 1, 4) = 17 Then
                            opgave(1, 1, 5) = "Q"
                        End If
                        If opgave(1, 1, 4) = 18 Then
                            opgave(1, 1, 5) = "R"
                        End If
                        If opgave(1, 1, 4) = 19 Then
                            opgave(1, 1, 5) = "S"
                        End If
                        If opgave(1, 1, 4) = 20 Then
                            opgave(1, 1, 5) = "T"
                        End If
                        If opgave(1, 1, 4) = 21 Then
                            opgave(1, 1, 5) = "U"
                        End If
                        If opgave(1, 1, 4) = 22 Then
                            opgave(1, 1, 5) = "V"
                        End If
                        If opgave(1, 1, 4) = 23 Then
                            opgave(1, 1, 5) = "W"
                        End If
                        If opgave(1, 1, 4) = 24 Then
                            opgave(1, 1, 5) = "X"
                        End If
                        If opgave(1, 1, 4) = 25 Then
                            opgave(1, 1, 5) = "Y"
                        End If
                        If opgave(1, 1, 4) = 26 Then
                            opgave(1, 1, 5) = "Z"
                        End If
                        If opgave(1, 1, 4) = 27 Then
                            opgave(1, 1, 5) = "Æ"
                        End If
                        If opgave(1, 1, 4) = 28 Then
                            opgave(1, 1, 5) = "Ø"
                        End If
                        If opgave(1, 1, 4) = 29 Then
                            opgave(1, 1, 5) = "Å"
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(Bo) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Same placement as layout 4 in the lower-case block, so a layout number means the
                ' same slots in every block.
                Button1.Text = forkertsvar(3)
                ' Worked case: right letter "Ø" and wrong letters "H", "A", "W" give row 1 as W,
                ' H, Ø, A and row 2 as Ø, W, H, A.
                Button2.Text = forkertsvar(1)
                Button3.Text = opgave(1, 1, 2)
                Button4.Text = forkertsvar(2)
                Button5.Text = opgave(1, 1, 2)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(1)
                Button8.Text = forkertsvar(2)

            End If
        End If

        ' And binds tighter than Or. So this reads as: Button11 is selected and bogstaverspiller
        ' is one of these six set names.
        If Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Udvalgte bogstaver" Or Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Konsonanter - store" Or Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Vokaler - store" Or Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Vokaler - små" Or Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Konsonanter - små" Or Button11.BackColor = Color.LightSkyBlue And bogstaverspiller = "Store/Små bogstaver" Then
            ' Unlike the alphabet blocks, the right answer here is a character taken from a
            ' string. The case of the wrong answers follows the right answer through
            ' bogstavstørrelse.
            Randomize()
            ' In this block, opgave(1, 1, 1) holds the letter itself, not a number. A replay
            ' therefore plays the same character's sound without drawing again.
            If hørigen = True Then
            Else
                ' Button17_Click marks exactly one of Button17, Button12 and Button13, so after a
                ' mode click exactly one of the three draws below runs. Each draw also needs
                ' Button11 to be marked, which the outer If already requires.
                Randomize()
                ' Single-row mode. The letter comes from a string, so custom lists and the fixed
                ' sets share one drawing step.
                If Button11.BackColor = Color.LightSkyBlue And Button17.BackColor = Color.LightSkyBlue Then
                    ' TextBox1 is the default source and is what "Udvalgte bogstaver" uses. The
                    ' fixed set names below replace it.
                    bogstaver = TextBox1.Text
                    ' 20 consonants, each 1/20 likely.
                    If bogstaverspiller = "Konsonanter - store" Then
                        ' Worked case: these 20 letters make Int(20 * Rnd() + 1) run from 1 to 20.
                        ' Rnd = 0.57 gives 11.4 + 1 = 12.4, which becomes 12, the letter "P".
                        bogstaver = "BCDFGHJKLMNPQRSTVWXZ"
                    End If
                    If bogstaverspiller = "Konsonanter - små" Then
                        ' The lower-case consonants list the same 20 letters in the same order, so
                        ' a given position gives the same letter in either case.
                        bogstaver = "bcdfghjklmnpqrstvwxz"
                    End If
                    ' Nine vowels, including Y, Æ, Ø and Å.
                    If bogstaverspiller = "Vokaler - store" Then
                        bogstaver = "AEIOUYÆØÅ"
                    End If
                    If bogstaverspiller = "Vokaler - små" Then
                        ' Worked case: Rnd = 0.95 gives 8.55 + 1 = 9.55, which becomes 9, the last
                        ' letter "å".
                        bogstaver = "aeiouyæøå"
                    End If
                    ' 58 characters with the lower-case letters first. Each case is drawn with
                    ' probability 29/58, one half.
                    If bogstaverspiller = "Store/Små bogstaver" Then
                        ' Worked case: Rnd = 0.5 gives 29 + 1 = 30, position 30, the letter "A".
                        ' bogstavstørrelse then becomes 2, and the wrong answers are capitals.
                        bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                    End If
                    If bogstaverspiller = "Vokal - små" Then
                        bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                    End If
                    ' Gives a position from 1 to Len(bogstaver). For example, with "aeiouyæøå" (9
                    ' letters), Rnd = 0.4 gives 3.6 + 1 = 4.6, which becomes 4. A letter typed
                    ' twice is drawn more often: in "aab", "a" has a 2/3 chance. With an empty
                    ' text, Len is 0, the position is 1, and Mid returns "".
                    opgave(1, 1, 2) = Str(Int((Len(bogstaver) - 1 + 1) * Rnd() + 1))
                    ' Mid counts from 1. Val reads the number back from the string made by Str and
                    ' ignores its leading space. opgave(1, 1, 2) holds only this position until
                    ' the letter is copied over it further down.
                    opgave(1, 1, 1) = Mid(bogstaver, Val(opgave(1, 1, 2)), 1)
                End If

                ' Two-row mode uses the same sources and drawing as single-row mode.
                If Button11.BackColor = Color.LightSkyBlue And Button12.BackColor = Color.LightSkyBlue Then
                    ' bogstaver is reset to the typed text before the set tests. So a set chosen
                    ' on an earlier click does not carry over, and only the set named now can
                    ' replace the text.
                    bogstaver = TextBox1.Text
                    If bogstaverspiller = "Konsonanter - store" Then
                        bogstaver = "BCDFGHJKLMNPQRSTVWXZ"
                    End If
                    If bogstaverspiller = "Konsonanter - små" Then
                        bogstaver = "bcdfghjklmnpqrstvwxz"
                    End If
                    If bogstaverspiller = "Vokaler - store" Then
                        bogstaver = "AEIOUYÆØÅ"
                    End If
                    If bogstaverspiller = "Vokaler - små" Then
                        bogstaver = "aeiouyæøå"
                    End If
                    If bogstaverspiller = "Store/Små bogstaver" Then
                        bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                    End If
                    If bogstaverspiller = "Vokal - små" Then
                        bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                    End If
                    ' Two-row mode uses ComboBox2's set just as single-row mode does, and the
                    ' layout code puts the drawn letter into both rows.
                    opgave(1, 1, 2) = Str(Int((Len(bogstaver) - 1 + 1) * Rnd() + 1))
                    opgave(1, 1, 1) = Mid(bogstaver, Val(opgave(1, 1, 2)), 1)
                End If
                ' Two-player mode. spillertur was already switched at the top, so it names the
                ' player whose turn begins with this click.
                If Button11.BackColor = Color.LightSkyBlue And Button13.BackColor = Color.LightSkyBlue Then
                    If spillertur = 1 Then
                        ' Player 1's letters come from TextBox1 exactly as typed, in whatever case
                        ' and with whatever characters it holds.
                        bogstaver = TextBox1.Text
                        ' Only the mixed-case set replaces the player's text here. The other set
                        ' names have no effect in this mode, and the text box is used as typed.
                        If bogstaverspiller = "Store/Små bogstaver" Then
                            bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                        End If
                        ' Worked case: TextBox1 = "mor" (3 letters) and Rnd = 0.7 give 2.1 + 1 =
                        ' 3.1, position 3, the letter "r".
                        opgave(1, 1, 2) = Str(Int((Len(bogstaver) - 1 + 1) * Rnd() + 1))
                        opgave(1, 1, 1) = Mid(bogstaver, Val(opgave(1, 1, 2)), 1)
                    End If
                    If spillertur = 2 Then
                        ' Player 2 draws from TextBox2, so each player can practise a separate
                        ' list.
                        bogstaver = TextBox2.Text
                        ' Player 2 has the same mixed-case override as player 1. So the players'
                        ' letters differ only when the set is something other than "Store/Små
                        ' bogstaver".
                        If bogstaverspiller = "Store/Små bogstaver" Then
                            bogstaver = "abcdefghijklmnopqrstuvwxyzæøåABCDEFGHIJKLMNOPQRSTUVWXYZÆØÅ"
                        End If
                        ' Worked case: TextBox2 = "SOL" and Rnd = 0.2 give 0.6 + 1 = 1.6, position
                        ' 1, the letter "S". bogstavstørrelse then becomes 2.
                        opgave(1, 1, 2) = Str(Int((Len(bogstaver) - 1 + 1) * Rnd() + 1))
                        opgave(1, 1, 1) = Mid(bogstaver, Val(opgave(1, 1, 2)), 1)
                    End If
                End If
            End If

            ' The sound is matched without regard to case, so "a" and "A" play the same resource.
            ' A character outside these 58 letters, or an empty string, plays nothing.
            If opgave(1, 1, 1) = "a" Or opgave(1, 1, 1) = "A" Then
                ' These tests compare text with text, so no number conversion happens, unlike in
                ' the alphabet blocks. On a replay, the stored character is tested again and plays
                ' the same resource.
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "b" Or opgave(1, 1, 1) = "B" Then
                My.Computer.Audio.Play(My.Resources.b, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "c" Or opgave(1, 1, 1) = "C" Then
                My.Computer.Audio.Play(My.Resources.c, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "d" Or opgave(1, 1, 1) = "D" Then
                My.Computer.Audio.Play(My.Resources.d, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "e" Or opgave(1, 1, 1) = "E" Then
                My.Computer.Audio.Play(My.Resources.e, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "f" Or opgave(1, 1, 1) = "F" Then
                My.Computer.Audio.Play(My.Resources.f, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "g" Or opgave(1, 1, 1) = "G" Then
                My.Computer.Audio.Play(My.Resources.g, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "h" Or opgave(1, 1, 1) = "H" Then
                My.Computer.Audio.Play(My.Resources.h, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "i" Or opgave(1, 1, 1) = "I" Then
                My.Computer.Audio.Play(My.Resources.i, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "j" Or opgave(1, 1, 1) = "J" Then
                My.Computer.Audio.Play(My.Resources.j, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "k" Or opgave(1, 1, 1) = "K" Then
                My.Computer.Audio.Play(My.Resources.k, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "l" Or opgave(1, 1, 1) = "L" Then
                My.Computer.Audio.Play(My.Resources.l, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "m" Or opgave(1, 1, 1) = "M" Then
                My.Computer.Audio.Play(My.Resources.m, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "n" Or opgave(1, 1, 1) = "N" Then
                My.Computer.Audio.Play(My.Resources.n, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "o" Or opgave(1, 1, 1) = "O" Then
                ' Worked case: opgave(1, 1, 1) = "O" fails the first comparison, passes the
                ' second, and plays resource o.
                My.Computer.Audio.Play(My.Resources.o, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "p" Or opgave(1, 1, 1) = "P" Then
                My.Computer.Audio.Play(My.Resources.p, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "q" Or opgave(1, 1, 1) = "Q" Then
                My.Computer.Audio.Play(My.Resources.q, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "r" Or opgave(1, 1, 1) = "R" Then
                My.Computer.Audio.Play(My.Resources.r, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "s" Or opgave(1, 1, 1) = "S" Then
                My.Computer.Audio.Play(My.Resources.s, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "t" Or opgave(1, 1, 1) = "T" Then
                My.Computer.Audio.Play(My.Resources.t, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "u" Or opgave(1, 1, 1) = "U" Then
                My.Computer.Audio.Play(My.Resources.u, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "v" Or opgave(1, 1, 1) = "V" Then
                My.Computer.Audio.Play(My.Resources.v, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "w" Or opgave(1, 1, 1) = "W" Then
                My.Computer.Audio.Play(My.Resources.w, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "x" Or opgave(1, 1, 1) = "X" Then
                My.Computer.Audio.Play(My.Resources.x, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "y" Or opgave(1, 1, 1) = "Y" Then
                My.Computer.Audio.Play(My.Resources.y, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "z" Or opgave(1, 1, 1) = "Z" Then
                My.Computer.Audio.Play(My.Resources.z, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "æ" Or opgave(1, 1, 1) = "Æ" Then
                ' æ, ø and å and their capitals play ae, oe and aa, the same resources as numbers
                ' 27, 28 and 29 in the alphabet blocks.
                My.Computer.Audio.Play(My.Resources.ae, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "ø" Or opgave(1, 1, 1) = "Ø" Then
                My.Computer.Audio.Play(My.Resources.oe, AudioPlayMode.Background)
            End If
            If opgave(1, 1, 1) = "å" Or opgave(1, 1, 1) = "Å" Then
                My.Computer.Audio.Play(My.Resources.aa, AudioPlayMode.Background)
            End If

            ' Moves the drawn letter into opgave(1, 1, 2). The uniqueness test and the button
            ' layouts below compare against that slot. The position stored there earlier is no
            ' longer needed.
            opgave(1, 1, 2) = opgave(1, 1, 1)
            ' After the first play, later clicks replay this letter.
            hørigen = True
            ' As in the alphabet blocks, the caption changes once the sound table has run, even
            ' when the drawn character matched no sound.
            Button9.Text = "HØR IGEN"
            ' Every lower-case letter sets bogstavstørrelse to 1, vowels and consonants alike.
            If opgave(1, 1, 2) = "a" Then
                ' A single character can match at most one of the 58 tests in these two groups. So
                ' bogstavstørrelse ends as 1 for a lower-case letter and 2 for a capital, and a
                ' later group never undoes an earlier match.
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "b" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "c" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "d" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "e" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "f" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "g" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "h" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "i" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "j" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "k" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "l" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "m" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "n" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "o" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "p" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "q" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "r" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "s" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "t" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "u" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "v" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "w" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "x" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "y" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "z" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "æ" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "ø" Then
                bogstavstørrelse = 1
            End If
            If opgave(1, 1, 2) = "å" Then
                bogstavstørrelse = 1
            End If
            ' Every upper-case letter sets bogstavstørrelse to 2.
            If opgave(1, 1, 2) = "A" Then
                ' Worked case: opgave(1, 1, 2) = "A" skips all 29 lower-case tests and sets 2
                ' here. The loops below then draw from A–Z, Æ, Ø and Å.
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "B" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "C" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "D" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "E" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "F" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "G" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "H" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "I" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "J" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "K" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "L" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "M" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "N" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "O" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "P" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Q" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "R" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "S" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "T" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "U" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "V" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "W" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "X" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Y" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Z" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Æ" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Ø" Then
                bogstavstørrelse = 2
            End If
            If opgave(1, 1, 2) = "Å" Then
                bogstavstørrelse = 2
            End If
            ' bogstavstørrelse is worked out afresh on each click from opgave(1, 1, 2), so a
            ' replay keeps the same case for its new wrong answers.
            Randomize()
            ' Layout number from 1 to 4, drawn anew on every click, as in the alphabet blocks.
            opgave(1, 1, 3) = Int(4 * Rnd() + 1)
            ' Worked case: Rnd = 0.3 gives 1.2 + 1 = 2.2, which becomes 2, so this test fails and
            ' the layout 2 block runs.
            If opgave(1, 1, 3) = 1 Then
                ' The slots are cleared so that only this task's letters block a candidate.
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' Wrong answers come from the whole 29-letter alphabet in the right letter's case,
                ' not from the chosen set. In a vowel set, the wrong answers can be consonants.
                For B = 1 To 3
                    ' Do ... Loop ends only through Exit Do. When opgave(1, 1, 2) is a letter of
                    ' the chosen case, 28 candidates remain for slot 1. When it is some other
                    ' character, such as a digit typed into a text box, all 29 do.
                    Do
                        ' Uses the same 1–29 numbering as the alphabet blocks. The branch below
                        ' picks the case.
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        ' Any right letter outside the 58 letters above keeps bogstavstørrelse at 1,
                        ' so one of the two case branches always fills opgave(1, 1, 5).
                        If bogstavstørrelse = 1 Then
                            ' Worked case: with right letter "t" and bogstavstørrelse 1, a draw of
                            ' 20 gives "t", which is rejected, while a draw of 3 gives "c", which
                            ' is accepted if no slot holds it yet.
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "a"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "b"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "c"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "d"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "e"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "f"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "g"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "h"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "i"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "j"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "k"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "l"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "m"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "n"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "o"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "p"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "r"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "s"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "t"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "u"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "v"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "w"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "x"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "å"
                            End If
                        End If
                        ' For an upper-case right letter, the wrong answers are upper case too, so
                        ' case never gives the answer away.
                        If bogstavstørrelse = 2 Then
                            ' Worked case: right letter "E" and a draw of 5 give "E" here, which
                            ' equals opgave(1, 1, 2) and is rejected. A draw of 6 gives "F", which
                            ' is accepted if no slot holds it yet.
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "A"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "B"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "C"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "D"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "E"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "F"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "G"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "H"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "I"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "J"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "K"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "L"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "M"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "N"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "O"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "P"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "Q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "R"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "S"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "T"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "U"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "V"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "W"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "X"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "Y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "Z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "Æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "Ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "Å"
                            End If
                        End If
                        ' A candidate must differ from the right letter and from the three slots.
                        ' Case counts, so "a" and "A" are different answers.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            ' B counts from 1 to 3 and names the slot being filled. It is
                            ' unrelated to the letter "B" in the tables.
                            forkertsvar(B) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Layout 1: the right letter goes on Button1 and Button6.
                Button1.Text = opgave(1, 1, 2)
                ' Worked case: right letter "u" and wrong letters "c", "ø", "j" give row 1 as u,
                ' c, ø, j and row 2 as c, u, ø, j.
                Button2.Text = forkertsvar(1)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                Button5.Text = forkertsvar(1)
                Button6.Text = opgave(1, 1, 2)
                Button7.Text = forkertsvar(2)
                Button8.Text = forkertsvar(3)
            End If
            ' Layout 2: the right letter goes on Button2 and Button8.
            If opgave(1, 1, 3) = 2 Then
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' The same case-matched draw-until-unique loop as layout 1.
                For C = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        ' Lower-case table, numbered as in the alphabet blocks.
                        If bogstavstørrelse = 1 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "a"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "b"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "c"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "d"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "e"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "f"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "g"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "h"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "i"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "j"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "k"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "l"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "m"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "n"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "o"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "p"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "r"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "s"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "t"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "u"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "v"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "w"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "x"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "å"
                            End If
                        End If
                        ' This capital table serves a capital right answer. With bogstavstørrelse
                        ' 2, no lower-case candidate appears, so "a" never sits beside a right
                        ' "A".
                        If bogstavstørrelse = 2 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "A"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "B"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "C"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "D"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "E"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "F"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "G"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "H"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "I"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "J"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "K"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "L"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "M"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "N"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "O"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "P"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "Q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "R"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "S"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "T"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "U"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "V"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "W"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "X"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "Y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "Z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "Æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "Ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "Å"
                            End If
                        End If
                        ' The same acceptance test as the other loops.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(C) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 gets wrong 1, the right letter, wrong 2, wrong 3. Row 2 ends with the
                ' right letter.
                Button1.Text = forkertsvar(1)
                ' Worked case: right letter "I" and wrong letters "Y", "Æ", "L" give row 1 as Y,
                ' I, Æ, L and row 2 as Y, L, Æ, I.
                Button2.Text = opgave(1, 1, 2)
                Button3.Text = forkertsvar(2)
                Button4.Text = forkertsvar(3)
                Button5.Text = forkertsvar(1)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(2)
                Button8.Text = opgave(1, 1, 2)
            End If
            ' Layout 3: the right letter goes on Button4 and Button7.
            If opgave(1, 1, 3) = 3 Then
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' D counts the three wrong answers of layout 3. Like A, B and C, it is unrelated
                ' to the letters in the tables.
                For D = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If bogstavstørrelse = 1 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "a"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "b"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "c"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "d"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "e"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "f"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "g"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "h"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "i"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "j"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "k"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "l"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "m"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "n"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "o"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "p"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "r"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "s"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "t"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "u"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "v"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "w"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "x"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "å"
                            End If
                        End If
                        If bogstavstørrelse = 2 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "A"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "B"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "C"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "D"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "E"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "F"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "G"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "H"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "I"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "J"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "K"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "L"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "M"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "N"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "O"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "P"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "Q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "R"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "S"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "T"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "U"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "V"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "W"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "X"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "Y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "Z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "Æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "Ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "Å"
                            End If
                        End If
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(D) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 ends with the right letter. In row 2 it is on the third slot.
                Button1.Text = forkertsvar(1)
                ' Worked case: right letter "v" and wrong letters "æ", "n", "q" give row 1 as æ,
                ' q, n, v and row 2 as n, q, v, æ.
                Button2.Text = forkertsvar(3)
                Button3.Text = forkertsvar(2)
                Button4.Text = opgave(1, 1, 2)
                Button5.Text = forkertsvar(2)
                Button6.Text = forkertsvar(3)
                Button7.Text = opgave(1, 1, 2)
                Button8.Text = forkertsvar(1)
            End If
            ' Layout 4: the right letter goes on Button3 and Button5.
            If opgave(1, 1, 3) = 4 Then
                forkertsvar(1) = ""
                forkertsvar(2) = ""
                forkertsvar(3) = ""
                ' The loop counter Æ is an ordinary identifier and is used only in this loop.
                For Æ = 1 To 3
                    Do
                        opgave(1, 1, 4) = Int(29 * Rnd() + 1)
                        If bogstavstørrelse = 1 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "a"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "b"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "c"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "d"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "e"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "f"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "g"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "h"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "i"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "j"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "k"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "l"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "m"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "n"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "o"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "p"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "r"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "s"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "t"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "u"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "v"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "w"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "x"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "å"
                            End If
                        End If
                        If bogstavstørrelse = 2 Then
                            If opgave(1, 1, 4) = 1 Then
                                opgave(1, 1, 5) = "A"
                            End If
                            If opgave(1, 1, 4) = 2 Then
                                opgave(1, 1, 5) = "B"
                            End If
                            If opgave(1, 1, 4) = 3 Then
                                opgave(1, 1, 5) = "C"
                            End If
                            If opgave(1, 1, 4) = 4 Then
                                opgave(1, 1, 5) = "D"
                            End If
                            If opgave(1, 1, 4) = 5 Then
                                opgave(1, 1, 5) = "E"
                            End If
                            If opgave(1, 1, 4) = 6 Then
                                opgave(1, 1, 5) = "F"
                            End If
                            If opgave(1, 1, 4) = 7 Then
                                opgave(1, 1, 5) = "G"
                            End If
                            If opgave(1, 1, 4) = 8 Then
                                opgave(1, 1, 5) = "H"
                            End If
                            If opgave(1, 1, 4) = 9 Then
                                opgave(1, 1, 5) = "I"
                            End If
                            If opgave(1, 1, 4) = 10 Then
                                opgave(1, 1, 5) = "J"
                            End If
                            If opgave(1, 1, 4) = 11 Then
                                opgave(1, 1, 5) = "K"
                            End If
                            If opgave(1, 1, 4) = 12 Then
                                opgave(1, 1, 5) = "L"
                            End If
                            If opgave(1, 1, 4) = 13 Then
                                opgave(1, 1, 5) = "M"
                            End If
                            If opgave(1, 1, 4) = 14 Then
                                opgave(1, 1, 5) = "N"
                            End If
                            If opgave(1, 1, 4) = 15 Then
                                opgave(1, 1, 5) = "O"
                            End If
                            If opgave(1, 1, 4) = 16 Then
                                opgave(1, 1, 5) = "P"
                            End If
                            If opgave(1, 1, 4) = 17 Then
                                opgave(1, 1, 5) = "Q"
                            End If
                            If opgave(1, 1, 4) = 18 Then
                                opgave(1, 1, 5) = "R"
                            End If
                            If opgave(1, 1, 4) = 19 Then
                                opgave(1, 1, 5) = "S"
                            End If
                            If opgave(1, 1, 4) = 20 Then
                                opgave(1, 1, 5) = "T"
                            End If
                            If opgave(1, 1, 4) = 21 Then
                                opgave(1, 1, 5) = "U"
                            End If
                            If opgave(1, 1, 4) = 22 Then
                                opgave(1, 1, 5) = "V"
                            End If
                            If opgave(1, 1, 4) = 23 Then
                                opgave(1, 1, 5) = "W"
                            End If
                            If opgave(1, 1, 4) = 24 Then
                                opgave(1, 1, 5) = "X"
                            End If
                            If opgave(1, 1, 4) = 25 Then
                                opgave(1, 1, 5) = "Y"
                            End If
                            If opgave(1, 1, 4) = 26 Then
                                opgave(1, 1, 5) = "Z"
                            End If
                            If opgave(1, 1, 4) = 27 Then
                                opgave(1, 1, 5) = "Æ"
                            End If
                            If opgave(1, 1, 4) = 28 Then
                                opgave(1, 1, 5) = "Ø"
                            End If
                            If opgave(1, 1, 4) = 29 Then
                                opgave(1, 1, 5) = "Å"
                            End If
                        End If
                        ' The same acceptance test as the other loops. It always ends, because 28
                        ' other letters of the same case are available.
                        If opgave(1, 1, 5) <> opgave(1, 1, 2) And opgave(1, 1, 5) <> forkertsvar(1) And opgave(1, 1, 5) <> forkertsvar(2) And opgave(1, 1, 5) <> forkertsvar(3) Then
                            forkertsvar(Æ) = opgave(1, 1, 5)
                            Exit Do
                        End If
                    Loop
                Next
                ' Row 1 gets wrong 3, wrong 1, the right letter, wrong 2. Row 2 starts with the
                ' right letter.
                Button1.Text = forkertsvar(3)
                ' Worked case: right letter "Å" and wrong letters "G", "D", "M" give row 1 as M,
                ' G, Å, D and row 2 as Å, M, G, D.
                Button2.Text = forkertsvar(1)
                Button3.Text = opgave(1, 1, 2)
                Button4.Text = forkertsvar(2)
                Button5.Text = opgave(1, 1, 2)
                Button6.Text = forkertsvar(3)
                Button7.Text = forkertsvar(1)
                Button8.Text = forkertsvar(2)
            End If
        End If

        If Button10.BackColor = Color.LightSkyBlue Then

        End If
        ' Randomize with no argument seeds Rnd from the system timer, ready for the next click.
        Randomize()
    End Sub

    ''' <summary>
    ''' Mode buttons: the clicked one is marked LightSkyBlue, which is what Button9_Click reads.
    ''' Both rows are shown again, player 1 has the next turn and the open task is closed.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click, Button12.Click, Button13.Click
        ' All three mode buttons turn DarkOrange first, and sender is marked after, so exactly one
        ' is LightSkyBlue when the handler ends. In the other order, the line for the clicked
        ' button would undo its mark.
        Button17.BackColor = Color.DarkOrange
        Button12.BackColor = Color.DarkOrange
        Button13.BackColor = Color.DarkOrange
        ' sender is typed Object, so BackColor is reached by late binding, which compiles only
        ' with Option Strict Off. The Handles list limits sender to Button17, Button12 and
        ' Button13.
        sender.BackColor = Color.LightSkyBlue
        ' Only Visible is reset here. Enabled keeps the previous mode's values until Button9_Click
        ' next sets them. For example, after single-row mode, Button5–Button8 appear again but
        ' stay disabled until the next click on Button9.
        For Each knap As Button In {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8}
            knap.Visible = True
        Next
        ' This value is set in every mode but read only when Button13 is marked. Setting 2 lets
        ' the turn switch in Button9_Click hand the first new task to player 1.
        spillertur = 2
        ' Closing the task makes the next Button9 click draw afresh under the new mode, and
        ' Button1_Click ignores answer clicks until then.
        hørigen = False
        Button9.Text = "HØR"
    End Sub

    ''' <summary>
    ''' Both players draw from the chosen set. A task stored by one set is not read by another.
    ''' </summary>
    Private Sub ComboBox2_TextChanged(sender As Object, e As EventArgs) Handles ComboBox2.TextChanged
        ' Both fields get the same text, so in two-player mode the players' letters differ only
        ' through TextBox1 and TextBox2.
        bogstaverspiller1 = ComboBox2.Text
        bogstaverspiller2 = ComboBox2.Text
        ' Worked case: after a lower-case task, opgave(1, 1, 1) holds text such as " 15". Clearing
        ' hørigen makes the next Button9 click draw again, so that value is never tested against
        ' the letters of the set block.
        hørigen = False
        Button9.Text = "HØR"
    End Sub

    ''' <summary>
    ''' Answer buttons. The right letter gives applause and closes the task, so the next click on
    ''' Button9 draws a new letter. A wrong letter leaves the task open.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click
        ' sender.Text is late-bound, as in Button17_Click. Requiring hørigen = True means clicks
        ' before the first draw, or after a right answer, do nothing. A wrong letter fails the
        ' second comparison, and then nothing happens at all: no sound and no change of state.
        If hørigen = True And sender.Text = opgave(1, 1, 2) Then
            ' klap1 plays in Background mode, so Play returns at once, and the state changes below
            ' happen while the applause plays.
            My.Computer.Audio.Play(My.Resources.klap1, AudioPlayMode.Background)
            ' The letters stay on the buttons. A second click on the right button now fails the
            ' hørigen test and plays nothing.
            hørigen = False
            Button9.Text = "HØR"
        End If
    End Sub
End Class
