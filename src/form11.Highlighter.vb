Imports System.Data.OleDb
Imports System.Management


Partial Public Class form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the hint for the character at index i of RichTextBox1. For a character on the
    ''' keyboard, it highlights its key button, plus Button43 or Button54 when the character is
    ''' shifted, and sets the two hand images. For the Alt-code characters, it lights Button58 and
    ''' writes the code into Label17. The function is declared without a type, so it returns Object,
    ''' and it always returns 0.
    ''' </summary>
    Private Function highlighter()
        ' ch is the only input the Select looks at, and only through its Asc value, so two
        ' characters that share an ANSI code get the same hint. The selector Asc(ch) - 32 is
        ' computed once, before any label is compared. This method reads i but never assigns it,
        ' so moving through the text is up to whatever calls it.
        Dim ch As Char
        ' ToCharArray copies the whole text on every call, so the cost grows with the length of
        ' RichTextBox1.Text.
        Dim chars As Char() = RichTextBox1.Text.ToCharArray
        ' i must be a valid index. There is no bounds check, so an empty box or an i at or past
        ' the text length throws IndexOutOfRangeException here.
        ch = chars(i)

        ' Subtracting 32 maps printable ASCII onto 0 to 94. For example, space (Asc 32) becomes 0,
        ' 'A' (65) becomes 33, 'a' (97) becomes 65 and '~' (126) becomes 94. Asc reads the ANSI
        ' code page, so values of 99 and above come from characters at Asc 131 and up. Control
        ' characters such as tab (9) or line feed (10) give negative values. Those, like any value
        ' without a case, match nothing, and this method then changes nothing on screen.
        Select Case Asc(ch) - 32


            ' Every case from 99 upward is a character entered with an Alt code. Each of them runs
            ' the same three steps and sets no hand image. The label puts "0" before the Asc
            ' value, so case 99 (Asc 131) reads "Alt + 0131". The lowest such Asc is 131, which
            ' makes the code always four digits.
            Case 138
                ' Every Alt-code case runs its steps in the same order. clearpicture runs first,
                ' then Button58 is coloured, then Label17 is written. Because clearpicture comes
                ' first, nothing it changes can undo the highlight set after it. In this method
                ' the Alt-code cases assign neither PictureBox1 nor PictureBox2.
                clearpicture()
                ' The highlight colour RGB(130, 244, 107) is written out in every case. Changing
                ' the colour means changing every occurrence.
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                ' Asc(ch) is joined as a plain decimal integer with no padding, and only the
                ' literal "0" in front shapes the code. For case 138 the Asc value is 170, so the
                ' label reads "Alt + 0170". In this method only the Alt-code cases write Label17,
                ' and no keyboard case touches it.
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            ' Case 129 is Asc 161, and its label reads "Alt + 0161". All the Alt-code bodies are
            ' identical. A new Alt-code character therefore needs either another Case with these
            ' same three lines or its value added to an existing Case line, separated by a comma.
            Case 129
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            ' Case 131 is Asc 163 and case 133 is Asc 165. Each case value is the Asc value minus
            ' 32, so adding 32 to any label gives the code that the label text will show.
            Case 131
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 133
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 139
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            ' Cases 150, 152, 156 and 157 are Asc 182, 184, 188 and 189. Their labels read "Alt +
            ' 0182", "Alt + 0184", "Alt + 0188" and "Alt + 0189".
            Case 150
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 152
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 156
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 157
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 165
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 172
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 173
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 174
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            ' Cases 184 and 185 are Asc 216 and 217. Case 189 is Asc 221.
            Case 184
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 185
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 189
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 192
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 193
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 194
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)

            Case 195
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            Case 196
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            ' Case 201 is Asc 233. Case 211 is Asc 243, the highest value with a case in this
            ' Select. A character whose Asc is above 243 matches no label and leaves the display
            ' as it was.
            Case 201
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            Case 211
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            ' Case labels need not be in numeric order. Select Case runs only the first matching
            ' label, so a repeated value would silently shadow the later case. Each value appears
            ' exactly once here.
            Case 151
                ' Case 151 is Asc 183, so its label reads "Alt + 0183".
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            ' Cases 175, 180, 182 and 190 are Asc 207, 212, 214 and 222.
            Case 175
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 180
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 182
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 190
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            ' Cases 99 to 108 are Asc 131 to 140.
            Case 99
                ' Case 99 is Asc 131, the smallest Alt-code value handled. No case exists for 95
                ' to 98 (Asc 127 to 130) or for 109 to 128 (Asc 141 to 160). Characters in those
                ' ranges show no hint at all.
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 100
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 101
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 102
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 103
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 104
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 105
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 106
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 107
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)
            Case 108
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & Asc(ch)


            ' This is the start of the keyboard characters, which cover every printable ASCII code
            ' from 32 to 126. A shifted character and its unshifted partner light the same key
            ' button. For example, 91 ('{', Asc 123) and 59 ('[', Asc 91) both use Button19.
            ' Remapping a key therefore means changing both cases.
            Case 91
                ' Case 91 is '{' and case 59 is '['. Both set right5 in PictureBox2 and light
                ' Button19. The shifted form also lights Button54 and puts left5 in PictureBox1
                ' where the unshifted form puts cs1.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5




            ' An unshifted character lights only its key button. The hand that does not type gets
            ' its resting image: cs1 in PictureBox1 or cs2 in PictureBox2.
            Case 59
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' Case 93 is '}' (Asc 125) and case 61 is ']' (Asc 93). Both light Button18 with
            ' right5. Only the shifted case 93 adds Button54 and left5.
            Case 93
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            Case 61
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Case 92 is '|' (Asc 124) and case 60 is the backslash (Asc 92). Both light Button17
            ' with right5 in PictureBox2, and only '|' adds Button54 and left5.
            Case 92
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 60
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' The digits run from 16 ('0', Asc 48) to 25 ('9', Asc 57). Case 16 shares Button9
            ' with case 9 (')'), which adds Button54.
            Case 16
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Left-hand keys put the finger image in PictureBox1 and cs2 in PictureBox2.
            ' Right-hand keys put the finger image in PictureBox2 and cs1 in PictureBox1. Digits
            ' '1' to '5' take the left hand here and '6' to '0' the right.
            Case 17
                clearpicture()

                PictureBox1.Image = My.Resources.left5

                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 18
                clearpicture()
                ' The left-hand digits step through the images in this order: '1' left5, '2'
                ' left4, '3' left3, '4' left2, '5' left2. So '4' (case 20) and '5' (case 21) share
                ' left2 and differ only in the button, Button11 versus Button10.
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 19
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 20
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 21
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 22

                ' The right-hand digits use right2 for '6' (Button2) and '7' (Button7), right3 for
                ' '8' (Button4), right4 for '9' (Button3) and right5 for '0' (Button9). Each
                ' matching shifted symbol reuses the same image.
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 23
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 24
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 25
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Case 64 is '`' (Asc 96). Case 94, '~' (Asc 126), lights the same Button1 plus
            ' Button43.
            Case 64
                ' '`' uses left5, the same image as '1', 'a', 'q' and 'z', and lights Button1. It
                ' follows the left-hand rule, so cs2 goes to PictureBox2.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' '~' sits on the left-hand key Button1, so its shifted form uses Button43 with right5
            ' in PictureBox2. It does not use the Button54 and left5 pairing that right-hand
            ' symbols such as '{' get.
            Case 94
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' A shifted character on a left-hand key lights Button43 and puts right5 in
            ' PictureBox2. One on a right-hand key lights Button54 and puts left5 in PictureBox1.
            ' Case 1 is '!' (Asc 33) and shares Button14 with '1' (case 17).
            Case 1
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Case 32 is '@' (Asc 64) and shares Button13 with '2' (case 18).
            Case 32
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Cases 3 to 5 are '#', '$' and '%' (Asc 35 to 37). They share their buttons with '3'
            ' to '5' (cases 19 to 21).
            Case 3
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 4
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 5
                clearpicture()
                ' '%' keeps left2, the same image as '4', '5' and '$'. Only the key button tells
                ' it apart from case 4 ('$'), which lights Button11 instead of Button10.
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.right5


            ' Case 62 is '^' (Asc 94) and shares Button2 with '6' (case 22). Cases 6, 10, 8 and 9
            ' ('&', '*', '(', ')') follow the same pattern with '7' to '0'.
            Case 62
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 6
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 10 is '*' (Asc 42) and lights Button4 with right3, the same as '8' in case 24.
            ' The case numbers 6, 10, 8 and 9 are out of keyboard order because '(' and ')' sit at
            ' Asc 40 and 41, just below '*'.
            Case 10
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 8
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 9
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Case 11 is '+' (Asc 43). It shares Button5 with case 29, '=' (Asc 61), which is the
            ' unshifted partner.
            Case 11
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' '=' is unshifted, so it takes cs1 in PictureBox1. '+' in case 11 lights the same
            ' Button5 with right5 and differs only by adding Button54 and left5.
            Case 29
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' The lowercase letters run from 65 ('a') to 90 ('z'). Each uppercase letter sits
            ' exactly 32 lower, from 33 to 58, and must light the same button. For example, 'a'
            ' (65) and 'A' (33) both use Button29.
            Case 65
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 66
                clearpicture()
                ' Each lowercase letter's image is fixed in its own case here and must be copied
                ' unchanged into its uppercase case, 32 lower. For example, 'b' (66) uses left2
                ' and Button49, and 'B' (34) uses left2 and Button49 plus Button43.
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 67
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 68
                clearpicture()
                ' 'c', 'd' and 'e' (67, 68, 69) all use left3 but light Button51, Button31 and
                ' Button28. So the image alone does not identify a key, and the button is the
                ' distinguishing output.
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.cs2

            Case 69
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 70
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 71
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Case 72 ('h') is the first right-hand letter. Right-hand letters put their image in
            ' PictureBox2 and cs1 in PictureBox1. Their uppercase forms switch to Button54 and
            ' left5.
            Case 72
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 73
                clearpicture()
                ' 'i' (73) and 'k' (75) both use right3 but light Button20 and Button40.
                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 74
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 75
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' 'l' (76) and 'o' (79) both use right4, with Button33 and Button22. 'p' (80) is the
            ' only letter that uses right5.
            Case 76
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 77
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 78
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            Case 79
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 80
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' 'q' (81) shares left5 with 'a' and 'z'. These three are the only letters that use
            ' left5.
            Case 81
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 82
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 's', 'w' and 'x' (83, 87, 88) are the letters that use left4. They light Button39,
            ' Button24 and Button52.
            Case 83
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 84
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 85
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 86
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 87
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' This case sets PictureBox2 before lighting the button, unlike its neighbours. The
            ' order makes no difference because the three statements after clearpicture each touch
            ' a different control.
            Case 88
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                PictureBox2.Image = My.Resources.cs2
                Button52.BackColor = Color.FromArgb(130, 244, 107)

            Case 89
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 90
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Case 0 is the space character (Asc 32). It is the only case that uses left1.
            Case 0
                ' Space lights Button55 and sets cs2 in PictureBox2, so it follows the left-hand
                ' rule. Asc 32 has no shifted partner among the cases, so no Shift button is ever
                ' lit with it.
                clearpicture()
                PictureBox1.Image = My.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' The uppercase letters run from 'A' (33) to 'Z' (58). Each uses the same button and
            ' finger image as its lowercase case, plus the Shift button and the little-number
            ' image on the other hand.
            Case 33
                ' Each uppercase case must be kept in step with its lowercase case. Changing the
                ' button or image for 'a' in case 65 without also changing case 33 would give 'a'
                ' and 'A' different hints.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 34
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 35
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 36
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 37
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 38
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 39
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Case 40 ('H') is the first right-hand uppercase letter. From here to 'P' (48) the
            ' shifted pairing is Button54 with left5 in PictureBox1, the right-hand form of the
            ' rule.
            Case 40
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 41
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 42
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            Case 43
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 44

                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 45
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 46
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 47
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            Case 48
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' 'Q' (49) goes back to the left-hand pairing of Button43 and right5. 'R', 'S', 'T',
            ' 'V', 'W', 'X' and 'Z' follow it as well. 'U' (53) and 'Y' (57) are right-hand
            ' letters and use Button54 instead.
            Case 49
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 50
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 51
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 52
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 53
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 54
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 55
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 56
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 57
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' 'Z' mirrors 'z' (case 90), using left5 and Button53, then adds Button43 and right5.
            Case 58
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' These cases cover the remaining punctuation pairs, each sharing one key button.
            ' 31/15 ('?', '/') use Button44. 30/14 ('>', '.') use Button45. 28/12 ('<', ',') use
            ' Button46. 2/7 ('"', ''') use Button35. 26/27 (':', ';') use Button32. 63/13 ('_',
            ' '-') use Button6.
            Case 31
                ' '?' (Asc 63) lights Button54 and Button44 with right5. '/' in case 15 lights
                ' Button44 alone, with cs1 in PictureBox1.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '>' (Asc 62) uses right4 and Button45, the same image and button as '.' in case 14.
            Case 30
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '<' (Asc 60) uses right3 and Button46, matching ',' in case 12.
            Case 28
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' The unshifted punctuation cases put cs1 in PictureBox1, as the right-hand letters
            ' do. The images step down with the key: '/' takes right5, '.' right4 and ',' right3.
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
            ' The apostrophe (Asc 39) and the double quote in case 2 both use Button35 with
            ' right5. The double quote adds Button54 and left5.
            Case 7
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 2
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' ':' (Asc 58) and ';' in case 27 share Button32 and right5. Only ':' adds Button54
            ' and swaps cs1 for left5.
            Case 26
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '-' (Asc 45) lights Button6 with right5. '_' (Asc 95) in case 63 is its shifted
            ' partner and adds Button54 and left5 in PictureBox1.
            Case 13
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 63
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

        End Select

        ' The result carries no information. Every path, matched or unmatched, returns 0.
        Return 0
    End Function
End Class
