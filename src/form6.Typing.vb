' Runs a typing exercise. Each key pressed in RichTextBox1 is checked against the exercise
' character at index i, and the box's own handling of the key is cancelled on a match. The checked
' character is recoloured, red on a mistake, and i moves on either way. Wrong keys put a cross
' image on a keyboard button, and a correct key clears them. savetypedchar logs each key before
' result turns that log, wrongcount and the tick count inc into speed and accuracy labels. The
' report button stops the timer and lists the expected characters that were missed.
Partial Public Class form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts Timer1 ticks since the first key press; result divides by inc / 60, so a tick is
    ''' taken as a second, and 0 keeps the labels unchanged.
    ''' </summary>
    Dim inc As Integer
    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        Timer1.Start()
        ' chars is the exercise text, and i indexes the character to be typed next.
        Dim chars As Char() = RichTextBox1.Text.ToCharArray

        ' back is the backspace mode that enable toggles; in it, backspace steps the exercise
        ' position back instead of being ignored.
        If back Then
            If Asc(e.KeyChar) = Keys.Back Then
                ' Cancelling the key stops the box from deleting a character of the exercise text;
                ' only colours and counters change.
                e.Handled = True
                RichTextBox1.Select(i, 1)
                RichTextBox1.SelectionBackColor = Color.FromArgb(236, 231, 252)
                ' j counts saved keys, so 0 means there is nothing to undo and i stays where it
                ' is.
                If j = 0 Then
                    MsgBox("You did not type any character")
                Else
                    ' Drops the last saved key: with three saved (upper bound 2) the array keeps
                    ' two; with one saved the bound becomes -1 and the array is empty.
                    ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)
                    i -= 1
                    RichTextBox1.Select(i, 1)
                    ' The previous character gets the colour used for the next character to type,
                    ' so the position marker moves back one place.
                    RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                    j -= 1
                End If

            Else
                ' Every key except backspace is saved, right or wrong, so the speed counts all
                ' keys struck.
                charlength = savetypedchar(e.KeyChar.ToString)
            End If
        Else
            ' With backspace mode off, backspace is not saved; it still reaches the check below,
            ' where its mistake count is added and taken off again.
            If Asc(e.KeyChar) = Keys.Back Then
            Else
                charlength = savetypedchar(e.KeyChar.ToString)
            End If
        End If
        ' i is the index of the character to check, so the last character is checked like any
        ' other. For a 10-character text, the tenth key is checked and then the completion
        ' message follows.
        If i < chars.Length Then
            ' After a backspace in backspace mode, i already points at the earlier character, and
            ' the backspace character will not match it, so it takes the mistake branch.
            If chars(i) = e.KeyChar Then
                e.Handled = True
                blink2 = False
                ' A correct key wipes every cross left by earlier wrong keys.
                removecross()
                ' Both inner branches colour the character just matched alike; the colouring only
                ' happens in backspace mode.
                If back Then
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
                ' Marks the following character as the next to type, then advances i.
                RichTextBox1.Select(i + 1, 1)
                RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                i += 1
                dehighlighter()
                nhighliter()
                ' The labels are refreshed after every correct key, using the key just saved by
                ' savetypedchar.
                result(wrongcount)

            Else
                ' The logged character is the expected one, chars(i), not the key pressed. A
                ' wrong key that is itself a space, or a backspace, is not logged.
                If Not e.KeyChar = " " And Not Asc(e.KeyChar) = Keys.Back Then
                    ReDim Preserve wrongchar(p)
                    wrongchar(p) = chars(i)
                    p = p + 1
                End If

                ' Every non-matching key is counted first; a backspace is taken back off in both
                ' modes below, so it never counts as a mistake.
                wrongcount += 1
                If back Then
                    If Asc(e.KeyChar) = Keys.Back Then

                        ' In backspace mode the position was already moved back above, so nothing
                        ' is recoloured or advanced here.
                        wrongcount -= 1
                    Else
                        ' A wrong key marks the expected character red and moves past it, so the
                        ' learner does not retype it; i advances for right and wrong keys alike.
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.Red
                        RichTextBox1.Select(i + 1, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                        i += 1
                        dehighlighter()
                        nhighliter()
                    End If

                ElseIf Not back Then
                    If Asc(e.KeyChar) = Keys.Back Then
                        wrongcount -= 1
                    Else
                        ' The wrong key was counted once above, as with backspace on.
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.Red
                        RichTextBox1.Select(i + 1, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                        i += 1
                        dehighlighter()
                        nhighliter()

                    End If
                End If
                ' The cross marks the key actually struck, while wrongchar logged the character
                ' that was expected.
                showcross(e.KeyChar.ToString)
                result(wrongcount)

            End If

        End If
        ' Since both correct and wrong keys advance i, the end is reached after as many
        ' non-backspace keys as the text has characters.
        If i = chars.Length Then
            blink2 = False
            Timer1.Stop()
            MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")
        End If
    End Sub
    ''' <summary>
    ''' Number of keys that did not match, excluding backspace; it is subtracted from the saved keys
    ''' to get the net speed.
    ''' </summary>
    Dim wrongcount As Integer
    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
    End Sub
    ''' <summary>
    ''' Log of keys struck, in order; it grows by one per saved key and shrinks by one per backspace
    ''' in backspace mode.
    ''' </summary>
    Private typedChar() As Char
    ''' <summary>
    ''' Number of saved keys, which is also the next free slot in typedChar.
    ''' </summary>
    Dim j As Integer
    Private Function savetypedchar(ByVal key As String) As Integer
        ' Grows the array to j + 1 slots and fills the last, so after the call typedChar.Length
        ' equals the new j.
        ReDim Preserve typedChar(j)
        typedChar(j) = key
        j += 1
        Return typedChar.Length
    End Function

    Private Function result(ByVal key As String)
        Dim net, gross, accuracy As Integer
        Dim typedText As String
        ' The text holds every key saved so far, so its length is the number of keys struck.
        typedText = New String(typedChar)
        ' Below five characters, or before the first tick (inc = 0), the labels keep their
        ' previous values.
        If typedText.Length < 5 Or inc = 0 Then
            gross = 1
        Else
            ' Gross speed is five-character words per minute: 100 keys in 120 ticks gives 100 / 5
            ' / 2 = 10; 12 keys in 10 ticks gives 14.4, stored in the Integer as 14.
            gross = typedText.Length / 5 / (inc / 60)
            Label3.Text = gross
            ' Net speed subtracts mistakes before dividing: 100 keys with 10 wrong in 120 ticks
            ' gives 90 / 5 / 2 = 9.
            net = (typedText.Length - wrongcount) / 5 / (inc / 60)
            ' After backspaces remove saved keys, mistakes can outnumber them, and the net speed
            ' is then shown as 0.
            If net < 0 Then
                Label5.Text = 0
            Else
                Label5.Text = net
            End If

            ' Accuracy is net speed over gross speed: 9 and 10 give 90. A gross speed of 0
            ' counts as 1 here, giving 0.
            accuracy = (net / Math.Max(gross, 1)) * 100
            If accuracy < 0 Then
                Label7.Text = 0
            Else
                Label7.Text = accuracy

            End If

        End If
        Return 0
    End Function
    Private Sub showcross(ByVal key As String)
        ' The key's code is shifted down by 32 and the first matching case wins; a backspace (8)
        ' gives -24 and matches no case, so no button gets a cross.
        Select Case Asc(key) - 32
            Case 27 + 64
                Me.Button19.Image = My.Resources.cross
            Case 27 + 32
                Me.Button19.Image = My.Resources.cross
            Case 29 + 64
                Me.Button18.Image = My.Resources.cross
            Case 29 + 32
                Me.Button18.Image = My.Resources.cross
            Case 28 + 64
                Me.Button17.Image = My.Resources.cross
            Case 28 + 32
                Me.Button17.Image = My.Resources.cross
            ' Keys.ShiftKey (16) and Keys.ControlKey (17) are used here only as numbers, so they
            ' match character codes 48 and 49.
            Case Keys.ShiftKey
                Me.Button9.Image = My.Resources.cross
            Case Keys.ControlKey
                Me.Button14.Image = My.Resources.cross
            Case 2 + 16
                Me.Button13.Image = My.Resources.cross
            Case 3 + 16
                Me.Button12.Image = My.Resources.cross
            Case 4 + 16
                Me.Button11.Image = My.Resources.cross
            Case 5 + 16
                Me.Button10.Image = My.Resources.cross
            Case 6 + 16
                Me.Button2.Image = My.Resources.cross
            Case 7 + 16
                Me.Button7.Image = My.Resources.cross
            Case 8 + 16
                Me.Button4.Image = My.Resources.cross
            Case 9 + 16
                Me.Button3.Image = My.Resources.cross
            Case 32 + 32
                Me.Button1.Image = My.Resources.cross
            Case 30 + 64
                Me.Button1.Image = My.Resources.cross
            Case 1
                Me.Button14.Image = My.Resources.cross
            Case 32
                Me.Button13.Image = My.Resources.cross
            Case 3
                Me.Button12.Image = My.Resources.cross
            Case 4
                Me.Button11.Image = My.Resources.cross
            Case 5
                Me.Button10.Image = My.Resources.cross
            Case 30 + 32
                Me.Button2.Image = My.Resources.cross
            Case 6
                Me.Button7.Image = My.Resources.cross
            Case 10
                Me.Button4.Image = My.Resources.cross
            Case 8
                Me.Button3.Image = My.Resources.cross
            Case 9
                Me.Button9.Image = My.Resources.cross
            Case 32 + 31
                Me.Button6.Image = My.Resources.cross
            Case 11
                Me.Button5.Image = My.Resources.cross
            Case 24 + 5
                Me.Button5.Image = My.Resources.cross
            ' Lowercase letters match here as their code minus 32: "a" is 97, giving 65, so
            ' Button29 is crossed.
            Case 97 - 32
                Me.Button29.Image = My.Resources.cross
            Case 98 - 32
                Me.Button49.Image = My.Resources.cross
            Case 99 - 32
                Me.Button51.Image = My.Resources.cross
            Case 100 - 32
                Me.Button31.Image = My.Resources.cross
            Case 101 - 32
                Me.Button28.Image = My.Resources.cross
            Case 102 - 32
                Me.Button41.Image = My.Resources.cross
            Case 103 - 32
                Me.Button37.Image = My.Resources.cross
            Case 104 - 32
                Me.Button34.Image = My.Resources.cross
            Case 105 - 32
                Me.Button20.Image = My.Resources.cross
            Case 106 - 32
                Me.Button30.Image = My.Resources.cross
            Case 107 - 32
                Me.Button40.Image = My.Resources.cross
            Case 108 - 32
                Me.Button33.Image = My.Resources.cross
            Case 109 - 32
                Me.Button47.Image = My.Resources.cross
            Case 110 - 32
                Me.Button48.Image = My.Resources.cross
            Case 111 - 32
                Me.Button22.Image = My.Resources.cross
            Case 112 - 32
                Me.Button21.Image = My.Resources.cross
            Case 113 - 32
                Me.Button16.Image = My.Resources.cross
            Case 114 - 32
                Me.Button27.Image = My.Resources.cross
            Case 115 - 32
                Me.Button39.Image = My.Resources.cross
            Case 116 - 32
                Me.Button26.Image = My.Resources.cross
            Case 117 - 32
                Me.Button23.Image = My.Resources.cross
            Case 118 - 32
                Me.Button50.Image = My.Resources.cross
            Case 119 - 32
                Me.Button24.Image = My.Resources.cross
            Case 120 - 32
                Me.Button52.Image = My.Resources.cross
            Case 121 - 32
                Me.Button25.Image = My.Resources.cross
            Case 122 - 32
                Me.Button53.Image = My.Resources.cross
            ' A space (code 32) gives 0 and crosses Button55.
            Case 0
                Me.Button55.Image = My.Resources.cross

            ' Uppercase letters match here: "A" is 65, giving 33, which equals 97 - 64, so both
            ' forms of a letter cross the same button.
            Case 97 - 64
                Me.Button29.Image = My.Resources.cross
            Case 98 - 64
                Me.Button49.Image = My.Resources.cross
            Case 99 - 64
                Me.Button51.Image = My.Resources.cross
            Case 100 - 64
                Me.Button31.Image = My.Resources.cross
            Case 101 - 64
                Me.Button28.Image = My.Resources.cross
            Case 102 - 64
                Me.Button41.Image = My.Resources.cross
            Case 103 - 64
                Me.Button37.Image = My.Resources.cross
            Case 104 - 64
                Me.Button34.Image = My.Resources.cross
            Case 105 - 64
                Me.Button20.Image = My.Resources.cross
            Case 106 - 64
                Me.Button30.Image = My.Resources.cross
            Case 107 - 64
                Me.Button40.Image = My.Resources.cross
            Case 108 - 64
                Me.Button33.Image = My.Resources.cross
            Case 109 - 64
                Me.Button47.Image = My.Resources.cross
            Case 110 - 64
                Me.Button48.Image = My.Resources.cross
            Case 111 - 64
                Me.Button22.Image = My.Resources.cross
            Case 112 - 64
                Me.Button21.Image = My.Resources.cross
            Case 113 - 64
                Me.Button16.Image = My.Resources.cross
            Case 114 - 64
                Me.Button27.Image = My.Resources.cross
            Case 115 - 64
                Me.Button39.Image = My.Resources.cross
            Case 116 - 64
                Me.Button26.Image = My.Resources.cross
            Case 117 - 64
                Me.Button23.Image = My.Resources.cross
            Case 118 - 64
                Me.Button50.Image = My.Resources.cross
            Case 119 - 64
                Me.Button24.Image = My.Resources.cross
            Case 120 - 64
                Me.Button52.Image = My.Resources.cross
            Case 121 - 64
                Me.Button25.Image = My.Resources.cross
            Case 122 - 64
                Me.Button53.Image = My.Resources.cross
            Case 1 + 30
                Me.Button44.Image = My.Resources.cross
            Case 1 + 29
                Me.Button45.Image = My.Resources.cross
            Case 1 + 27
                Me.Button46.Image = My.Resources.cross
            Case 15
                Me.Button44.Image = My.Resources.cross
            Case 14
                Me.Button45.Image = My.Resources.cross
            Case 11 + 1
                Me.Button46.Image = My.Resources.cross
            Case 6 + 1
                Me.Button35.Image = My.Resources.cross
            Case 1 + 1
                Me.Button35.Image = My.Resources.cross
            Case 25 + 1
                Me.Button32.Image = My.Resources.cross
            Case 26 + 1
                Me.Button32.Image = My.Resources.cross
            Case 12 + 1
                Me.Button6.Image = My.Resources.cross
        End Select

    End Sub
    ''' <summary>
    ''' Each button that showcross can mark is cleared here; the key handler calls this only on a
    ''' correct key, so crosses pile up over a run of mistakes.
    ''' </summary>
    Private Sub removecross()
        Me.Button19.Image = Nothing
        Me.Button18.Image = Nothing
        Me.Button17.Image = Nothing
        Me.Button14.Image = Nothing
        Me.Button13.Image = Nothing
        Me.Button12.Image = Nothing
        Me.Button11.Image = Nothing
        Me.Button10.Image = Nothing
        Me.Button2.Image = Nothing
        Me.Button7.Image = Nothing
        Me.Button4.Image = Nothing
        Me.Button3.Image = Nothing
        Me.Button1.Image = Nothing
        Me.Button9.Image = Nothing
        Me.Button6.Image = Nothing
        Me.Button5.Image = Nothing
        Me.Button29.Image = Nothing
        Me.Button49.Image = Nothing
        Me.Button51.Image = Nothing
        Me.Button31.Image = Nothing
        Me.Button28.Image = Nothing
        Me.Button41.Image = Nothing
        Me.Button37.Image = Nothing
        Me.Button34.Image = Nothing
        Me.Button20.Image = Nothing
        Me.Button30.Image = Nothing
        Me.Button40.Image = Nothing
        Me.Button33.Image = Nothing
        Me.Button47.Image = Nothing
        Me.Button48.Image = Nothing
        Me.Button22.Image = Nothing
        Me.Button21.Image = Nothing
        Me.Button16.Image = Nothing
        Me.Button27.Image = Nothing
        Me.Button39.Image = Nothing
        Me.Button26.Image = Nothing
        Me.Button23.Image = Nothing
        Me.Button50.Image = Nothing
        Me.Button24.Image = Nothing
        Me.Button52.Image = Nothing
        Me.Button25.Image = Nothing
        Me.Button53.Image = Nothing
        Me.Button55.Image = Nothing
        Me.Button29.Image = Nothing
        Me.Button49.Image = Nothing
        Me.Button51.Image = Nothing
        Me.Button44.Image = Nothing
        Me.Button45.Image = Nothing
        Me.Button46.Image = Nothing
        Me.Button32.Image = Nothing
        Me.Button35.Image = Nothing
    End Sub
    Dim k, l As Integer
    ''' <summary>
    ''' Set to False on a correct key and on completion.
    ''' </summary>
    Private blink2 As Boolean
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' inc only grows, and result uses it as the elapsed time.
        inc += 1

        ' k is the seconds shown in Label8, padded to two digits below 10.
        k = k + 1
        If k < 10 Then
            Label8.Text = "0" & k
        Else
            Label8.Text = k
        End If
        ' Past 59 seconds, the minutes in Label1 go up by one and k is set to l.
        If k > 59 Then
            If Label1.Text < 10 Then
                ' + binds tighter than &, so "05" becomes 5 + 1 = 6 before the "0" is added,
                ' giving "06".
                Label1.Text = "0" & Label1.Text + 1
                k = l
            Else
                Label1.Text = Label1.Text + 1
                k = l
            End If
        End If
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A click on the key takes the focus from the typing box, so it is given back.
        RichTextBox1.Focus()
    End Sub
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Me.Close()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Stopping the timer first freezes inc, so the labels recomputed next and the report match
        ' the time shown.
        Timer1.Stop()
        result(wrongcount)
        view()

    End Sub
    ''' <summary>
    ''' Builds a report of the characters expected where a wrong key was pressed. For each
    ''' character, it gives the share of its occurrences in the exercise text that were missed, then
    ''' shows it in Dialog2.
    ''' </summary>
    Public Function view()
        Dim m, n As Integer
        ' These locals k and j, and the Collection c, hide the class fields of the same names, so
        ' the clock, the saved-key count and the panel toggle are left alone.
        Dim k As Long
        Dim j As Long
        Dim c As Collection
        Dim acc, results As String
        Dim showacc As Integer
        Dim key As String
        Dim str, missedChars As String
        ' The report starts with this fixed heading and a line break; each entry is added on its
        ' own line below it.
        results = "vkidks VkbZfiax dh leL;k bu v{kjks esa gS " & vbCrLf
        showacc = 0
        acc = "izfr'kr"
        ' wrongchar holds the expected characters in the order they were missed, with repeats, so
        ' a letter missed twice appears twice.
        str = New String(wrongchar)
        c = New Collection
        missedChars = Nothing
        k = Len(str)
        For j = 1 To k
            key = Mid$(str, j, 1)
            On Error Resume Next
            ' Collection.Add throws when the key is already present. Collection keys ignore case,
            ' so the key is the character code: in Kruti Dev "k" and "K" are different letters.
            ' missedChars therefore holds each mistyped character once, in first-seen order.
            c.Add(key, AscW(key).ToString)
            If Err.Number = 0 Then

                missedChars = missedChars + key
            End If
            Err.Clear()
        Next j
        ' A VB string compares equal to Nothing when empty, so when nothing was missed no dialog
        ' is shown.
        If Not missedChars = Nothing Then

            For m = 0 To missedChars.Length

                ' Times the character was missed, from the log with repeats.
                showacc = CountCharacter(str, missedChars.Substring(m, 1))
                ' Times the character occurs in the exercise text, the base of the percentage.
                n = CountCharacter(RichTextBox1.Text, missedChars.Substring(m, 1))

                ' A letter that occurs 4 times and was missed once gives 1 / 4 * 100 = 25.
                showacc = (showacc / n) * 100
                ' Characters with 0 percent are left out of the report.
                If showacc > 0 Then
                    results = results + missedChars.Substring(m, 1) + " & " + showacc.ToString + " " + acc + vbCrLf
                End If
            Next
            Dialog2.RichTextBox1.Text = results
            Dialog2.Show(Me)
        End If

    End Function
    ''' <summary>
    ''' Counts exact matches of ch in value; comparison is by character code, so case matters, and
    ''' an empty string gives 0.
    ''' </summary>
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt += 1
        Next
        Return cnt
    End Function
    Private Sub form6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form shows the tab control on Form4 again.
        Form4.TabControl1.Show()
    End Sub
    Private Sub Button59_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        showcontrol()
    End Sub
    ''' <summary>
    ''' True while the panel, the two buttons and the pictures are hidden by showcontrol.
    ''' </summary>
    Private c As Boolean
    Private Function showcontrol()
        ' Each call flips between hiding and showing the same five controls, and the typing box
        ' regains focus either way.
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
        ' Returns the new state: True when the controls are now hidden.
        Return c
    End Function
    ''' <summary>
    ''' Starts False, so backspace mode is off until Button63 is first clicked.
    ''' </summary>
    Dim back As Boolean
    Dim charlength As Integer
    ''' <summary>
    ''' Expected characters missed, one entry per mistake, filled from index 0 upward with p as the
    ''' next free slot.
    ''' </summary>
    Private wrongchar() As Char
    ''' <summary>
    ''' Next free slot in wrongchar, and so the number of mistakes logged there.
    ''' </summary>
    Dim p As Integer

    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        enable()
    End Sub
    Private Sub enable()
        ' Focus goes back to the typing box first, so the next keystroke is typed rather than
        ' reaching the button.
        RichTextBox1.Focus()
        If back = True Then

            back = False
            ' The button text names the action the next click will take, the opposite of the
            ' current mode.
            Button63.Text = "Enable backspace"
        ElseIf back = False Then
            back = True
            Button63.Text = "Disable backspace"
        End If
    End Sub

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
End Class
