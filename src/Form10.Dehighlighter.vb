' Paints the on-screen key buttons that match one character of RichTextBox1's text with the RGB
' color 186, 208, 246. dehighlighter first calls clearpicture and then reads the character at the
' 1-based position held in i. It turns that character's code into a selector by subtracting 32 and
' runs one Select Case branch. A character typed without a modifier paints a single key button,
' while shifted symbols and capitals also paint Button43 or Button54. The caller must set i before
' each call, and every button field must refer to a created control, since each branch uses it
' directly.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 1-based position of the character to paint. dehighlighter reads chars(i - 1), so i must lie
    ''' between 1 and the text length or the lookup throws IndexOutOfRangeException; nothing in this
    ''' method changes it.
    ''' </summary>
    Private i As Integer

    ''' <summary>
    ''' Holds the text whose characters are mapped to buttons. dehighlighter copies the whole Text
    ''' into a new array on each call and reads one element of it.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Each button stands for one key, and dehighlighter picks buttons by field name, so swapping
    ''' or renaming a field changes which key lights for a character. Button54 and Button43 are the
    ''' extra buttons painted alongside shifted symbols and capitals.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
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
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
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
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' No return type is declared, so the result is an Object that is always 0; the useful effect
    ''' is the BackColor change. Only the buttons named in the matched branch are painted here, and
    ''' every other button keeps the color it had after clearpicture.
    ''' </summary>
    Private Function dehighlighter()


        ' Runs before the character is read, so its effect happens even when the index lookup
        ' below throws or no case matches.
        clearpicture()

        Dim ch As Char
        ' ToCharArray builds a fresh array of the whole text on every call, so the cost grows with
        ' the text length although one character is used. With an empty text the array is empty
        ' and any index throws.
        Dim chars() As Char = RichTextBox1.Text.ToCharArray
        ' Example: with text "ab" and i = 2, chars(1) yields 'b'.
        ch = chars(i - 1)
        Dim selector As Integer

        ' Subtracting 32 moves the printable ASCII range, space (32) through tilde (126), onto 0
        ' through 94. Control characters such as carriage return (13) give negative selectors and
        ' DEL (127) gives 95, and neither matches a case, so nothing is painted for them.
        selector = Asc(ch) - 32
        ' Every selector from 0 to 94 has exactly one case with no duplicates, so each printable
        ' ASCII character paints at least one button. There is no Case Else, so an unmatched
        ' selector leaves the buttons as clearpicture left them.
        Select Case selector

            ' '{' (123) gives 91 and paints Button19, the same button as '[' (selector 59), plus
            ' Button54. The brace, bracket and bar pairs below follow this pattern: the plain
            ' character paints its key alone, and the shifted one adds Button54.
            Case 91
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button19.BackColor = Color.FromArgb(186, 208, 246)

            Case 59
                Me.Button19.BackColor = Color.FromArgb(186, 208, 246)

            Case 93
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 61
                Me.Button18.BackColor = Color.FromArgb(186, 208, 246)

            Case 92
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button17.BackColor = Color.FromArgb(186, 208, 246)
            Case 60
                Me.Button17.BackColor = Color.FromArgb(186, 208, 246)

            ' Digits '0' to '9' (48 to 57) give 16 to 25. '0' maps to Button9, and '1' to '5' run
            ' down from Button14 to Button10, so the button numbers do not follow the digit order.
            Case 16
                Me.Button9.BackColor = Color.FromArgb(186, 208, 246)

            Case 17
                Me.Button14.BackColor = Color.FromArgb(186, 208, 246)

            Case 18
                Me.Button13.BackColor = Color.FromArgb(186, 208, 246)

            Case 19
                Me.Button12.BackColor = Color.FromArgb(186, 208, 246)

            Case 20
                Me.Button11.BackColor = Color.FromArgb(186, 208, 246)

            Case 21
                Me.Button10.BackColor = Color.FromArgb(186, 208, 246)

            Case 22
                Me.Button2.BackColor = Color.FromArgb(186, 208, 246)

            Case 23
                Me.Button7.BackColor = Color.FromArgb(186, 208, 246)

            Case 24
                Me.Button4.BackColor = Color.FromArgb(186, 208, 246)

            Case 25
                Me.Button3.BackColor = Color.FromArgb(186, 208, 246)


            ' '`' (96) gives 64 and paints Button1. '~' (126) gives 94 and adds Button43 to that
            ' same key.
            Case 64
                Me.Button1.BackColor = Color.FromArgb(186, 208, 246)
            Case 94
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' Shifted digit-row symbols reuse the digit's button: '!' (33) gives 1 and pairs
            ' Button43 with Button14, the '1' button. '@' (64) gives 32 rather than 2 because of
            ' its code, so its case sits among the other Button43 symbols. Symbols over '1' to '5'
            ' use Button43.
            Case 1
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button14.BackColor = Color.FromArgb(186, 208, 246)

            Case 32
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button13.BackColor = Color.FromArgb(186, 208, 246)

            Case 3
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button12.BackColor = Color.FromArgb(186, 208, 246)

            Case 4
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button11.BackColor = Color.FromArgb(186, 208, 246)

            Case 5
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' '^' (94) gives 62 and pairs with Button2, the '6' button. From here through ')' (41,
            ' selector 9) the partner is Button54, matching the digits '6' to '0'.
            Case 62
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button2.BackColor = Color.FromArgb(186, 208, 246)

            Case 6
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button7.BackColor = Color.FromArgb(186, 208, 246)

            Case 10
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button4.BackColor = Color.FromArgb(186, 208, 246)

            Case 8
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button3.BackColor = Color.FromArgb(186, 208, 246)

            Case 9
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button9.BackColor = Color.FromArgb(186, 208, 246)

            ' '_' (95) gives 63 and '+' (43) gives 11. Each adds Button54 to the button used by
            ' '-' (selector 13, Button6) or '=' (selector 29, Button5).
            Case 63
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button6.BackColor = Color.FromArgb(186, 208, 246)

            Case 11
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button5.BackColor = Color.FromArgb(186, 208, 246)

            Case 29
                Me.Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' Lowercase 'a' to 'z' (97 to 122) give 65 to 90, and each paints one letter button;
            ' for example 'a' paints Button29 and 'z' paints Button53. The button numbers follow
            ' no alphabetical order, so the mapping can only be read from these cases.
            Case 65
                Me.Button29.BackColor = Color.FromArgb(186, 208, 246)

            Case 66
                Me.Button49.BackColor = Color.FromArgb(186, 208, 246)

            Case 67
                Me.Button51.BackColor = Color.FromArgb(186, 208, 246)

            Case 68
                Me.Button31.BackColor = Color.FromArgb(186, 208, 246)

            Case 69
                Me.Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 70
                Me.Button41.BackColor = Color.FromArgb(186, 208, 246)

            Case 71
                Me.Button37.BackColor = Color.FromArgb(186, 208, 246)

            Case 72
                Me.Button34.BackColor = Color.FromArgb(186, 208, 246)

            Case 73
                Me.Button20.BackColor = Color.FromArgb(186, 208, 246)

            Case 74
                Me.Button30.BackColor = Color.FromArgb(186, 208, 246)

            Case 75
                Me.Button40.BackColor = Color.FromArgb(186, 208, 246)

            Case 76
                Me.Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 77
                Me.Button47.BackColor = Color.FromArgb(186, 208, 246)

            Case 78
                Me.Button48.BackColor = Color.FromArgb(186, 208, 246)

            Case 79
                Me.Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 80
                Me.Button21.BackColor = Color.FromArgb(186, 208, 246)

            Case 81
                Me.Button16.BackColor = Color.FromArgb(186, 208, 246)

            Case 82
                Me.Button27.BackColor = Color.FromArgb(186, 208, 246)

            Case 83
                Me.Button39.BackColor = Color.FromArgb(186, 208, 246)

            Case 84
                Me.Button26.BackColor = Color.FromArgb(186, 208, 246)


            Case 85
                Me.Button23.BackColor = Color.FromArgb(186, 208, 246)

            Case 86
                Me.Button50.BackColor = Color.FromArgb(186, 208, 246)

            Case 87
                Me.Button24.BackColor = Color.FromArgb(186, 208, 246)

            Case 88
                Me.Button52.BackColor = Color.FromArgb(186, 208, 246)

            Case 89
                Me.Button25.BackColor = Color.FromArgb(186, 208, 246)

            Case 90
                Me.Button53.BackColor = Color.FromArgb(186, 208, 246)

            ' Space (32) gives 0 and paints Button55 only.
            Case 0
                Me.Button55.BackColor = Color.FromArgb(186, 208, 246)

            ' Uppercase 'A' to 'Z' give 33 to 58. Each resets the same letter key as its lowercase
            ' form (value minus 32) plus one Shift key, on the other hand's side: 'A' and 'B' use
            ' Button43 and 'H' uses Button54. Moving a letter key means changing both its
            ' lowercase and uppercase cases.
            Case 33
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button29.BackColor = Color.FromArgb(186, 208, 246)

            Case 34
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button49.BackColor = Color.FromArgb(186, 208, 246)

            Case 35
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button51.BackColor = Color.FromArgb(186, 208, 246)

            Case 36
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button31.BackColor = Color.FromArgb(186, 208, 246)

            Case 37
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 38
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button41.BackColor = Color.FromArgb(186, 208, 246)

            Case 39
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button37.BackColor = Color.FromArgb(186, 208, 246)

            ' The partner button differs by letter: 'A' to 'G', 'Q' to 'T', 'V', 'W', 'X' and 'Z'
            ' use Button43, while 'H' to 'P', 'U' and 'Y' use Button54.
            Case 40
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button34.BackColor = Color.FromArgb(186, 208, 246)

            Case 41
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button20.BackColor = Color.FromArgb(186, 208, 246)

            Case 42
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button30.BackColor = Color.FromArgb(186, 208, 246)


            Case 43
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button40.BackColor = Color.FromArgb(186, 208, 246)

            Case 44
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button33.BackColor = Color.FromArgb(186, 208, 246)

            Case 45
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button47.BackColor = Color.FromArgb(186, 208, 246)

            Case 46
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button48.BackColor = Color.FromArgb(186, 208, 246)

            Case 47
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 48
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button21.BackColor = Color.FromArgb(186, 208, 246)

            Case 49
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button16.BackColor = Color.FromArgb(186, 208, 246)

            Case 50
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button27.BackColor = Color.FromArgb(186, 208, 246)

            Case 51
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button39.BackColor = Color.FromArgb(186, 208, 246)

            Case 52
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button26.BackColor = Color.FromArgb(186, 208, 246)

            Case 53
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button23.BackColor = Color.FromArgb(186, 208, 246)

            Case 54
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button50.BackColor = Color.FromArgb(186, 208, 246)

            Case 55
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button24.BackColor = Color.FromArgb(186, 208, 246)

            Case 56
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button52.BackColor = Color.FromArgb(186, 208, 246)

            Case 57
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button25.BackColor = Color.FromArgb(186, 208, 246)

            Case 58
                Me.Button43.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button53.BackColor = Color.FromArgb(186, 208, 246)


            ' '?' (63) gives 31, '>' (62) gives 30 and '<' (60) gives 28. Each adds Button54 to
            ' the button of '/' (15), '.' (14) or ',' (12) in the cases that follow.
            Case 31
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button44.BackColor = Color.FromArgb(186, 208, 246)

            Case 30
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button45.BackColor = Color.FromArgb(186, 208, 246)

            Case 28
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button46.BackColor = Color.FromArgb(186, 208, 246)

            Case 15
                Me.Button44.BackColor = Color.FromArgb(186, 208, 246)

            Case 14
                Me.Button45.BackColor = Color.FromArgb(186, 208, 246)

            Case 12
                Me.Button46.BackColor = Color.FromArgb(186, 208, 246)

            ' The apostrophe (39) gives 7 and paints Button35 alone, while the double quote (34)
            ' gives 2 and adds Button54.
            Case 7
                Me.Button35.BackColor = Color.FromArgb(186, 208, 246)

            Case 2
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button35.BackColor = Color.FromArgb(186, 208, 246)

            ' ':' (58) gives 26 and adds Button54 to Button32, the button of ';' (59, selector
            ' 27).
            Case 26
                Me.Button54.BackColor = Color.FromArgb(186, 208, 246)
                Me.Button32.BackColor = Color.FromArgb(186, 208, 246)

            Case 27
                Me.Button32.BackColor = Color.FromArgb(186, 208, 246)

            ' '-' (45) gives 13 and paints Button6, the key that '_' also uses.
            Case 13
                Me.Button6.BackColor = Color.FromArgb(186, 208, 246)


        End Select
        ' The value is constant, so callers learn nothing from it beyond the fact that the call
        ' finished.
        Return 0
    End Function
End Class
