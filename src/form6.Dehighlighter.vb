Imports System.Data.OleDb
Partial Public Class form6
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Puts the on-screen key for the character at position i of RichTextBox1 back to its resting
    ''' look. Unshifted characters restore only their key. Shifted characters and capitals also
    ''' reset Button43 or Button54. Space resets Button55. The listed codes above 127 empty Label17
    ''' and reset Button58. The result is always 0, so callers use it only for its effect on the
    ''' controls.
    ''' </summary>
    Private Function dehighlighter()

        ' ch and chars are local, so nothing from the previous call carries over. The only outside
        ' values this routine reads are the position i and the current text of RichTextBox1;
        ' everything else it does is writing to controls and to blink2.
        Dim ch As Char
        ' Worked example: with the text "cab" and i = 3, chars holds c, a, b. chars(2) is b, Asc
        ' gives 98, and Case 98 restores Button49 to the caption "  B    b" in the resting colour.
        Dim chars() As Char

        ' The array is rebuilt from the current text on every call. If the box is empty the array
        ' has no elements, and the index below throws for any i.
        chars = RichTextBox1.Text.ToCharArray()

        ' i is read as a 1-based position: i = 1 reads the first character and i = Text.Length
        ' reads the last. If i is 0 or greater than the text length, this throws
        ' IndexOutOfRangeException before any key is touched.
        ch = chars(i - 1)

        ' Asc gives the character's code in the current ANSI code page. For codes 32 to 126 that
        ' equals the plain ASCII value: "A" gives 65 and "a" gives 97. Codes above 127 depend on
        ' the system code page, so the cases from 131 upward only match under the code page the
        ' text was typed with.
        Dim asciivalue As Integer = Asc(ch)

        ' Only the first Case whose value matches runs, and the values here are all distinct, so
        ' the order of the cases does not matter. A code that matches no case, such as a line
        ' break, changes nothing. If a new Case repeats a value already listed, it never runs.
        Select Case asciivalue

            ' The {, [ key. Both its characters restore the same Button19 with the same caption,
            ' shifted character first. The shifted { also resets Button54; the unshifted [ below
            ' does not.
            Case 123

                ' blink2 is not declared in this routine, so this clears a flag kept outside it.
                ' Each case for a printable character other than space clears it first, before
                ' touching any control.
                blink2 = False

                ' 186, 208, 246 is the resting key colour for every reset in this routine. If it
                ' changes, change every occurrence, or keys will come back in mixed colours.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                ' The key's font is replaced by a new 13-point bold Kruti Dev 011 font before its
                ' caption is set. The caption is then drawn in that font, whatever font the key
                ' had while it was lit.
                Button19.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                ' The caption is written in full rather than left as it was, so any text put on
                ' the key while it was lit is overwritten. It matches the text in Case 91, so the
                ' key reads the same whichever of its two characters was reset last.
                Button19.Text = " {   ["
                ' For the shifted character, Button54 has already been reset above. The Shift key
                ' and Button19 both return to the resting colour in the same call.
                Button19.BackColor = Color.FromArgb(186, 208, 246)

            ' Unshifted characters clear blink2 and restore only their own key. They leave both
            ' Shift buttons as they are.
            Case 91

                ' Asc("[") is 91. This body is the { case without the Button54 line, so a Shift
                ' button lit for some earlier character stays lit.
                blink2 = False

                Button19.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button19.Text = " {   ["
                Button19.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("}") is 125. Like {, the shifted } resets Button54 together with its own key,
            ' Button18.
            Case 125

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button18.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("]") is 93. It shares Button18 and the same caption with }, but leaves Button54
            ' alone.
            Case 93

                blink2 = False

                Button18.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("|") is 124. It is the shifted character on Button17, so Button54 is reset
            ' together with the key.
            Case 124

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button17.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                ' Visual Basic strings have no backslash escapes, so this caption ends in a plain
                ' backslash.
                Button17.Text = " |   \"
                ' Button17 returns to the resting colour in this step for both | and the
                ' backslash.
                Button17.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc of a backslash is 92. Being unshifted, it restores only Button17, with the same
            ' caption that Case 124 writes.
            Case 92

                blink2 = False

                Button17.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button17.Text = " |   \"
                Button17.BackColor = Color.FromArgb(186, 208, 246)

            ' The digit row: 0 to 9 each restore their own key and caption. Their shifted symbols
            ' further down restore the same buttons.
            Case 48

                ' Asc("0") is 48. Zero is the last key of the digit row but its button is Button9,
                ' and 1 to 9 map to Button14, 13, 12, 11, 10, 2, 7, 4 and 3. So button numbers do
                ' not follow key order; match keys by caption when editing.
                blink2 = False

                Button9.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("1") is 49, which restores Button14 to "   !     1". Case 33 for ! writes the
            ' same text.
            Case 49

                blink2 = False

                Button14.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("2") is 50, which restores Button13. Case 64 for @ writes the same caption.
            Case 50

                blink2 = False

                Button13.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("3") is 51, which restores Button12 to "  #    3". Case 35 for # writes "  #
            ' 3", with one more space before the 3, so the key's text after a reset depends on
            ' which of the two characters was reset last.
            Case 51

                blink2 = False

                Button12.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button12.Text = "  #    3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("4") is 52, which restores Button11 to "  $    4". Case 36 for $ writes the
            ' caption with one more space before the 4.
            Case 52

                blink2 = False

                Button11.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button11.Text = "  $    4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("5") is 53, which restores Button10. Case 37 for % writes the same caption.
            Case 53

                blink2 = False

                Button10.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("6") is 54, which restores Button2. Its shifted ^ in Case 94 is the first
            ' digit-row symbol that resets Button54 rather than Button43.
            Case 54

                blink2 = False

                Button2.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("7") is 55, which restores Button7, the key it shares with & in Case 38.
            Case 55

                blink2 = False

                Button7.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                ' A Button caption treats a single & as a mnemonic marker, so && is needed to show
                ' one & on the 7 key.
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("8") is 56, which restores Button4, shared with * in Case 42.
            Case 56

                blink2 = False

                Button4.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("9") is 57, which restores Button3, shared with ( in Case 40.
            Case 57

                blink2 = False

                Button3.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc of the backtick is 96, which restores Button1. Its shifted ~ in Case 126 writes
            ' the same caption and also resets Button43.
            Case 96

                blink2 = False

                Button1.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button1.Text = "   ~      ` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' The ~ and !, @, #, $, % keys reset Button43. The shifted symbols from ^ to + reset
            ' Button54. For each shifted character, reset the same Shift button that was lit for
            ' it.
            Case 126

                ' Asc("~") is 126, the highest printable ASCII code handled here. Every case above
                ' it is in the 131 to 243 group near the end.
                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button1.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button1.Text = "   ~      ` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("!") is 33, the lowest code after space that has a case. It shares Button14 and
            ' its caption with 1.
            Case 33

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button14.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("@") is 64, one below A at 65, but it is handled as a digit-row symbol on
            ' Button13 with Button43.
            Case 64

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button13.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("#") is 35. It resets Button43 and writes the wider "  #     3" caption on
            ' Button12.
            Case 35

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button12.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button12.Text = "  #     3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("$") is 36. Like #, it writes a caption on Button11 that is wider than the one
            ' Case 52 writes.
            Case 36

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button11.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button11.Text = "  $     4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)

            Case 37

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button10.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("^") is 94. From here through + the shifted symbols reset Button54, so ^ and 6
            ' differ only in that Shift reset.
            Case 94

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button2.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("&") is 38. It resets Button54 and writes the same doubled-ampersand caption as
            ' Case 55.
            Case 38

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button7.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("*") is 42. It resets Button54 and restores Button4 with the same caption as 8.
            Case 42

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button4.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("(") is 40 and Asc(")") is 41. They restore Button3 and Button9, the keys of 9
            ' and 0.
            Case 40

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button3.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)

            Case 41

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button9.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("_") is 95. It restores Button6, the key it shares with the hyphen in Case 45,
            ' and resets Button54.
            Case 95

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button6.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("+") is 43. It resets Button54 and restores Button5, while the = in Case 61
            ' restores Button5 alone.
            Case 43

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button5.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' Asc("=") is 61. It is unshifted, so only Button5 changes.
            Case 61

                blink2 = False

                Button5.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' Lower-case letters restore only their letter key. Each caption shows the capital
            ' first, then the small letter.
            Case 97

                ' Worked example: a lower-case a has Asc 97, so Case 97 restores Button29 to " A
                ' a" and leaves both Shift buttons as they are. Case 65 for the capital writes the
                ' same caption and also resets Button43.
                blink2 = False

                Button29.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)

            ' Button numbers do not follow the alphabet: b is Button49, c is Button51, d is
            ' Button31. Each small letter and its capital use the same button, so check the
            ' capital's case when changing a letter key.
            Case 98

                blink2 = False

                Button49.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)

            Case 99

                blink2 = False

                Button51.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)

            Case 100

                blink2 = False

                Button31.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)

            Case 101

                blink2 = False

                Button28.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)

            Case 102

                blink2 = False

                Button41.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)

            Case 103

                blink2 = False

                Button37.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)

            Case 104

                blink2 = False

                Button34.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)

            Case 105

                blink2 = False

                Button20.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)

            Case 106

                blink2 = False

                Button30.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)

            Case 107

                blink2 = False

                Button40.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)

            Case 108

                blink2 = False

                Button33.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)

            Case 109

                blink2 = False

                ' Asc("m") is 109, which restores Button47. Capital M in Case 77 writes the same
                ' caption and resets Button54.
                Button47.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)

            Case 110

                blink2 = False

                Button48.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)

            Case 111

                blink2 = False

                Button22.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)

            Case 112

                blink2 = False

                Button21.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)

            Case 113

                blink2 = False

                Button16.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)

            Case 114

                blink2 = False

                Button27.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)

            Case 115

                blink2 = False

                ' Asc("s") is 115, which restores Button39. Its caption has wider spacing than its
                ' neighbours, and Case 83 for the capital writes the same wide text.
                Button39.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)

            Case 116

                blink2 = False

                Button26.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)

            Case 117

                blink2 = False

                Button23.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)

            Case 118

                blink2 = False

                Button50.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)

            Case 119

                blink2 = False

                ' Asc("w") is 119, which restores Button24. Its caption " W w" has a single space
                ' between the letters, and Case 87 writes that same text.
                Button24.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)

            Case 120

                blink2 = False

                Button52.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)

            Case 121

                blink2 = False

                Button25.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)

            Case 122

                blink2 = False

                ' Asc("z") is 122, the last small letter. The capitals further down run from 65 to
                ' 90.
                Button53.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)

            ' Space resets only the space bar. It leaves blink2 and every key caption unchanged.
            Case 32

                ' Unlike the letter keys, the space bar's font and caption are not rewritten here;
                ' only its colour changes.
                Button55.BackColor = Color.FromArgb(186, 208, 246)

            '.........a

            Case 65

                ' Q, W, E, R, T, A, S, D, F, G, Z, X, C, V and B reset Button43. H, Y, U, I, O, P,
                ' J, K, L, N and M reset Button54. Keep each letter paired with the same Shift
                ' button that was lit for it.
                blink2 = False

                ' Asc("A") is 65. Button43 is reset first, then Button29 gets the same caption and
                ' colour that Case 97 gives the small a.
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button29.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)

            '..........b

            Case 66

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button49.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)

            '..............c

            Case 67

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button51.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)

            '.............d

            Case 68

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button31.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)

            '...............e

            Case 69

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button28.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)

            '.............f

            Case 70

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button41.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)

            '...................g

            Case 71

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button37.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)

            ' ..................h

            Case 72

                ' Asc("H") is 72. It is the first capital that resets Button54 rather than
                ' Button43.
                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button34.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)

            '...................i

            Case 73

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button20.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)

            '.................j

            Case 74

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button30.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)

            '....................k

            Case 75

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button40.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)

            '....................l

            Case 76

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button33.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)

            '.................m

            Case 77

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button47.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)

            '................n

            Case 78

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button48.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)
                '.............o

            Case 79

                blink2 = False

                ' O at 79 and P at 80 continue the run from H that resets Button54.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button22.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)

            '................p

            Case 80

                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button21.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)

            '.................q

            Case 81

                blink2 = False

                ' Asc("Q") is 81. The capitals switch back to Button43 here after the Button54 run
                ' from H to P, so the Shift button does not follow alphabetical order.
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button16.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            '...............r

            Case 82

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button27.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            '.............s

            Case 83

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button39.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)

            '...............t

            Case 84

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button26.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)

            '................u

            Case 85

                blink2 = False

                ' Asc("U") is 85. It resets Button54 even though its neighbours T and V reset
                ' Button43.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button23.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            '............v

            Case 86

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button50.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            '...........w

            Case 87

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button24.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            '..................x

            Case 88

                blink2 = False

                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button52.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            '...........y

            Case 89

                blink2 = False

                ' Asc("Y") is 89. Like U, it is a Button54 capital placed between letters that
                ' reset Button43.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button25.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            '.................z

            Case 90

                blink2 = False

                ' Asc("Z") is 90, the last capital. It resets Button43.
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button53.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)

            '......................................./

            Case 63

                ' The shifted ?, > and < reset Button54. Their unshifted /, . and , further down
                ' restore only the key.
                blink2 = False

                ' Asc("?") is 63. It restores Button44, the key it shares with / in Case 47.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button44.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)

            '>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>'

            Case 62

                ' Asc(">") is 62. It restores Button45, the key it shares with the full stop in
                ' Case 46.
                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button45.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)

            ',,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,

            Case 60

                ' Asc("<") is 60. It restores Button46, the key it shares with the comma in Case
                ' 44.
                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button46.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)

            ' The unshifted /, . and , cases that follow write the same captions as ?, > and <,
            ' without the Button54 line.
            Case 47

                blink2 = False

                Button44.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)

            Case 46

                blink2 = False

                Button45.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)

            Case 44

                blink2 = False

                Button46.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)
                '"""""""""""""""""
            Case 39

                ' Asc of the apostrophe is 39. It restores Button35 without touching either Shift
                ' button.
                blink2 = False

                Button35.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                ' Inside a Visual Basic string "" stands for one quote mark, so this caption shows
                ' " and ' on the same key.
                Button35.Text = "  ""     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)

                '""""""""""""""
            Case 34

                ' Asc of the double quote is 34.
                blink2 = False

                ' The shifted double quote also resets Button54. The apostrophe case above leaves
                ' both Shift buttons alone.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button35.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button35.Text = "  ""     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)

                ':::::::::::::

            Case 58

                ' Colon resets Button54 and the key; semicolon below restores only the key. Both
                ' share Button32 and one caption.
                blink2 = False

                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button32.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)

            Case 59

                ' Asc(";") is 59. It restores Button32 with the caption written by the colon case.
                blink2 = False

                Button32.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)

            '_________________________

            Case 45

                ' Hyphen shares Button6 with the shifted underscore case above, which also resets
                ' Button54.
                blink2 = False

                ' Asc("-") is 45. The caption matches the one Case 95 writes for the underscore,
                ' so Button6 reads the same after either reset.
                Button6.Font = New Font("Kruti Dev 011", 13.0, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)

            ' All codes from here to the end get the same treatment: Label17 is emptied and
            ' Button58 is reset. They do not touch blink2, any key caption, or either Shift
            ' button. The values are not in numeric order, so check the whole list for a duplicate
            ' before adding one.
            Case 170

                ' Emptying Label17 is the only text change for these codes. No key caption is
                ' rewritten for them.
                Label17.Text = ""
                ' Button58 gets back only its colour; no font or caption is restored on it, unlike
                ' the letter and symbol keys above.
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 161

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 163

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 165

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 171

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' The values in this group jump about: 182 follows 171, 183 sits further down after
            ' 243, and 207 comes after it. A scan of the nearby cases alone will not catch a
            ' repeated value.
            Case 182

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 184

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 188

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 189

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 197

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 204

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 205

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            ' 204, 205 and 206 are listed one after another, and 207 appears later, separately.
            Case 206

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            Case 216

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 217

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 221

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' 224 to 228 form one unbroken run of five codes, all with the same two statements.
            Case 224

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 225

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 226

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 227

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 228

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 233

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 243

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' 183 is placed here, out of numeric order after 243. A new code needs checking
            ' against both this run and the one above.
            Case 183

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            Case 207

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 212

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 214

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 222

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            ' Codes 131 to 140 are the low end of the range above 127. Like the others, they only
            ' match under the same ANSI code page that Asc used when the text was typed.
            Case 131

                ' 131 to 140 form the longest unbroken run in this group: ten codes, each with the
                ' same two statements.
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 132

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 133

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 134

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 135

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 136

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 137

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 138

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 139

                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case 140

                ' 140 is the last case. A code from 141 to 160, or any other unlisted code above
                ' 127, reaches the end of the Select unmatched and changes no control or flag.
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

        End Select

        ' Always 0, whichever case ran or if none did.
        Return 0

    End Function

End Class
