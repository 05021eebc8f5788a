Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lights the key button for the character at position i of RichTextBox1 and sets both hand
    ''' pictures. PictureBox1 only ever receives a left image or cs1, and PictureBox2 only a right
    ''' image or cs2. The function is declared without an As clause, so it returns Object.
    ''' </summary>
    Private Function highlighter()
        ' Both this function and dehighlighter read the shared field i, but here it is a
        ' zero-based index while dehighlighter reads chars(i - 1). For the same i they act on
        ' neighbouring characters: with text "abc" and i = 1, this function lights the key for 'b'
        ' and dehighlighter the key for 'a'. Neither function assigns i, so the code that sets it
        ' decides which character each one sees.
        Dim ch As Char
        Dim chars As Char() = RichTextBox1.Text.ToCharArray
        ' i is used as a zero-based index into the text and must lie from 0 to Length - 1. With
        ' empty text, or with i at or past the end, chars(i) throws IndexOutOfRangeException before
        ' anything on screen changes.
        ch = chars(i)
        ' Asc gives the character code, and subtracting 32 moves space to 0, so each case value is
        ' a code minus 32. For example, 'a' (97) gives 65, 'A' (65) gives 33, '0' (48) gives 16
        ' and '~' (126) gives 94. Printable characters from space to '~' therefore span cases 0 to
        ' 94. A character outside that range matches no case: a line break (10) gives -22, a tab
        ' (9) gives -23, and non-ASCII letters also miss. For those, nothing is cleared or lit,
        ' and the previous highlight stays on screen.
        Select Case Asc(ch) - 32
            ' A shifted character lights the same button as the unshifted character on that key.
            ' Here '{' (123) and '[' (91, at Case 59) both light Button19. A second button,
            ' Button54 or Button43, is lit with it as the Shift key. In shifted cases the hand
            ' that does not type the key gets left5 or right5 instead of cs1 or cs2. In most cases
            ' Button54 goes with a right image on PictureBox2 and Button43 with a left image on
            ' PictureBox1.
            Case 91
                ' This call comes before the new images and colours are assigned, so whatever it
                ' resets cannot override them.
                clearpicture()

                ' '{' is code 123, and 123 - 32 gives this case value 91. PictureBox2 gets right5,
                ' the same image as unshifted '[' at Case 59, because both come from one key; the
                ' shifted version differs only in Button54 and the image on PictureBox1.
                PictureBox2.Image = My.Resources.right5
                ' The three-argument Color.FromArgb builds an opaque colour (alpha 255) from red
                ' 130, green 244, blue 107. The same literal is repeated in every case, so
                ' changing the highlight colour means changing each occurrence.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' dehighlighter colours this same Button19 for '{' and '[', but with its own
                ' colour literal, so after both functions run the button's colour shows which of
                ' them ran last.
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' Checked case by case, each case assigns both PictureBox1 and PictureBox2, so
                ' when a case matches neither hand picture carries over from the previous
                ' character.
                PictureBox1.Image = My.Resources.left5
            ' '[' is code 91, giving 59.
            Case 59
                clearpicture()

                PictureBox2.Image = My.Resources.right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' Checked case by case, each unshifted case that puts a right image on PictureBox2
                ' puts cs1 on PictureBox1, and each unshifted case that puts a left image on
                ' PictureBox1 puts cs2 on PictureBox2; cs1 and cs2 appear in no shifted case.
                PictureBox1.Image = My.Resources.cs1

            ' '}' (125) gives 93 and shares Button18 with ']' at Case 61.
            Case 93
                clearpicture()


                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' '}' lights Button18, the key of ']', and is laid out like '{' above: right5,
                ' Button54 and left5.
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 61
                clearpicture()

                PictureBox2.Image = My.Resources.right5
                ' ']' is code 93, so 93 - 32 lands here at 61; the case value 93 itself belongs to
                ' '}' above.
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' '|' (124) gives 92 and shares Button17 with '\' (92), which gives 60 at Case 51.
            Case 92
                clearpicture()


                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' The case value 92 for '|' equals the code of backslash, but backslash is matched
                ' at Case 60, so case values must always be read as code minus 32.
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 60
                clearpicture()

                PictureBox2.Image = My.Resources.right5
                ' Backslash lights Button17 with right5 and cs1; '|' uses the same right image, so
                ' the two differ only in Button54 and the PictureBox1 image.
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Digits '0' to '9' (48 to 57) arrive as cases 16 to 25. Each digit's button is also
            ' lit by its shifted symbol: '1' here uses Button14, as does '!' at Case 1.
            Case 16
                clearpicture()

                PictureBox2.Image = My.Resources.right5
                ' '0' (48) gives 16 and shares right5 with ')' at Case 9, so the digit and its
                ' shifted symbol show the same right image.
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 17
                clearpicture()

                ' '1' (49) gives 17. The digits '1' to '5' set PictureBox1 to left5, left4, left3,
                ' left2 and left2 in turn, with cs2 on PictureBox2 each time.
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

                ' '5' reuses left2 from '4' at Case 20; the two differ only in the lit button,
                ' Button10 here and Button11 there.
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 22
                clearpicture()

                ' '6' (54) gives 22 and is the first digit whose image goes to PictureBox2. '6'
                ' and '7' use right2, '8' right3, '9' right4 and '0' right5, and their shifted
                ' symbols at cases 62, 6, 10, 8 and 9 use the same images.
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
            ' '`' (96) gives 64 and shares Button1 with '~' (126) at Case 94.
            Case 64
                clearpicture()

                ' '`' sets left5 with cs2, like 'a', 'q' and 'z'; '~' at Case 94 keeps left5 and
                ' adds Button43.
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 94
                clearpicture()

                PictureBox1.Image = My.Resources.left5
                ' Checked case by case, every case that lights Button43 sets PictureBox2 to
                ' right5, and every case that lights Button54 sets PictureBox1 to left5, so the
                ' picture for the Shift side is fixed whichever key is shifted.
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '!' (33) gives 1, the first of the shifted digit symbols.
            Case 1
                clearpicture()

                PictureBox1.Image = My.Resources.left5
                ' '!' keeps left5 from '1' at Case 17 and adds Button43 and right5, following the
                ' pairing above.
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '@' is code 64, so it lands at 32, away from '!' to '%' at 1 to 5. It shares
            ' Button13 with '2'.
            Case 32
                clearpicture()

                ' '@' keeps left4 from '2' at Case 18, so only Button43 and the PictureBox2 image
                ' differ from that case.
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 3
                clearpicture()

                ' '#' (35) gives 3 and keeps left3 from '3'. The value 2 is '"', which is handled
                ' with the quote key near the end of the Select.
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

                ' '%' (37) gives 5 and uses left2, as '5' does at Case 21.
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '^' is code 94, so it lands at 62. It shares Button2 with '6'.
            Case 62
                clearpicture()

                ' '^' keeps right2 from '6' at Case 22 and adds Button54 and left5.
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 6
                clearpicture()

                ' '&' (38) gives 6 and lights Button7, the key of '7' at Case 23. Checked case by
                ' case, each value from 0 to 94 appears in exactly one Case, so the order of the
                ' cases never changes which one runs and every printable ASCII character has a
                ' branch.
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '*' (42) gives 10 and shares Button4 with '8'. '(' (40) and ')' (41) follow as 8 and
            ' 9, for the keys of '9' and '0'.
            Case 10
                clearpicture()

                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 8
                clearpicture()

                ' '(' (40) gives 8 and lights Button3 with right4, as '9' does at Case 25.
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 9
                clearpicture()

                ' ')' (41) gives 9 and lights Button9 with right5, as '0' does at Case 16.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '+' (43) gives 11 and shares Button5 with '=' (61), which gives 29 below.
            Case 11
                clearpicture()

                PictureBox2.Image = My.Resources.right5
                ' '+' lights Button5 with right5; '=' below uses the same button and image without
                ' Button54.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 29
                clearpicture()

                ' '=' (61) gives 29. The case value 61 further up is ']', not '=', because the
                ' Select works on the code minus 32.
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Lowercase 'a' to 'z' (97 to 122) are cases 65 to 90, one case per letter with no
            ' Shift button.
            Case 65
                clearpicture()

                ' 'a' (97) gives 65. The code of 'A' is also 65, but 'A' lands at 33, so a case
                ' value here never equals the character's own code.
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 66
                clearpicture()

                ' 'b' (98) gives 66. left2 is shared by 'b', 'f', 'g', 'r', 't' and 'v'; the other
                ' six-letter group is right2, with 'h', 'j', 'm', 'n', 'u' and 'y'.
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 67
                clearpicture()

                ' 'c', 'd' and 'e' all use left3, as does '3' at Case 19.
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 68

                clearpicture()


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
            Case 72
                clearpicture()


                ' 'h' (104) gives 72 and is the first letter case that puts its image on
                ' PictureBox2.
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 73
                clearpicture()

                ' 'i' and 'k' use right3, as do '8' and ','.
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
            Case 76
                clearpicture()

                ' 'l' and 'o' use right4, as do '9' and '.'.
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

                ' 'p' uses right5, the image shared by the unshifted '0', '-', '=', '[', ']',
                ' backslash, ';', the apostrophe and '/'.
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 81
                clearpicture()
                ' 'q' (113) gives 81 and shares left5 with 'a' and 'z'; Button16 lit here is lit
                ' again by 'Q' at Case 49.
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 82
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 83
                clearpicture()
                ' 's', 'w' and 'x' use left4, the same image as '2'.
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
            Case 88
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 89
                clearpicture()
                ' 'y' (121) gives 89 and uses right2 on PictureBox2, while 't' at Case 84 uses
                ' left2 on PictureBox1.
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 90
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' Space (32) gives 0. It is the only case that uses left1 and Button55.
            Case 0
                clearpicture()
                ' Space gives 0 because the offset of 32 is its own code. It sends left1 to
                ' PictureBox1 and cs2 to PictureBox2, so for the pictures it is handled like an
                ' unshifted key on the PictureBox1 side.
                PictureBox1.Image = My.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' Uppercase 'A' to 'Z' (65 to 90) are cases 33 to 58. Each lights the same letter
            ' button as its lowercase case, 32 higher: 'A' here and 'a' at Case 65 both light
            ' Button29.
            Case 33
                clearpicture()

                ' The uppercase block keeps each lowercase image on the same picture box, replaces
                ' cs1 or cs2 on the other box with left5 or right5, and adds one Shift button. For
                ' example 'B' (66) gives 34 and keeps left2 from 'b' at Case 66.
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
            Case 40
                clearpicture()

                ' 'H' (72) gives 40 and keeps right2 from 'h' at Case 72; it lights Button54, as
                ' every case does whose key image is on PictureBox2.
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

                ' 'K' keeps right3 from 'k' at Case 75.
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

                ' 'O' (79) gives 47, and 'o' (111) gives 79; the two case values differ by 32, the
                ' same gap as between upper- and lowercase codes.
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

                ' 'S' (83) gives 51 and keeps left4 from 's'. Case 51 is not backslash, which is
                ' code 92 and lands at 60.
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

                ' 'U' lights Button54, and so does 'Y' below, while 'T' at Case 52 lights
                ' Button43; the Shift button follows which box holds the letter's image.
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
            Case 58
                clearpicture()

                ' 'Z' (90) gives 58, the last uppercase case, and keeps left5 from 'z'.
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' '?' (63) gives 31 and shares Button44 with '/' (47), which gives 15.
            Case 31
                ' '?' keeps right5 from '/' at Case 15 and adds Button54 and left5.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '>' (62) gives 30 and shares Button45 with '.' (46), which gives 14.
            Case 30
                ' '>' keeps right4 from '.' at Case 14 and adds Button54 and left5.
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '<' (60) gives 28 and shares Button46 with ',' (44), which gives 12.
            Case 28
                ' '<' keeps right3 from ',' at Case 12 and adds Button54 and left5.
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 15
                ' '/' (47) gives 15 and lights Button44 with right5 and cs1.
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 14
                ' '.' (46) gives 14 and lights Button45 with right4 and cs1.
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 12
                ' ',' (44) gives 12 and lights Button46 with right3 and cs1.
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' The apostrophe (39) gives 7 and shares Button35 with '"' (34), which gives 2.
            Case 7
                ' The apostrophe is code 39, so it lands at 7, between '&' at 6 and '(' at 8, far
                ' from the other unshifted keys that use right5.
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 2
                ' '"' (34) gives 2 and adds Button54 and left5 to the apostrophe's Button35 and
                ' right5.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' ':' (58) gives 26 and shares Button32 with ';' (59), which gives 27.
            Case 26
                ' ':' keeps right5 from ';' below and adds Button54 and left5.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                ' ';' (59) gives 27 and lights Button32 with right5 and cs1.
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '-' (45) gives 13 and shares Button6 with '_' (95), which gives 63.
            Case 13
                ' '-' (45) gives 13 and lights Button6 with right5 and cs1.
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 63
                ' '_' (95) gives 63, the last case in the Select; it adds Button54 and left5 to
                ' the Button6 and right5 of '-'.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

        End Select

        ' The result is always 0 whichever branch ran, including when no case matched.
        Return 0
    End Function


End Class
