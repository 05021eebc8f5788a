' Runs a timed typing exercise over the text already in RichTextBox1. Each key press is compared
' with the character at position i, painted as correct or red, counted, and followed by a refresh
' of the speed labels. Timer1 counts seconds into inc, which both ends input at timeLimit and
' serves as the elapsed time for the speed figures, while k and Label1 show the clock. Mistyped
' keys put a cross on a keyboard button until the next correct key, and the expected characters
' that were missed go into wrongchar for the per-character report that view builds. Button63
' switches backspace between stepping back and not stepping back, and the first key press starts
' the clock.
Partial Public Class form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Elapsed seconds, one per Timer1 tick. The key handler stops checking once this reaches
    ''' timeLimit, and result divides by it as the time taken.
    ''' </summary>
    Private inc As Integer
    ''' <summary>
    ''' Every key stored by savetypedchar, in order. Its length is the character count behind the
    ''' gross and net speeds, and a backspace in backspace mode removes the last entry.
    ''' </summary>
    Private typedChar() As Char
    ''' <summary>
    ''' Number of entries in typedChar, which is also the index the next key is stored at. A
    ''' backspace with j at 0 only shows a message.
    ''' </summary>
    Private j As Integer
    ''' <summary>
    ''' Count of mismatched keys, spaces included, which result subtracts for the net speed. A
    ''' backspace adds one and then takes it back, so it leaves the count unchanged.
    ''' </summary>
    Private wrongcount As Integer
    ''' <summary>
    ''' k is the seconds part of the clock shown in Label8, and it is set to l when it reaches 60.
    ''' </summary>
    Private k, l As Integer
    ''' <summary>
    ''' back is the backspace mode switched by enable. c records whether showcontrol has hidden the
    ''' side controls.
    ''' </summary>
    Private blink2, c, back As Boolean
    Private charlength As Integer
    ''' <summary>
    ''' Expected characters at positions typed wrongly, in the order they were missed and with
    ''' repeats. view counts them per character for the report.
    ''' </summary>
    Private wrongchar() As Char
    ''' <summary>
    ''' Next free index in wrongchar, so it equals that array's length.
    ''' </summary>
    Private p As Integer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Handles one key of the exercise in this order: start the clock, deal with backspace and
    ''' store the key, compare it with chars(i), then check for the end. A wrong key is painted red
    ''' at i and i still moves on, so the exercise never waits for a correction. Example: with
    ''' target "ab", typing "x" paints 0 red, stores 'a' in wrongchar and makes wrongcount 1. Typing
    ''' "b" next matches chars(1), i becomes 2 and the end message shows.
    ''' </summary>
    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress


        ' After the time limit the key is left to the box's default handling, and nothing is
        ' compared, stored or counted.
        If inc >= timeLimit Then
            e.Handled = False
        Else

            ' Starting a timer that is already running changes nothing, so in effect only the
            ' first key after a stop restarts the clock.
            Timer1.Start()


            ' Snapshot of the target text; chars(i) is the character the user must type next.
            Dim chars() As Char = RichTextBox1.Text.ToCharArray()
            If back = True Then
                If Asc(e.KeyChar) = Keys.Back Then 'Ascii For Backspace
                    ' In backspace mode a backspace is swallowed and position i loses its
                    ' highlight colour. Then both i and the last stored key are taken back, so i
                    ' and j stay in step.
                    e.Handled = True
                    RichTextBox1.Select(i, 1)
                    RichTextBox1.SelectionBackColor = Color.FromArgb(236, 231, 252)
                    If (j = 0) Then
                        MsgBox("You did not type any character")
                    Else
                        ' Shrinking to one below the upper bound drops the last typed key. With
                        ' one element left the array becomes empty, matching j going to 0.
                        ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)
                        i -= 1
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                        j -= 1
                        ehighlighter()
                        nhighliter()
                    End If
                Else
                    ' In backspace mode any other key is stored before it is compared.
                    charlength = savetypedchar(e.KeyChar.ToString)
                End If
            Else
                ' Outside backspace mode a backspace is not stored, so it adds nothing to the
                ' typed count, and i stays where it is.
                If Asc(e.KeyChar) = Keys.Back Then 'Ascii For Backspace
                Else
                    charlength = savetypedchar(e.KeyChar.ToString)
                End If
            End If

            ' Every character up to the last one is compared; the exercise ends once i has
            ' passed the last character.
            If (i < chars.Length) Then
                ' A match sets e.Handled so the box does not insert the key, clears every cross
                ' left by earlier mistakes, and highlights i+1 as the next position.
                If chars(i) = e.KeyChar Then 'CHARACTER IS CORRECT
                    e.Handled = True
                    blink2 = False
                    removecross()


                    If back = True Then
                        If Asc(e.KeyChar) = Keys.Back Then

                            e.Handled = True
                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                        Else


                            e.Handled = True


                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)


                        End If
                    End If


                    RichTextBox1.Select(i + 1, 1)
                    RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)


                    ' On a match i advances here; on a mismatch it advances in the branches below.
                    ' A backspace never advances it.
                    i = i + 1
                    dehighlighter()
                    nhighliter()

                    ' Speeds are refreshed after every key, so the labels follow the run as it
                    ' goes.
                    Call result(wrongcount)
                Else
                    ' Spaces are counted as errors but never stored in wrongchar, so the report
                    ' never lists a space. A backspace is no error, so it is not stored either.
                    If Convert.ToString(e.KeyChar) <> " " And Asc(e.KeyChar) <> Keys.Back Then
                        ' wrongchar grows by one slot per recorded mistake and stores the expected
                        ' character chars(i), not the key typed. The report therefore names the
                        ' characters the user missed.
                        ReDim Preserve wrongchar(p)
                        wrongchar(p) = chars(i)
                        p += 1
                    End If

                    ' Incremented for every mismatch, including a backspace; the branches below
                    ' take it back for a backspace.
                    wrongcount += 1

                    ' In both modes a wrong key other than backspace paints i red, highlights i+1
                    ' and moves on. The two branches differ only in what ran before the
                    ' comparison.
                    If back = True Then
                        If Asc(e.KeyChar) = Keys.Back Then
                            wrongcount -= 1
                        Else
                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.Red
                            RichTextBox1.Select(i + 1, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                            i = i + 1
                            dehighlighter()
                            nhighliter()
                        End If

                    ElseIf back = False Then

                        If Asc(e.KeyChar) = Keys.Back Then

                            wrongcount -= 1
                        Else
                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.Red
                            RichTextBox1.Select(i + 1, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                            i = i + 1
                            dehighlighter()
                            nhighliter()
                        End If

                    End If
                    ' Marks the button of the key actually pressed, which differs from chars(i).
                    ' For a backspace, no case in showcross matches.
                    showcross(e.KeyChar.ToString)
                    Call result(wrongcount)
                End If

            End If
            ' Once i has passed the end, every later key press still reaches this check after
            ' Timer1.Start above. The timer is therefore stopped again and the message repeats.
            If (i >= chars.Length) Then
                blink2 = False
                Timer1.Stop()
                MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")
            End If

        End If


    End Sub
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged


    End Sub


    ''' <summary>
    ''' Appends key at index j and returns the new length. Example: with j at 2 the array grows to
    ''' three entries, key goes to index 2, j becomes 3 and 3 is returned. key is a single character
    ''' here, so it fits the Char slot.
    ''' </summary>
    Private Function savetypedchar(ByVal key As String) As Integer

        ReDim Preserve typedChar(j)
        typedChar(j) = key
        j += 1


        Return typedChar.Length

    End Function
    ''' <summary>
    ''' Recomputes gross speed, net speed and accuracy from the number of stored keys, wrongcount
    ''' and inc. It counts five characters as one word and inc/60 as minutes. Example: 150 keys with
    ''' 10 mistakes after 60 seconds give gross (150/5)/1 = 30, net (140/5)/1 = 28 and accuracy
    ''' 28/30*100 = 93.
    ''' </summary>
    Private Function result(ByVal key As String)
        Dim gross As Integer
        Dim typedText As New String(typedChar)
        ' Below five keys, or before the first second, the labels keep their previous values.
        If typedText.Length < 5 Or inc = 0 Then
            gross = 1
        Else
            ' CInt rounds to the nearest integer with halves going to even, so 12.5 words per
            ' minute shows as 12.
            gross = CInt((typedText.Length / 5) / (inc / 60))
            Label3.Text = gross

            Dim net As Integer
            ' Net drops below zero when wrongcount exceeds the stored keys. In backspace mode this
            ' happens when a wrong key is typed and then removed: typedChar loses the key, but the
            ' counted mistake stays.
            net = CInt((typedText.Length - wrongcount) / 5 / (inc / 60))

            If (net < 0) Then
                Label5.Text = 0
            Else
                Label5.Text = net
            End If

            Dim accuracy As Integer
            ' accuracy follows the sign of net, so it is clamped the same way. A gross speed of 0
            ' counts as 1 here, giving 0.
            accuracy = CInt((net / Math.Max(gross, 1)) * 100)
            If (accuracy < 0) Then
                Label7.Text = 0
            Else
                Label7.Text = accuracy
            End If
        End If

        ' Returns 0 whatever happened; every caller here ignores the value.
        Return 0

    End Function

    ''' <summary>
    ''' Puts a cross on the button matched to the typed character. The code is shifted down by 32,
    ''' so space becomes 0 and each of 33 to 58 pairs with 65 to 90 on one button: 'a' (97) gives 65
    ''' and 'A' (65) gives 33, both Button29. Other pairs, such as 123 and 91 (cases 91 and 59),
    ''' share a button the same way. A code with no case changes nothing. Crosses build up until
    ''' removecross runs on the next correct key.
    ''' </summary>
    Private Sub showcross(ByVal key As String)

        Select Case Asc(key) - 32

            Case 91
                Button19.Image = My.Resources.cross

            Case 59
                Button19.Image = My.Resources.cross

            Case 93
                Button18.Image = My.Resources.cross
            Case 61
                Button18.Image = My.Resources.cross

            Case 92
                Button17.Image = My.Resources.cross

            Case 60
                Button17.Image = My.Resources.cross

            Case 16
                Button9.Image = My.Resources.cross

            Case 17
                Button14.Image = My.Resources.cross

            Case 18
                Button13.Image = My.Resources.cross

            Case 19
                Button12.Image = My.Resources.cross

            Case 20
                Button11.Image = My.Resources.cross

            Case 21
                Button10.Image = My.Resources.cross

            Case 22
                Button2.Image = My.Resources.cross

            Case 23
                Button7.Image = My.Resources.cross

            Case 24
                Button4.Image = My.Resources.cross

            Case 25
                Button3.Image = My.Resources.cross

            Case 64
                Button1.Image = My.Resources.cross
            Case 94
                Button1.Image = My.Resources.cross

            Case 1
                Button14.Image = My.Resources.cross

            Case 32

                Button13.Image = My.Resources.cross

            Case 3
                Button12.Image = My.Resources.cross

            Case 4
                Button11.Image = My.Resources.cross

            Case 5
                Button10.Image = My.Resources.cross

            Case 62
                Button2.Image = My.Resources.cross

            Case 6
                Button7.Image = My.Resources.cross

            Case 10
                Button4.Image = My.Resources.cross

            Case 8
                Button3.Image = My.Resources.cross

            Case 9
                Button9.Image = My.Resources.cross

            Case 63
                Button6.Image = My.Resources.cross

            Case 11
                Button5.Image = My.Resources.cross
            Case 29
                Button5.Image = My.Resources.cross

            Case 65
                Button29.Image = My.Resources.cross

            Case 66
                Button49.Image = My.Resources.cross

            Case 67
                Button51.Image = My.Resources.cross
            Case 68
                Button31.Image = My.Resources.cross
            Case 69
                Button28.Image = My.Resources.cross
            Case 70
                Button41.Image = My.Resources.cross
            Case 71
                Button37.Image = My.Resources.cross
            Case 72
                Button34.Image = My.Resources.cross
            Case 73
                Button20.Image = My.Resources.cross

            Case 74
                Button30.Image = My.Resources.cross
            Case 75
                Button40.Image = My.Resources.cross
            Case 76
                Button33.Image = My.Resources.cross
            Case 77
                Button47.Image = My.Resources.cross
            Case 78
                Button48.Image = My.Resources.cross

            Case 79
                Button22.Image = My.Resources.cross

            Case 80
                Button21.Image = My.Resources.cross

            Case 81
                Button16.Image = My.Resources.cross

            Case 82
                Button27.Image = My.Resources.cross

            Case 83
                Button39.Image = My.Resources.cross

            Case 84
                Button26.Image = My.Resources.cross

            Case 85
                Button23.Image = My.Resources.cross

            Case 86
                Button50.Image = My.Resources.cross
            Case 87
                Button24.Image = My.Resources.cross
            Case 88
                Button52.Image = My.Resources.cross
            Case 89
                Button25.Image = My.Resources.cross
            Case 90
                Button53.Image = My.Resources.cross
            Case 0
                Button55.Image = My.Resources.cross

            Case 33
                Button29.Image = My.Resources.cross

            Case 34
                Button49.Image = My.Resources.cross

            Case 35
                Button51.Image = My.Resources.cross

            Case 36
                Button31.Image = My.Resources.cross

            Case 37
                Button28.Image = My.Resources.cross

            Case 38
                Button41.Image = My.Resources.cross

            Case 39
                Button37.Image = My.Resources.cross

            Case 40
                Button34.Image = My.Resources.cross

            Case 41
                Button20.Image = My.Resources.cross
            Case 42
                Button30.Image = My.Resources.cross

            Case 43
                Button40.Image = My.Resources.cross

            Case 44
                Button33.Image = My.Resources.cross

            Case 45
                Button47.Image = My.Resources.cross

            Case 46
                Button48.Image = My.Resources.cross

            Case 47
                Button22.Image = My.Resources.cross

            Case 48
                Button21.Image = My.Resources.cross

            Case 49
                Button16.Image = My.Resources.cross

            Case 50
                Button27.Image = My.Resources.cross

            Case 51
                Button39.Image = My.Resources.cross

            Case 52
                Button26.Image = My.Resources.cross

            Case 53
                Button23.Image = My.Resources.cross

            Case 54
                Button50.Image = My.Resources.cross

            Case 55
                Button24.Image = My.Resources.cross

            Case 56
                Button52.Image = My.Resources.cross

            Case 57
                Button25.Image = My.Resources.cross

            Case 58
                Button53.Image = My.Resources.cross

            Case 31
                Button44.Image = My.Resources.cross

            Case 30
                Button45.Image = My.Resources.cross

            Case 28
                Button46.Image = My.Resources.cross
            Case 15
                Button44.Image = My.Resources.cross
            Case 14
                Button45.Image = My.Resources.cross
            Case 12
                Button46.Image = My.Resources.cross
            Case 7
                Button35.Image = My.Resources.cross
            Case 2
                Button35.Image = My.Resources.cross
            Case 26
                Button32.Image = My.Resources.cross
            Case 27
                Button32.Image = My.Resources.cross
            Case 13
                Button6.Image = My.Resources.cross
        End Select
    End Sub

    ''' <summary>
    ''' Clears the cross from each button that showcross can mark.
    ''' </summary>
    Private Sub removecross()
        Button19.Image = Nothing
        Button18.Image = Nothing
        Button17.Image = Nothing
        Button14.Image = Nothing
        Button13.Image = Nothing
        Button12.Image = Nothing
        Button11.Image = Nothing
        Button10.Image = Nothing
        Button2.Image = Nothing
        Button7.Image = Nothing
        Button4.Image = Nothing
        Button3.Image = Nothing
        Button1.Image = Nothing
        Button9.Image = Nothing
        Button6.Image = Nothing
        Button5.Image = Nothing
        Button29.Image = Nothing
        Button49.Image = Nothing
        Button51.Image = Nothing
        Button31.Image = Nothing
        Button28.Image = Nothing
        Button41.Image = Nothing
        Button37.Image = Nothing
        Button34.Image = Nothing
        Button20.Image = Nothing
        Button30.Image = Nothing
        Button40.Image = Nothing
        Button33.Image = Nothing
        Button47.Image = Nothing
        Button48.Image = Nothing
        Button22.Image = Nothing
        Button21.Image = Nothing
        Button16.Image = Nothing
        Button27.Image = Nothing
        Button39.Image = Nothing
        Button26.Image = Nothing
        Button23.Image = Nothing
        Button50.Image = Nothing
        Button24.Image = Nothing
        Button52.Image = Nothing
        Button25.Image = Nothing
        Button53.Image = Nothing
        Button55.Image = Nothing
        Button29.Image = Nothing
        Button49.Image = Nothing
        Button51.Image = Nothing

        Button44.Image = Nothing
        Button45.Image = Nothing
        Button46.Image = Nothing
        Button32.Image = Nothing
        Button35.Image = Nothing
    End Sub

    ''' <summary>
    ''' Each tick counts as one second. inc feeds result's minutes, and k together with Label1 forms
    ''' the two-digit clock. Example: k going from 8 to 9 shows "09".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        inc = inc + 1

        ' The timer stops on the tick on which inc reaches timeLimit, so the clock ends on the limit.
        If inc >= timeLimit Then
            Timer1.Stop()

        End If

        k = k + 1
        If k < 10 Then
            Label8.Text = "0" & k
        Else
            Label8.Text = k
        End If
        If k = 60 Then
            ' Label1.Text is compared and added to as a number through late conversion. In "0" &
            ' Label1.Text + 1 the addition runs first, so "00" becomes "01".
            If Label1.Text < 10 Then
                Label1.Text = "0" & Label1.Text + 1
                Label8.Text = "00"
                k = l

            Else
                Label1.Text = Label1.Text + 1
                Label8.Text = "00"
                k = l
            End If


        End If


    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Closing the form runs form11_FormClosing, which shows Form4's tab control again.
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops the clock, then refreshes the speed labels before opening the report, so the report
    ''' goes with the figures at the moment of the click. A key pressed afterwards starts the clock
    ''' again through the key handler.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click


        Timer1.Stop()
        result(wrongcount)

        Call view()


    End Sub
    ''' <summary>
    ''' Builds the per-character mistake report. A Collection finds the distinct characters in
    ''' wrongchar. For each one, msg gets the percentage of its occurrences in the target text that
    ''' were missed. The text then shows in Dialog2, owned by this form. Example: a character that
    ''' appears 20 times in the text and was missed 3 times gives 3/20*100 = 15.
    ''' </summary>
    Public Function view()
        Dim findit As Integer
        Dim total As Integer
        Dim leng, index As Long
        Dim charcoll As New Collection
        Dim temp As String
        Dim missedChars As String
        ' This local c holds the percentage and hides the Boolean field c inside view.
        Dim c As Integer
        Dim msg, percent, wrong As String

        msg = "vkidks VkbZfiax dh leL;k bu v{kjks esa gS " & vbLf
        c = 0
        percent = "izfr'kr"

        wrong = New String(wrongchar)
        charcoll = New Collection

        missedChars = Nothing
        leng = Len(wrong)


        For index = 1 To leng
            temp = Mid(wrong, index, 1)
            ' Collection.Add throws on a key it already holds, so Err.Number is 0 only for the
            ' first occurrence. missedChars therefore ends up holding distinct characters.
            ' Collection keys ignore case, so the key is the character code: in Kruti Dev upper
            ' and lower case are different letters.
            On Error Resume Next
            charcoll.Add(temp, AscW(temp).ToString)
            If (Err.Number = 0) Then
                missedChars = missedChars & temp
            End If

            Err.Clear()
        Next

        ' missedChars stays Nothing when no mistake was recorded, and then no dialog appears at
        ' all.
        If Not (missedChars = Nothing) Then
            Dim loop1 As Integer
            For loop1 = 0 To missedChars.Length - 1

                findit = CountCharacter(wrong, missedChars.Substring(loop1, 1))


                ' CountCharacter is case-sensitive, like the keys above.
                total = CountCharacter(RichTextBox1.Text, missedChars.Substring(loop1, 1))
                ' CInt rounds, so 1 miss among 300 occurrences gives 0, and the check below leaves
                ' that character out of the report.
                c = CInt((findit / total) * 100)
                If (c > 0) Then
                    msg = msg & missedChars.Substring(loop1, 1) & " & " & c.ToString & " " & percent & vbCrLf
                End If
            Next

            Dialog2.RichTextBox1.Text = msg
            ' Show with an owner opens Dialog2 without blocking this form, so typing can continue
            ' behind it.
            Dialog2.Show(Me)

        End If
    End Function
    ''' <summary>
    ''' Counts exact matches of ch by walking each character of value; an empty value gives 0.
    ''' </summary>
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function

    Private Sub form11_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Form4.TabControl1.Show()
    End Sub

    Private Sub Button59_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        showcontrol()
    End Sub
    ''' <summary>
    ''' While c is False it hides Panel1, Button60, Button61 and both picture boxes and sets c True;
    ''' the next call shows them and sets c False. Focus goes back to RichTextBox1 each time, so key
    ''' presses keep reaching the exercise. Returns the new value of c.
    ''' </summary>
    Private Function showcontrol()

        If c = False Then
            Panel1.Hide()
            Button60.Hide()
            Button61.Hide()
            PictureBox2.Hide()
            PictureBox1.Hide()
            RichTextBox1.Focus()
            c = True

        ElseIf c = True Then
            Panel1.Show()
            Button60.Show()
            Button61.Show()
            PictureBox2.Show()
            PictureBox1.Show()
            RichTextBox1.Focus()

            c = False
        End If
        Return c
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clicking the button takes focus away from RichTextBox1; handing it back lets typing go
        ' on.
        RichTextBox1.Focus()
    End Sub

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Call enable()
    End Sub

    ''' <summary>
    ''' Flips back and relabels Button63 with the action its next click performs. The key handler
    ''' reads back on every key, so the new mode applies from the next key press.
    ''' </summary>
    Private Sub enable()
        RichTextBox1.Focus()
        If back = True Then
            back = False

            Button63.Text = "Enable backspace"
        ElseIf back = False Then
            back = True

            Button63.Text = "Disable backspace"
        End If

    End Sub

End Class
