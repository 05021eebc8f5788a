Imports System.Windows.Forms
Imports System.Drawing.Printing


Partial Public Class form11
    Inherits System.Windows.Forms.Form
#Region "function"

    ''' <summary>
    ''' Reads the character at i + 1 of RichTextBox1 and gives the on-screen key that types it,
    ''' plus Button43 or Button54 when the character is a shifted one, its resting colour, text and
    ''' font: dehighlighter for the next character. A backspace calls it after moving i back, to
    ''' clear the key that was lit.
    ''' </summary>
    Private Function ehighlighter()
        ' The function has no As clause, so it returns Object and the 0 it returns is boxed. code
        ' holds the Asc value of the one character read below, and the Select works on code minus
        ' 32. For "~", Asc gives 126, so the Select sees 94 and takes the case that colours
        ' Button43 and Button1.
        Dim code As Integer
        ' The function takes no argument, so its only inputs are the field i and the current text
        ' of RichTextBox1. i has to be set before each call.
        Dim ch As Char
        ' chars is refilled from the current text on each call, so an edit to RichTextBox1 between
        ' two calls is seen by the second one.
        Dim chars() As Char
        ' ToCharArray copies the whole text on every call, but only one character of the copy is
        ' read.
        chars = RichTextBox1.Text.ToCharArray
        ' i + 1 lies below RichTextBox1.Text.Length, or equals it when i is on the last
        ' character: then no key at i + 1 was lit.
        If i + 1 = chars.Length Then Return 0
        ' The guard above catches only i + 1 equal to the length. If the box were empty and i were
        ' -1, i + 1 would be 0, equal to the length 0, and the function would return before this
        ' read. With text "ab" and i = 0, this line reads "b": 98 - 32 = 66, which colours
        ' Button49.
        ch = chars(i + 1)

        ' Asc returns the code of the character in the system's ANSI code page, not its Unicode
        ' value. The cases above 95 below therefore depend on that code page.
        code = Asc(ch)
        ' Subtracting 32 makes a space 0. For example, "A" (65) becomes 33 and "a" (97) becomes
        ' 65. A value that matches no case, such as a line break (10, giving -22), leaves every
        ' key and blink2 unchanged.
        Select Case code - 32
#Region "shift+key[no-capital]"
            ' Most keys appear twice in this Select. The shifted character also colours Button54
            ' or Button43, and the unshifted one colours only the key. Here "{" (123 - 32 = 91)
            ' pairs with "[" (91 - 32 = 59) on Button19.
            Case 91
                ' Nearly every case starts by setting blink2 to False. This method writes blink2
                ' and never reads it. A new case for a typed key sets it too, to match the others.
                blink2 = False
                ' Button54 gets only the colour, and its caption and font stay as they are. Every
                ' button in this method gets the same colour 186, 208, 246, so changing it means
                ' editing each case.
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                ' The font and caption are reassigned along with the colour, so a highlighted key
                ' always shows this bold caption, whatever it showed before. A new caption or
                ' colour has to be changed in every case that touches the same button.
                Button19.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' Each two-character caption puts the shifted character first and the unshifted
                ' one after it, here "{" then "[". The concatenation gives " {   [" exactly as a
                ' single literal would.
                Button19.Text = " {   " + "["
                Button19.BackColor = Color.FromArgb(186, 208, 246)

            ' "[" is 91, and 91 - 32 = 59. As the unshifted member of the pair, it colours
            ' Button19 alone, with no shift button.
            Case 59
                blink2 = False
                Button19.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button19.Text = " {   " + "["
                Button19.BackColor = Color.FromArgb(186, 208, 246)

            ' "}" is 125, so 125 - 32 = 93 lands here and colours Button54 along with Button18.
            Case 93
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button18.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)

            ' "]" is 93, giving 61. It is the unshifted partner and colours Button18 alone.
            Case 61
                blink2 = False
                Button18.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)

            ' "|" is 124, giving 92, and Button54 is its shift button.
            Case 92
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button17.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' A VB string literal has no backslash escapes, so the "\" at the end of this
                ' caption is a single backslash character, shown after "|".
                Button17.Text = " |   \"
                Button17.BackColor = Color.FromArgb(186, 208, 246)

            ' "\" is 92, giving 60, which colours Button17 alone.
            Case 60
                blink2 = False
                Button17.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button17.Text = " |   \"
                Button17.BackColor = Color.FromArgb(186, 208, 246)

            ' The digits "0" to "9" (48 to 57) fall on cases 16 to 25 and colour their key without
            ' any shift button.
            Case 16
                ' "0" is 48, giving 16. Case 9 also writes Button9 for ")", with the same caption.
                blink2 = False
                Button9.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)

            ' "1" is 49, giving 17. Button14 is shared with "!" in case 1.
            Case 17
                blink2 = False
                Button14.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)

            ' "2" is 50, giving 18. Button13 is shared with "@" in case 32.
            Case 18
                blink2 = False
                Button13.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)

            ' "3" is 51, giving 19. Button12 is shared with "#" in case 3.
            Case 19
                blink2 = False
                Button12.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button12.Text = "  #    3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)

            ' "4" is 52, giving 20. Button11 is shared with "$" in case 4.
            Case 20
                blink2 = False
                Button11.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button11.Text = "  $    4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)

            ' "5" is 53, giving 21. Button10 is shared with "%" in case 5.
            Case 21
                blink2 = False
                Button10.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' "6" is 54, giving 22, on Button2. Case 62 ("^") writes the same caption to it.
            Case 22
                blink2 = False
                Button2.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)

            ' "7" is 55, giving 23. Button7 also serves "&" in case 6.
            Case 23
                blink2 = False
                Button7.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' In a WinForms button caption a single & marks a mnemonic, so "&&" is needed to
                ' show one ampersand. Button7 repeats this in the "&" case.
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)

            ' "8" is 56, giving 24. Button4 also serves "*" in case 10.
            Case 24
                blink2 = False
                Button4.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)

            ' "9" is 57, giving 25. Button3 also serves "(" in case 8.
            Case 25
                blink2 = False
                Button3.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)

            ' Case 64 is "`" (96), and case 94 is "~" (126) with Button43. Both share Button1.
            Case 64
                blink2 = False
                Button1.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' The concatenation gives "   ~      ` " with a trailing space after "`". Case 94
                ' writes the identical string, so the two cases have to change together.
                Button1.Text = "   ~      " + "` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' "~" is 126, giving 94. Its shift button is Button43, while "{", "}" and "|" use
            ' Button54. Each case sets its own shift button, and nothing in the code derives it.
            Case 94
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button1.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button1.Text = "   ~      " + "` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' The shifted digit-row symbols "!", "@", "#", "$" and "%" (cases 1, 32, 3, 4, 5)
            ' colour Button43 together with the digit key.
            Case 1
                ' "!" is 33, giving 1, the value right after the space (case 0).
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button14.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)

            ' "@" is 64, giving 32, far from "!" (1) and "#" (3). In the character codes "@" sits
            ' just before "A" (65), not between "!" and "#". The gap value 2 belongs to the double
            ' quote (34).
            Case 32
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button13.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)

            ' "#" is 35, giving 3. "$" (36) and "%" (37) follow as 4 and 5.
            Case 3
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button12.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button12.Text = "  #    3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)

            Case 4
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button11.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button11.Text = "  $    4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)

            Case 5
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button10.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' From "^" onward the shifted digit-row symbols ("^", "&", "*", "(", ")", "_", "+")
            ' colour Button54 instead of Button43.
            Case 62
                ' "^" is 94, giving 62. It lights Button2 together with Button54, and its
                ' unshifted "6" is case 22.
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button2.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)

            ' "&" is 38, giving 6. The caption keeps the doubled ampersand so the button shows one
            ' "&", the same string case 23 writes.
            Case 6
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button7.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)

            ' "*" is 42, giving 10, on Button4, which it shares with "8" (case 24).
            Case 10
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button4.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)


            ' "(" is 40 and ")" is 41, giving 8 and 9. Each lights Button54 plus the digit key
            ' that carries it.
            Case 8
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button3.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)

            Case 9
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button9.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)

            ' "_" is 95, giving 63, with Button54. Its unshifted partner "-" (45, giving 13)
            ' writes the same caption to Button6 near the end of the Select.
            Case 63
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button6.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)
            ' "+" is 43, giving 11. Its partner "=" (61, giving 29) follows and colours Button5
            ' without a shift button.
            Case 11
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button5.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            Case 29
                blink2 = False
                Button5.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' The lowercase letters "a" to "z" (97 to 122) fall on cases 65 to 90 and colour only
            ' the letter key.
            Case 65
                ' Each lowercase case and the uppercase case 32 below it write the same font,
                ' caption and colour to the same button. For example, "a" (65) and "A" (33) both
                ' set Button29 to " A    a". Only the uppercase case adds a shift button.
                blink2 = False
                Button29.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)

            ' "b" is 98, giving 66, on Button49. The button numbers follow no alphabetical order,
            ' so the only record of which letter sits on which button is these cases.
            Case 66
                blink2 = False
                Button49.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)

            Case 67
                blink2 = False
                Button51.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)

            Case 68
                blink2 = False
                Button31.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)

            ' "e" is 101, giving 69, on Button28. Case 37 ("E") writes the same caption.
            Case 69
                blink2 = False
                Button28.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 70
                blink2 = False
                Button41.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)

            Case 71
                blink2 = False
                Button37.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)

            Case 72
                blink2 = False
                Button34.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)

            ' "i" is 105, giving 73, on Button20.
            Case 73
                blink2 = False
                Button20.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)

            Case 74
                blink2 = False
                Button30.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)

            Case 75
                blink2 = False
                Button40.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)

            Case 76
                blink2 = False
                Button33.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)

            Case 77
                blink2 = False
                Button47.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)

            Case 78
                blink2 = False
                Button48.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)

            Case 79
                blink2 = False
                Button22.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 80
                blink2 = False
                Button21.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)

            Case 81
                blink2 = False
                Button16.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)

            Case 82
                blink2 = False
                Button27.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)

            Case 83
                blink2 = False
                Button39.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)

            Case 84
                blink2 = False
                Button26.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)

            Case 85
                blink2 = False
                Button23.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)

            Case 86
                blink2 = False
                Button50.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)

            ' Caption spacing differs from key to key, as " W w" here against "  V    v" above.
            ' Case 55 repeats this exact string, and the two have to stay equal for the key to
            ' look the same whichever case lit it.
            Case 87
                blink2 = False
                Button24.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)

            ' "x" is 120, giving 88, on Button52.
            Case 88
                blink2 = False
                Button52.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)

            Case 89
                blink2 = False
                Button25.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)

            ' "z" is 122, giving 90, the last lowercase case.
            Case 90
                blink2 = False
                Button53.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)
#End Region
            ' A space (32) gives 0. This case and the special-glyph cases below leave blink2 as it
            ' was, while every other mapped character sets it to False.
            Case 0
                ' Only Button55's colour is written here. Its font and caption are left as they
                ' are, unlike the letter and symbol keys.
                Button55.BackColor = Color.FromArgb(186, 208, 246)

            ' The uppercase letters "A" to "Z" (65 to 90) fall on cases 33 to 58. A, B, C, D, E,
            ' F, G, Q, R, S, T, V, W, X and Z colour Button43, and the rest colour Button54.
            Case 33
                ' "A" is 65, giving 33. It lights Button43 plus Button29, the same key that case
                ' 65 lights for "a".
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button29.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)

            Case 34
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button49.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)


            Case 35
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button51.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)

            Case 36
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button31.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)

            Case 37
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button28.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 38
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button41.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)

            Case 39
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button37.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)

            ' "H" is 72, giving 40. It is the first uppercase letter to use Button54, and H
            ' through P all do.
            Case 40
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button34.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)

            Case 41
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button20.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)

            Case 42
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button30.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)


            Case 43
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button40.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)

            Case 44
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button33.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)

            Case 45
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button47.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)

            Case 46
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)


                Button48.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)

            Case 47
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button22.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 48
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button21.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)

            ' "Q" is 81, giving 49, and returns to Button43. R, S and T follow it.
            Case 49
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button16.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)

            Case 50
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button27.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)

            Case 51
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)


                Button39.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)

            Case 52
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button26.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)

            ' "U" is 85, giving 53. It uses Button54 although its neighbours T and V use Button43.
            Case 53
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button23.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)

            Case 54
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)


                Button50.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)

            Case 55
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button24.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)

            Case 56
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button52.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)

            ' "Y" is 89, giving 57. Besides U, it is the only letter past P that uses Button54.
            Case 57
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button25.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)

            ' "Z" is 90, giving 58. The next value, 59, is "[" (91), handled near the top of the
            ' Select on Button19.
            Case 58
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)

                Button53.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)


            ' The punctuation pairs "?" and "/", ">" and ".", "<" and ",", '"' and "'", ":" and
            ' ";" share one key each. The shifted member of each pair also colours Button54.
            Case 31
                ' "?" is 63, giving 31. Its unshifted partner is "/" (47, giving 15) on Button44.
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button44.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)

            ' ">" is 62, giving 30, on Button45, which it shares with "." (46, giving 14).
            Case 30
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button45.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)


            ' "<" is 60, giving 28, on Button46, which it shares with "," (44, giving 12).
            Case 28
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button46.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)

            ' "/" lights only Button44 and writes the same caption as case 31, so either case
            ' leaves the key looking alike.
            Case 15
                blink2 = False
                Button44.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)

            Case 14
                blink2 = False
                Button45.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)

            Case 12
                blink2 = False
                Button46.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)

            ' The single quote "'" is 39, giving 7, and lights Button35 alone.
            Case 7
                blink2 = False
                Button35.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' Inside a VB string literal, """" is a single double-quote character, so the
                ' caption shows " above '.
                Button35.Text = "  " + """" + "     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)

            ' The double quote is 34, giving 2. It lights Button35 with Button54 and writes the
            ' same concatenated caption as case 7.
            Case 2
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button35.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button35.Text = "  " + """" + "     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)

            ' ":" is 58, giving 26, with Button54. ";" (59, giving 27) comes next and lights
            ' Button32 alone.
            Case 26
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)

                Button32.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)


            Case 27
                blink2 = False
                Button32.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            ' "-" is 45, giving 13. It is the unshifted partner of "_" (case 63) on Button6.
            Case 13
                blink2 = False
                Button6.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)

            ' Codes of 128 and above are the special font characters. Each of them clears Label17
            ' and colours only Button58, and no other case touches Label17. For example, a
            ' character with code 170 gives 138 and lands here.
            Case 138
                ' None of these cases sets a font or caption, so Button58 keeps its own, and many
                ' different codes all light this one key.
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' Case 129 is code 161, the lowest code mapped in this upper group. Codes 128 to 130
            ' and 141 to 160 match no case.
            Case 129
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 131
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 133
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            ' Case 139 is code 171, right after case 138 (code 170).
            Case 139
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 150
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 152
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 156
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 157
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            ' Case 165 is code 197. Gaps between listed values, such as 158 to 164 (codes 190 to
            ' 196), match nothing and leave every control as it was.
            Case 165
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 172
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 173
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 174
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 184
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            ' Case 185 is code 217.
            Case 185
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 189
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 192
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 193
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 194
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 195
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 196
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' Case 201 is code 233, and case 211 below it is code 243, the highest code mapped.
            Case 201
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 211
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' Cases 151, 175, 180, 182 and 190 come after 211, out of numeric order. Select Case
            ' tests the cases top to bottom and takes the first match. Every value here appears
            ' once, so the order does not change which case runs. A value added twice would only
            ' ever run its first occurrence.
            Case 151
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 175
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 180
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 182
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 190
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' Cases 99 to 108 are codes 131 to 140, which also fall in the special range. A code
            ' in that range not listed in this Select highlights nothing.
            Case 99
                ' Case 99 is code 131, the start of the lower special group.
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 100
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 101
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 102
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case 103
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 104
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 105
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 106
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 107
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            ' Case 108 is code 140. Values from 109 to 128, and any value above 211, fall through
            ' the Select and reach the Return with nothing changed.
            Case 108
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
        End Select
        ' The function always returns 0, so a caller learns nothing from the result about whether
        ' any key was highlighted.
        Return 0
    End Function
#End Region
End Class
