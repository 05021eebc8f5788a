' Lights one or two on-screen buttons in a light blue to mark the character of RichTextBox1 found
' at the 1-based position held in i. dehighlighter calls clearpicture first, then reads that
' character, takes its Asc code minus 32, and uses a Select Case to pick the buttons to recolour.
' Paired characters share a button: the plain form lights it alone, and the other form also lights
' Button43 or Button54 beside it. Callers must set i to a valid position before each call, because
' the method reads it without checking.
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Position in RichTextBox1.Text, counted from 1, of the character that dehighlighter marks. It
    ''' must be between 1 and the text length when dehighlighter runs, or reading chars(i - 1)
    ''' throws.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Source of the text dehighlighter reads; the whole Text is copied to a char array on every
    ''' call, so the marked character reflects the box contents at the moment of the call.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' These buttons are only the targets whose BackColor dehighlighter sets; Button54 and Button43
    ''' act as companions that are lit alongside another button for many characters.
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

    ''' <summary>
    ''' Declared without a return type, so it returns Object, and the only value returned is 0. A
    ''' character whose code minus 32 falls outside the listed cases changes no colour after
    ''' clearpicture: a line break (10 gives -22) or any code above 126 are examples.
    ''' </summary>
    Private Function dehighlighter()
        ' Runs before any colour is set here, so whatever it changes is applied first and cannot
        ' undo the buttons lit below.
        clearpicture()

        Dim ch As Char
        Dim chars As Char()
        ' The text is re-read on each call; for an empty box the array has no elements and the
        ' index below throws.
        chars = RichTextBox1.Text.ToCharArray()
        ' i is 1-based, hence i - 1; an i of 1 reads the first character.
        ch = chars(i - 1)
        Dim code As Integer
        ' For ASCII text Asc gives the standard character code, for example 97 for 'a'.
        code = Asc(ch)


        ' Subtracting 32 makes space case 0 and '~' (126) case 94, so printable ASCII maps to 0
        ' through 94. Example: 'a' is 97, 97 - 32 = 65, which lights Button29; 'A' is 65, 65 - 32
        ' = 33, which lights Button43 and Button29.
        Select Case code - 32
            ' '{' (123) lights Button54 with Button19, the button that '[' (91, case 59) lights
            ' alone; '}' and ']' and '|' and '\' in the next cases follow the same pattern with
            ' Button18 and Button17.
            Case 91
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            Case 59
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            Case 93
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 61
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 92
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            Case 60
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            ' Digits '0' to '9' (48 to 57) give cases 16 to 25, and each lights one button alone.
            Case 16
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case 17
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case 18
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 19
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 20
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 21
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            Case 22
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 23
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case 24
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 25
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            ' A backquote (96) lights Button1 alone; '~' (126, case 94) lights Button43 with it.
            Case 64
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            Case 94
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            ' The symbols '!', '@', '#', '$' and '%' light Button43 plus the button of digit 1 to
            ' 5 in that order; '@' is 64, so it sits at case 32 rather than in sequence.
            Case 1
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case 32
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 3
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 4
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 5
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' The symbols '^', '&', '*', '(' and ')' light Button54 instead, plus the button of
            ' digit 6, 7, 8, 9 and 0; '*' is 42, hence case 10.
            Case 62
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 6
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case 10
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 8
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            Case 9
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case 63
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button6.BackColor = Color.FromArgb(186, 208, 246)
            Case 11
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            ' '=' (61) lights Button5 alone; '+' (43, case 11) is Button5 with Button54.
            Case 29
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' Lowercase 'a' to 'z' (97 to 122) give cases 65 to 90, and each lights one button
            ' alone.
            Case 65

                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 66

                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 67

                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 68

                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 69

                Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 70

                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 71

                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 72

                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 73

                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 74

                Button30.BackColor = Color.FromArgb(186, 208, 246)

            Case 75

                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 76

                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 77

                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 78

                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 79

                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case 80

                Button21.BackColor = Color.FromArgb(186, 208, 246)

            Case 81

                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 82

                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 83

                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 84

                Button26.BackColor = Color.FromArgb(186, 208, 246)

            Case 85

                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 86

                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 87

                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 88

                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 89

                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case 90

                Button53.BackColor = Color.FromArgb(186, 208, 246)

            ' Space (32) is case 0 and lights Button55 alone.
            Case 0
                Button55.BackColor = Color.FromArgb(186, 208, 246)
            ' Uppercase 'A' to 'Z' (cases 33 to 58) light the same button as their lowercase
            ' letter plus one companion. Most use Button43, but H, I, J, K, L, M, N, O, P, U and Y
            ' use Button54.
            Case 33
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 34
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 35
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 36
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 37
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 38
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 39
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 40
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 41
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 42
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button30.BackColor = Color.FromArgb(186, 208, 246)

            Case 43
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 44
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 45
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 46
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 47
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 48
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case 49
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 50
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 51
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 52
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button26.BackColor = Color.FromArgb(186, 208, 246)

            Case 53
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 54
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 55
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 56
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 57
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button25.BackColor = Color.FromArgb(186, 208, 246)

            Case 58
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button53.BackColor = Color.FromArgb(186, 208, 246)

            ' '?' (63), '>' (62) and '<' (60) light Button54 with the buttons that '/', '.' and
            ' ',' light alone in cases 15, 14 and 12.
            Case 31
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 30
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 28
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            Case 15
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 14
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 12
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            ' An apostrophe (39) lights Button35 alone and '"' (34) adds Button54 to it; likewise
            ' ';' (59) lights Button32 alone and ':' (58) adds Button54.
            Case 7
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case 2
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case 26
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            Case 27
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            ' '-' (45) lights Button6, the same button '_' (95, case 63) lights with Button54.
            Case 13
                Button6.BackColor = Color.FromArgb(186, 208, 246)

        End Select

        ' The result is constant: no case changes it, and it carries no information about which
        ' buttons were lit.
        Return 0
    End Function
End Class
