' Restores the font, caption and back color of a set of buttons captioned like keyboard keys, for
' the one character at position i of RichTextBox1's text. The character becomes a number through
' Asc. A Select Case True then picks the branch for that number, and each branch writes fixed
' values back onto that character's button. For a shifted character it also resets Button43 or
' Button54. Every branch for codes 33 to 126 also sets the shared flag blink2 to False, while the
' branches for codes above 127 clear Label17 and reset Button58 instead. The method reads the form
' fields i and RichTextBox1 and writes only controls and blink2, so i must already point at the
' wanted character when it is called.
Imports System.Drawing.SystemIcons
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Text
Imports System.Array

Partial Public Class form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' There are no parameters: the caller picks the character by setting the form field i before
    ''' the call. The result is always the boxed Integer 0 and carries no information, because all
    ''' effects land on controls and on blink2. Every branch assigns fixed values, so a second call
    ''' for the same character leaves the buttons exactly as the first call did.
    ''' </summary>
    Private Function dehighlighter() As Object
        ' ToCharArray copies the whole text on every call, so the cost grows with the length of
        ' the box rather than with the single character used. The index below is checked against
        ' the text as it stands now, so if the text has shrunk since i was set, the read can fall
        ' outside the array.
        Dim chars() As Char = RichTextBox1.Text.ToCharArray()
        Dim ch As Char
        ' i must lie from 1 to the text length. With i = 0 the index is -1, and a value past the
        ' end is also out of range; either throws IndexOutOfRangeException, which is not caught
        ' here. Example: with text "ab" and i = 2, chars(1) gives "b".
        ch = chars(i - 1)
        ' Asc, unlike AscW, converts the character through the current ANSI code page. The codes
        ' above 127 tested near the end of the Select therefore depend on that code page, while
        ' codes 32 to 126 equal the Unicode values. Example: "H" gives 72 and "{" gives 123.
        Dim code As Integer = Asc(ch)
        ' Select Case True runs only the first Case whose comparison is True. No code is tested by
        ' two cases, so reordering the cases does not change which branch runs. A code with no
        ' case leaves every control and blink2 unchanged, and the method still returns 0. Examples
        ' are 10 for a line break in the RichTextBox and 9 for a tab.
        Select Case True
            ' A shifted character resets a Shift key as well as its character key. "~ ! @ # $ %"
            ' and the letters A B C D E F G Q R S T V W X Z reset Button43. Every other shifted
            ' character, including "{", resets Button54. This split has to match the one
            ' used when the keys were highlighted.
            Case code = 123
                ' Every branch for codes 33 to 126 begins by setting blink2 to False. The space
                ' branch and the branches above 127 never touch it, so after those characters
                ' blink2 keeps whatever value it had before the call.
                blink2 = False
                ' Every control reset in this method uses this same RGB triple, Shift buttons
                ' included, so all restored buttons end with one back color. The Font constructor
                ' used in the branches takes its size of 13 in points.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button19.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button19.Text = " {   ["
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            ' "[" shares Button19 with "{" and sets the identical caption, so either character
            ' leaves the key in the same state; only the shifted "{" also resets Button54.
            ' Example: text "a[" with i = 2 reads "[", code 91, and Button54 is left as it was.
            Case code = 91
                blink2 = False
                Button19.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button19.Text = " {   ["
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            ' "}" and "]" pair on Button18 in the same way, and Button54 is reset only for "}".
            Case code = 125
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button18.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 93
                blink2 = False
                Button18.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button18.Text = "  }     ]"
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            ' "|" and "\" pair on Button17 the same way. The caption holds a single backslash
            ' because Visual Basic string literals do not treat backslash as an escape character.
            Case code = 124
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button17.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button17.Text = " |   \"
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 92
                blink2 = False
                Button17.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button17.Text = " |   \"
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            ' Digit branches reset only the digit's own button. The matching shifted-symbol
            ' branches further down set the same caption on the same button and add a Shift reset.
            ' Example: "0" (48) and ")" (41) both end on Button9 with caption "  )   0", but only
            ' ")" also resets Button54.
            Case code = 48
                blink2 = False
                Button9.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 49
                blink2 = False
                Button14.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 50
                blink2 = False
                Button13.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 51
                blink2 = False
                Button12.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button12.Text = "  #    3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 52
                blink2 = False
                Button11.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button11.Text = "  $    4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 53
                blink2 = False
                Button10.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 54
                blink2 = False
                Button2.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 55
                blink2 = False
                Button7.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                ' The caption uses "&&" because a button treats a single "&" as a mnemonic marker
                ' while UseMnemonic is on, which is its default. The doubled sign displays as one
                ' "&", and the shifted branch for code 38 repeats the same doubled literal.
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 56
                blink2 = False
                Button4.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 57
                blink2 = False
                Button3.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            ' The backtick and "~" both restore Button1, and the two branches set identical
            ' captions, trailing spaces included, so the key looks the same whichever of the two
            ' characters was read.
            Case code = 96
                blink2 = False
                Button1.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button1.Text = "   ~      ` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            ' The shifted number-row symbols start here. Each one repeats its digit's three lines
            ' on the same button and adds one Shift reset. Changing a key's caption means editing
            ' both branches, or the key will show different text depending on which character
            ' restored it.
            Case code = 126
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button1.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button1.Text = "   ~      ` "
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 33
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button14.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button14.Text = "   !     1"
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 64
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button13.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button13.Text = "  @    2"
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 35
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button12.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button12.Text = "  #    3"
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 36
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button11.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button11.Text = "  $    4"
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 37
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button10.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button10.Text = "  %     5"
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            ' The number row splits here. Symbols on keys 1 to 5 reset Button43 above, while "^"
            ' on 6 through ")" on 0 reset Button54. Example: "%" (37) resets Button43 and
            ' Button10, while "^" (94) resets Button54 and Button2.
            Case code = 94
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button2.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button2.Text = "  ^     6"
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 38
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button7.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button7.Text = " &&   7"
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 42
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button4.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button4.Text = " *   8"
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 40
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button3.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button3.Text = " (   9"
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 41
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button9.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button9.Text = "  )   0"
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            ' The "_"/"-" key (Button6) and the "+"/"=" key (Button5) keep the same pattern, where
            ' the shifted form also resets Button54. The unshifted "-" branch sits near the end of
            ' the Select at code 45, which does not affect the result because no code repeats.
            Case code = 95
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button6.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 43
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button5.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 61
                blink2 = False
                Button5.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button5.Text = "  +   ="
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            ' Lower-case letters restore only the letter's button, and the upper-case branches
            ' further down add the Shift reset. Example: text "abc" with i = 1 reads "a", code 97,
            ' and Button29 gets caption " A    a". With text "Abc" the same button gets the same
            ' caption, and Button43 is reset as well.
            Case code = 97
                blink2 = False
                Button29.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 98
                blink2 = False
                Button49.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 99
                blink2 = False
                Button51.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 100
                blink2 = False
                Button31.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 101
                blink2 = False
                Button28.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 102
                blink2 = False
                Button41.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)


            ' The spacing inside the captions differs from letter to letter, as in " G   g"
            ' against "  H     h". The upper-case branch for each letter repeats the identical
            ' literal, so both copies have to change together.
            Case code = 103
                blink2 = False
                Button37.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 104
                blink2 = False
                Button34.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 105
                blink2 = False
                Button20.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 106
                blink2 = False
                Button30.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 107
                blink2 = False
                Button40.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 108
                blink2 = False
                Button33.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 109
                blink2 = False
                Button47.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 110
                blink2 = False
                Button48.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 111
                blink2 = False
                Button22.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 112
                blink2 = False
                Button21.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 113
                blink2 = False
                Button16.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 114
                blink2 = False
                Button27.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 115
                blink2 = False
                Button39.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 116
                blink2 = False
                Button26.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 117
                blink2 = False
                Button23.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 118
                blink2 = False
                Button50.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 119
                blink2 = False
                Button24.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 120
                blink2 = False
                Button52.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 121
                blink2 = False
                Button25.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 122
                blink2 = False
                Button53.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' Space resets only Button55 and changes no font or caption. It is the one branch in
            ' the range 32 to 126 that leaves blink2 as it was.
            Case code = 32
                Button55.BackColor = Color.FromArgb(186, 208, 246)
            ' Upper-case letters follow. Each resets one Shift button and then repeats the
            ' lower-case branch for the same letter. Example: "A" (65) resets Button43 and
            ' Button29, while "a" (97) resets Button29 alone.
            Case code = 65
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button29.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button29.Text = " A    a"
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 66
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button49.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button49.Text = "  B    b"
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 67
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button51.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button51.Text = "  C     c"
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 68
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button31.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button31.Text = " D   d"
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 69
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button28.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button28.Text = "  E     e"
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 70
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button41.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button41.Text = "  F     f"
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 71
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button37.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button37.Text = " G   g"
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            ' H is the first letter in this run to reset Button54 instead of Button43. H through P
            ' all do so, and then Q to T switch back to Button43.
            Case code = 72
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button34.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button34.Text = "  H     h"
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 73
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button20.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button20.Text = " I   i"
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 74
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button30.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button30.Text = "  J     j"
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 75
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button40.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button40.Text = "  K     k"
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 76
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button33.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button33.Text = "  L     l"
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 77
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button47.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button47.Text = "  M    m"
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 78
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button48.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button48.Text = "  N    n"
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 79
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button22.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button22.Text = "  O     o"
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 80
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button21.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button21.Text = "  P     p"
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 81
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button16.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button16.Text = "  Q     q"
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 82
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button27.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button27.Text = "  R     r"
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 83
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button39.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button39.Text = "   S      s"
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 84
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button26.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button26.Text = " T   t"
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            ' U and Y reset Button54 while their neighbours in the run reset Button43, so the
            ' Shift choice has to be read letter by letter rather than assumed from alphabetical
            ' order.
            Case code = 85
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button23.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button23.Text = " U   u"
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 86
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button50.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button50.Text = "  V    v"
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 87
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button24.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button24.Text = " W w"
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 88
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button52.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button52.Text = " X   x"
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 89
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button25.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button25.Text = " Y   y"
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 90
                blink2 = False
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button53.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button53.Text = " Z    z"
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' The shifted bottom-row punctuation "?", ">" and "<" resets Button54 along with
            ' Button44, Button45 and Button46. The unshifted "/", "." and "," a few cases later
            ' restore those three buttons alone, using identical captions.
            Case code = 63
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button44.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 62
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button45.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 60
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button46.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 47
                blink2 = False
                Button44.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button44.Text = "  ?     /"
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 46
                blink2 = False
                Button45.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button45.Text = "  >    ."
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 44
                blink2 = False
                Button46.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button46.Text = "  <    ,"
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            ' The caption is built with Chr(34), the double-quote character, because a bare double
            ' quote would end the string literal. The apostrophe (39) branch and the double-quote
            ' (34) branch set the same caption on Button35, and only the double-quote branch
            ' resets Button54.
            Case code = 39
                blink2 = False
                Button35.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button35.Text = "  " & Chr(34) & "     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 34
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button35.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button35.Text = "  " & Chr(34) & "     '"
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            ' ":" resets Button54 and Button32, while ";" just below restores Button32 alone with
            ' the same caption.
            Case code = 58
                blink2 = False
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button32.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 59
                blink2 = False
                Button32.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button32.Text = "  :    ;"
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            ' This is the unshifted half of the Button6 key, whose "_" branch appears earlier, and
            ' its caption literal matches that branch.
            Case code = 45
                blink2 = False
                Button6.Font = New Font("Kruti Dev 011", 13, FontStyle.Bold)
                Button6.Text = " _   -"
                Button6.BackColor = Color.FromArgb(186, 208, 246)

            ' Codes above 127 form a separate group. None of these branches sets blink2 or changes
            ' a caption or font. Each one sets Label17 to an empty string and resets Button58, and
            ' all of them do exactly these two steps. Which characters land on these codes depends
            ' on the code page Asc uses. A code that is not listed, such as 128 to 130 or 141 to
            ' 160, falls through with nothing restored.
            Case code = 170
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 161
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 163
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 165
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 171
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 182
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 184
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 188
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 189
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 197
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 204
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 205
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 206
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 216
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 217
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 221
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' The cases in this group are not in numeric order. Codes 224 to 228, 233 and 243
            ' here, and 183, 207, 212, 214 and 222 below, do the same two steps as the ones above.
            ' Example: a character whose Asc code is 226 empties Label17 and resets Button58,
            ' while a code of 230 changes nothing.
            Case code = 224
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 225
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 226
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 227
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 228
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 233
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            Case code = 243
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            Case code = 183
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 207
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 212
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 214
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)


            Case code = 222
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

            ' The run 131 to 140 closes the group. Codes 130 and 141 are both untested, so
            ' replacing these cases with a range test would start acting on codes that now change
            ' nothing.
            Case code = 131
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 132
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 133
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 134
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 135
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 136
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 137
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 138
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 139
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)
            Case code = 140
                Label17.Text = ""
                Button58.BackColor = Color.FromArgb(186, 208, 246)

        End Select
        ' This line is reached after any branch and also when no case matches. The value is boxed
        ' into Object and is the same every time, so a caller cannot learn from it which branch
        ' ran or whether any did.
        Return 0
    End Function
End Class
