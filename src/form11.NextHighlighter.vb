' Lights on-screen keys and swaps hand images for the character at position i of RichTextBox1's
' text, the next character the user has to type. nhighliter reads that one character, takes its
' Asc code, subtracts 32 and dispatches through a single Select Case. Each case sets one or two
' buttons to the colour (130, 244, 107) and, for plain keys, replaces the images in PictureBox1
' and PictureBox2 with My.Resources bitmaps. A listed set of codes between 131 and 243 instead
' lights Button58 and writes an Alt + 0 hint into Label17. The field i is only read here, so it
' must already hold the wanted position before each call.
Partial Public Class form11
    Inherits System.Windows.Forms.Form

    ' shurat
    Private Function nhighliter()
        Dim ch As Char
        ' The whole text is copied into a new array on each call, but only the element at i is
        ' read below.
        Dim chars As [Char]() = RichTextBox1.Text.ToCharArray()
        ' i lies between 0 and the text length minus one, or equals the length once the last
        ' character is typed: then there is no key left to light.
        If i = chars.Length Then Return 0
        ' A value of i below 0 or above the text length would make this index throw, because only
        ' the equal-to-length case is caught above.
        ch = chars(i)
        Dim code As Integer
        ' Asc maps the character through the current ANSI code page, so ordinary keyboard
        ' characters give 32 to 126 and extended characters give higher values. code keeps the
        ' unshifted value because the extended cases print it in their hint.
        code = Asc(ch)

        ' Subtracting 32 moves the printable range 32 to 126 onto 0 to 94, and the case labels use
        ' that shifted value: 'a' is 97, so it lands on Case 65, and a space lands on Case 0.
        ' Control characters such as a line feed (10) give negative values, and code 127 gives 95.
        ' Neither matches any case, so the method changes nothing and returns 0.
        Select Case code - 32
            ' This case and the others through Case 108 handle extended characters. Each calls
            ' clearpicture, lights Button58 and writes the unshifted code into Label17. For
            ' example, Case 138 means code 170, so the label reads "To type this character press
            ' Alt + 0170". No picture box is changed in these cases.
            Case 138
                ' clearpicture runs before any colour is set, so whatever it resets cannot undo
                ' the highlight applied on the next two lines.
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                ' The leading 0 belongs to the string literal, not to the number. Every code that
                ' reaches these cases lies between 131 and 243, so the hint always ends in four
                ' digits.
                Label17.Text = "To type this character press Alt + 0" & code
            ' Case 129 is code 161. The labels are not in numeric order, so check any new code
            ' against the whole list. Select Case takes the first match, so a repeated label
            ' further down would never run.
            Case 129
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 131
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 133
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 139
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 150
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 152
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 156
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 157
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 165
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            ' Case 172 is code 204, so its hint reads Alt + 0204.
            Case 172
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 173
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 174
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 184
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 185
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 189
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 192
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 193
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 194
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 195
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 196
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 201
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 211
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' Cases 151, 175, 180, 182 and 190 sit apart from the ordered run above but behave the
            ' same way; Case 151 is code 183.
            Case 151
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 175
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 180
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 182
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 190
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            ' Cases 99 to 108 are codes 131 to 140, the lowest extended codes handled. Codes 128
            ' to 130 and 141 to 160 (Cases 96 to 98 and 109 to 128) have no case and leave the
            ' display as it was.
            Case 99
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 100
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 101
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 102
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 103
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 104
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 105
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 106
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 107
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code
            Case 108
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' From here through Case 29, each symbol and digit calls clearpicture first. Shifted
            ' symbols whose key is shown on the PictureBox2 side light Button54 beside their key
            ' button and show left5 in PictureBox1. For example, '{' (123, Case 91) lights
            ' Button54 and Button19, the button it shares with '[' below.
            Case 91 '{
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '[' (91) is the unshifted form: it lights only Button19 and shows cs1 in PictureBox1
            ' instead of left5, while PictureBox2 keeps right5.
            Case 59 '[
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                PictureBox1.Image = My.Resources.cs1
                Button19.BackColor = Color.FromArgb(130, 244, 107)

            ' '}' (125) pairs with ']' (93, Case 61) around Button18 the same way, and '|' (124)
            ' pairs with '\' (92) around Button17.
            Case 93 '}
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 61 ']
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1



            Case 92 '|
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 60 '\
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Digits begin at Case 16 because '0' is code 48. Each digit sets one picture box to a
            ' numbered image and the other to cs1 or cs2.
            Case 16 '0
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' '1' to '5' set PictureBox1 to left5 down to left2 and show cs2 in PictureBox2. '4'
            ' and '5' both use left2 but light different buttons.
            Case 17 '1
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 18 '2
                clearpicture()
                ' '2' uses left4 with Button13; '@' further down reuses both.
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 19 '3
                clearpicture()

                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 20 '4
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 21 '5
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' '6' to '9' and '0' set PictureBox2 to right2 up to right5 and show cs1 in
            ' PictureBox1, mirroring the left-hand digits.
            Case 22 '6
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 23 '7
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 24 '8
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' '9' (57, Case 25) uses right4 with Button3, the pair '(' reuses below.
            Case 25 '9
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '`' (96, Case 64) uses the same left5 and cs2 pair as '1', with its own Button1.
            Case 64 '`
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' '~' (126, Case 94) shares Button1 with '`'. Unlike '{' and '|', it lights Button43
            ' rather than Button54 and sets PictureBox2 to right5, the form used by shifted
            ' characters on the PictureBox1 side.
            Case 94 '~
                clearpicture()
                PictureBox1.Image = My.Resources.left5

                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '!' (33, Case 1), '@', '#' (Case 3), '$' (Case 4) and '%' (Case 5) each light
            ' Button43 plus the button of the matching digit. They reuse that digit's PictureBox1
            ' image and put right5 in PictureBox2.
            Case 1 '!
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' '@' is code 64, so its label is Case 32 even though it sits among the shifted
            ' digits.
            Case 32 '@
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 3 '#
                clearpicture()

                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 4 '$
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 5 '%
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' '^' (94, Case 62), '&' (38, Case 6), '*', '(' and ')' light Button54 together with
            ' the matching digit's button and right-side image, and put left5 in PictureBox1.
            Case 62 '^
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 6 '&
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' '*' is code 42, giving Case 10; it lights Button4 and uses right3, as '8' does.
            Case 10 '*
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' '(' (40, Case 8) and ')' (41, Case 9) pair with '9' and '0' through Button3 and
            ' Button9.
            Case 8 '(
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 9 ')
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' '_' (95, Case 63) lights Button6, the same button as '-' in Case 13 near the end.
            Case 63 '_
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '+' (43, Case 11) and '=' (61, Case 29) share Button5 in the same shifted and
            ' unshifted pattern as '{' and '['.
            Case 11 '+
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 29 '=
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Lowercase letters start here: 'a' is 97, so it is Case 65. This case and every case
            ' after it set their controls without calling clearpicture. Letters on the PictureBox1
            ' side show a left image there and cs2 in PictureBox2. Letters on the PictureBox2 side
            ' show a right image there and cs1 in PictureBox1.
            Case 65 'a
                PictureBox1.Image = My.Resources.left5

                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 'b', 'f', 'g', 'r', 't' and 'v' all use left2, and each lights its own button.
            Case 66 'b

                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 'c', 'd' and 'e' share left3. Further on, 's', 'w' and 'x' share left4, and 'a', 'q'
            ' and 'z' share left5.
            Case 67 'c
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 68 'd

                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 69 'e

                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 70 'f

                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 71 'g

                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 'h', 'j', 'm', 'n', 'u' and 'y' use right2; 'i' and 'k' use right3; 'l' and 'o' use
            ' right4; 'p' uses right5.
            Case 72 'h

                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 73 'i

                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 74 'j
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 75 'k
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 76 'l
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 77 'm
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 78 'n
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 79 'o
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 80 'p
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 81 'q
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 82 'r
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 83 's
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 84 't
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 85 'u
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 86 'v
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 87 'w
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 88 'x
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 89 'y
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 90 'z
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Case 0 is the space, code 32. Both branches light Button55. They differ only in
            ' which picture box gets right1 or left1 and which gets the matching cs1 or cs2.
            Case 0
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then
                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1

                Else
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2
                End If


            ' Uppercase 'A' (65, Case 33) through 'G' reuse the lowercase letter's button and
            ' PictureBox1 image, add Button43 and put right5 in PictureBox2.
            Case 33 'A
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            Case 34 'B
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 35 'C
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 36 'D
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 37 'E
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 38 'F
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 39 'G
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' Case 40 is code 72, 'H'. Cases 40 to 58 continue the uppercase letters up to 'Z'
            ' (90) without labels. Letters on the PictureBox2 side, such as 'H' with Button34,
            ' light Button54 and put left5 in PictureBox1.
            Case 40
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 41
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            Case 42
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 43
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 44
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 45 is 'M' (77), which shares Button47 and right2 with 'm'.
            Case 45
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 46
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 47
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 48
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 49 is 'Q' (81). Like the other uppercase letters on the PictureBox1 side, it
            ' lights Button43 and puts right5 in PictureBox2.
            Case 49
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 50
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5

            Case 51
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5

            Case 52
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5

            ' Case 53 is 'U' (85). It lights Button23 like 'u', so it takes the Button54 form.
            Case 53
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.left5

            ' Case 54 is 'V' (86), sharing Button50 and left2 with 'v' and adding Button43.
            Case 54
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5

            Case 55
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5

            Case 56
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 57
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 58 is 'Z' (90), the last uppercase letter, sharing Button53 and left5 with 'z'.
            Case 58
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)

                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Case 31 is '?' (63), and Case 15 below is '/' (47). Both light Button44; the shifted
            ' one adds Button54 and left5.
            Case 31
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 30 is '>' (62) and Case 28 is '<' (60). They pair with '.' (Case 14) and ','
            ' (Case 12) through Button45 and Button46.
            Case 30
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 28
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' From here, each unshifted punctuation case ('/', '.', ',', the apostrophe and '-')
            ' shows cs1 in PictureBox1 next to a right image.
            Case 15
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 14
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 12
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Case 7 is the apostrophe (39), lighting Button35 with right5.
            Case 7
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Case 2 is '"' (34), the shifted partner of the apostrophe, sharing Button35.
            Case 2
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            ' Case 26 ':' (58) and Case 27 ';' (59) share Button32. Only the colon adds Button54
            ' and shows left5 on PictureBox1.
            Case 26
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' Case 13 is '-' (45), sharing Button6 with '_' (Case 63) above.
            Case 13
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
        End Select
        ' The result carries no information: both exits return 0, and with no As clause the
        ' function hands it back as an Object.
        Return 0

    End Function

End Class
