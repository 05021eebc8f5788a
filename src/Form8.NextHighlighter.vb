Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lights the key or keys for the character at index i of RichTextBox1 and sets both hand
    ''' pictures to match. Every lit key gets the same color, RGB 130, 244, 107. The function has no
    ''' declared type, so callers receive its result as Object.
    ''' </summary>
    Private Function nhighliter()
        ' ch and chars are locals, so each call reads RichTextBox1.Text afresh, and an edit made
        ' to the box between two calls is seen by the next one.
        Dim ch As Char
        ' ToCharArray builds a new array of the whole text on every call, so the cost of each
        ' highlight grows with the length of the text.
        Dim chars() As Char = RichTextBox1.Text.ToCharArray
        ' Once the last character is typed (i at the end) there is no key left to light.
        If i >= chars.Length Then Return 0
        ' The check above only stops an index at or past the end, so a caller must keep i at zero
        ' or more; a negative i reaches this line and throws IndexOutOfRangeException.
        ch = chars(i)

        ' The Select below tests code - 32, but code itself keeps the full character code, and the
        ' space case reads it again.
        Dim code As Integer
        ' Asc returns the character's code, which for printable ASCII is the plain ASCII value,
        ' e.g. "[" is 91.
        code = Asc(ch)

        ' Each case value is the character code minus 32, so Case N stands for the character with
        ' code N + 32. For example, "a" (97) is Case 65, a space (32) is Case 0 and "~" (126) is
        ' Case 94. Codes below 32, such as a tab or a line break, give negative values, and codes
        ' above 126 give values over 94. Neither matches any case, so no key is lit and the
        ' pictures are left as they were.
        Select Case code - 32
            ' A shifted character and its unshifted partner on the same key light the same button.
            ' For example, "{" (Case 91) and "[" (Case 59) both use Button19, and the shifted one
            ' also lights Button54 or Button43 as Shift, so moving a key to another button means
            ' editing both cases of the pair. In most shifted cases the Shift button is on the
            ' side opposite the key. Right-hand keys add Button54 and set PictureBox1 to left5;
            ' left-hand keys add Button43 and set PictureBox2 to right5. In these cases both
            ' pictures show a hand instead of an idle image.
            Case 91
                ' Every case below assigns both PictureBox1.Image and PictureBox2.Image and sets
                ' at least one button's BackColor. Together the cases cover each value from 0 to
                ' 94, so any printable ASCII character changes both pictures. Visual Basic runs
                ' only the first Case whose value matches and never falls through to the next one,
                ' so a case added later with a value already in use would never run.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                ' The two color assignments in this case don't depend on each other, so their
                ' order has no effect; both come after clearpicture, so they are not undone by
                ' anything it sets.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' Every case that lights Button54 puts left5 on PictureBox1, and every case that
                ' lights Button43 puts right5 on PictureBox2, so each Shift button always comes
                ' with the same picture on the other side.
                PictureBox1.Image = My.Resources.left5
            ' In an unshifted case the typing hand gets a finger image and the other picture gets
            ' its idle image: cs1 on PictureBox1, cs2 on PictureBox2.
            Case 59
                ' clearpicture is called first here and in each case from the top of the Select
                ' down to Case 29. Anything it changes happens before this case sets its own
                ' images and color, so where both touch the same property the assignments after it
                ' win.
                clearpicture()
                PictureBox2.Image = My.Resources.right5

                ' Compared with Case 91, this case only drops Button54 and puts cs1 in place of
                ' left5 on PictureBox1; the key button and the right5 image on PictureBox2 are the
                ' same.
                PictureBox1.Image = My.Resources.cs1

                Button19.BackColor = Color.FromArgb(130, 244, 107)
            ' Case 93 is "}" (125) and Case 61 below is "]" (93), the pair on Button18; like the
            ' "[" pair, both keep right5 on PictureBox2.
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

            ' Case 92 is "|" (124) and Case 60 is "\" (92), both on Button17.
            Case 92
                ' As with the bracket pairs, the shifted "|" and the plain "\" differ only in
                ' Button54 and in PictureBox1 getting left5 rather than cs1.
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

            ' Cases 16 to 25 are the digits "0" to "9" (codes 48 to 57). "1" to "5" show a
            ' left-hand image on PictureBox1, and "6" to "9" and "0" show a right-hand image on
            ' PictureBox2.
            Case 16
                ' Case 16 is "0" (48) on Button9, and Case 9 further down is ")" on the same
                ' button. The digit row runs Button14, Button13, Button12, Button11 and Button10
                ' for "1" to "5", and Button2, Button7, Button4, Button3 and Button9 for "6" to
                ' "0".
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.cs1

            ' For "1" to "5" PictureBox1 gets left5, left4, left3, left2 and left2, so "4" and "5"
            ' share an image, and each of these digits puts cs2 on PictureBox2.
            Case 17
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox2.Image = My.Resources.cs2
            Case 18
                clearpicture()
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
            ' For "6" to "9" and "0" PictureBox2 gets right2, right2, right3, right4 and right5,
            ' so "6" and "7" share an image, and each puts cs1 on PictureBox1.
            Case 22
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

            ' Case 64 is "`" (96) and Case 94 is "~" (126); both light Button1, and "~" adds
            ' Button43.
            Case 64
                ' "`" (96) gives Case 64, lights Button1 and sets left5, the same image as "1",
                ' "a", "q" and "z".
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' Case 94 follows the pattern of the shifted keys on PictureBox1's side: the unshifted
            ' key's button and image are kept, Button43 is added, and right5 replaces cs2 on
            ' PictureBox2.
            Case 94
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' Cases 1, 32, 3, 4 and 5 are "!", "@", "#", "$" and "%", the shifted forms of "1" to
            ' "5". "@" is code 64, so its case is 32, not 2. Case 2 is the double quote (34).
            Case 1
                ' Each shifted digit copies its digit's button and PictureBox1 image, then adds
                ' Button43 and swaps cs2 for right5. For example, "!" (33) is Case 1 and uses
                ' Button14 with left5, just as "1" does in Case 17.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' Case 32 sits among Cases 1, 3, 4 and 5 although its value is far from theirs. The
            ' position of a case has no effect here because no two cases share a value.
            Case 32
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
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
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' Cases 62, 6, 10, 8 and 9 are "^", "&", "*", "(" and ")". They reuse the buttons of
            ' "6", "7", "8", "9" and "0" with Button54 added.
            Case 62
                ' Each of these keeps the PictureBox2 image of its digit, so "^" shows right2 like
                ' "6" and ")" shows right5 like "0", and puts left5 on PictureBox1 where the digit
                ' had cs1.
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
            ' Case 10 is "*" (42) on Button4 with right3, matching "8". These three cases come in
            ' the order "*", "(", ")", not by case value, which has no effect on which one runs.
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

            ' Case 63 "_" and Case 11 "+" share Button6 and Button5 with "-" (Case 13) and "="
            ' (Case 29) further down.
            Case 63
                ' All four keys of this group set right5 on PictureBox2. The shifted two add
                ' Button54 with left5, and the plain ones put cs1 on PictureBox1.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 11
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' Case 29 and Case 13, the "-" key near the end, light different buttons but both set
            ' right5 and cs1; only Case 29 calls clearpicture first.
            Case 29
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Cases 65 to 90 are lowercase "a" to "z". From this case on, none of the cases calls
            ' clearpicture; each one changes only the buttons and pictures it assigns itself.
            Case 65
                ' For example, "a" (97) gives 97 - 32 = 65, lights Button29 and sets left5, while
                ' "A" (65) gives Case 33, which lights Button29 again together with Button43.
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' "b" (98) is Case 66 on Button49 with left2. Each letter's image is repeated in the
            ' case for its capital, so changing a letter's image means editing both cases.
            Case 66
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 67
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 68
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' "e" (101) is Case 69 on Button28 with left3, the image that "c" and "d" also use;
            ' "E" in Case 37 repeats it.
            Case 69
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 70
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 71
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' "h" (104) is the first letter in this run that sets an image on PictureBox2. Each
            ' such letter pairs a right image with cs1, and its capital pairs the same right image
            ' with Button54 and left5; "H" in Case 40 keeps right2 and Button34.
            Case 72
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 73
                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 74
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 75
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' "l" (108) is Case 76 on Button33 with right4, the same image that "o" (Case 79) and
            ' "." (Case 14) use.
            Case 76
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 77
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 78
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 79
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' "p" (112) is Case 80, the only lowercase letter that sets right5 on PictureBox2.
            Case 80
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "q" (113) is Case 81 on Button16 with left5. Of Cases 81 to 90, only "u" (Case 85)
            ' and "y" (Case 89) set a hand image on PictureBox2 rather than on PictureBox1.
            Case 81
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 82
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 83
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 84
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 85
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 86
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' "w" (119) and "x" (120) both use left4, the same image as "s" (Case 83) and "2"
            ' (Case 18).
            Case 87
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 88
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 89
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' "z" (122) is Case 90, the last letter, on Button53 with left5, the same image as "a"
            ' and "q".
            Case 90
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
                '31+32=63
            Case 0
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then


                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1
                Else

                    ' Both branches light Button55 and differ only in which picture gets a hand
                    ' image: left1 with cs2 here, right1 with cs1 in the other branch. left1 and
                    ' right1 appear in no other case.
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2
                End If


            ' Cases 33 to 58 are uppercase "A" to "Z". Each lights its lowercase letter's button
            ' plus a Shift button.
            Case 33
                ' "A" (65) is Case 33, 32 below the lowercase Case 65. The same gap of 32 holds
                ' for every letter, so the capital of the letter in Case N is in Case N - 32.
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 34
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 35
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 36
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 37
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 38
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 39
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' "H" (72) is Case 40. It and "I", "J", "K", "L", "M", "N", "O", "P", "U" and "Y"
            ' light Button54, and the other fifteen capitals light Button43.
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
            ' "P" (80) is Case 48 and keeps right5 like "p", the only capital lit with Button54
            ' whose key image on PictureBox2 is the same right5 that the Button43 capitals put
            ' there.
            Case 48
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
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
            ' "U" (85) is Case 53. It sits between "T" and "V" in the Select, yet it uses Button54
            ' and left5 because "u" is one of the letters that put their image on PictureBox2.
            Case 53
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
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
            Case 58
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Cases 31, 30 and 28 are "?", ">" and "<", the shifted partners of "/" (Case 15), "."
            ' (Case 14) and "," (Case 12) below, on Button44, Button45 and Button46.
            Case 31
                ' Each pair in this group keeps its unshifted image on PictureBox2: right5 for "?"
                ' and "/", right4 for ">" and ".", and right3 for "<" and ",".
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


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

            ' Case 15 is "/" (47). Like each unshifted punctuation case from here to the end, it
            ' puts cs1 on PictureBox1 and lights only its key button.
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

            ' Case 7 is the single quote (39) and Case 2 the double quote (34); both light
            ' Button35.
            Case 7
                ' The double quote adds Button54 and swaps cs1 for left5, the same change made for
                ' every shifted key whose image is on PictureBox2.
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.cs1
            Case 2
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            ' Case 26 is ":" (58) and Case 27 is ";" (59); both light Button32.
            Case 26
                ' ":" and ";" follow that pattern on Button32, with right5 on PictureBox2 in both
                ' cases.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 27

                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Case 13 is "-" (45) on Button6, the button that "_" in Case 63 also lights. Being
            ' last has no effect on matching, since each case value is compared only with code -
            ' 32.
            Case 13

                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

        End Select

        ' The result is 0 whether or not any case matched, so callers can't tell from it whether a
        ' key was lit.
        Return 0
    End Function




End Class
