Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Highlights the key buttons and finger pictures for the character at index i of RichTextBox1.
    ''' PictureBox1 only ever gets a left-hand image or cs1, and PictureBox2 only a right-hand image
    ''' or cs2. cs1 and cs2 fill the side that gets no finger picture.
    ''' </summary>
    Private Function nhighliter()
        ' currentChar receives the one character this call lights, and chars is a new array from
        ' ToCharArray, so later edits to RichTextBox1 do not change the character looked up here.
        Dim currentChar As Char
        Dim chars() As Char
        chars = RichTextBox1.Text.ToCharArray
        ' i is from 0 to Text.Length - 1, or equals Text.Length once the last character is typed:
        ' then there is no key left to light. ToCharArray copies the whole text on every call, so
        ' each call costs time in proportion to the text length.
        If i = chars.Length Then Return 0
        ' Reads position i, while dehighlighter reads i - 1 and colours with 186, 208, 246. So
        ' with the same i, the two methods mark neighbouring characters in different colours. For
        ' example, text "ab" with i = 1 reads 'b' here and 'a' there, and i = 2 returns 0 at the
        ' check above. Empty text with i = 0 also returns there. A negative i, or an i above
        ' Text.Length, passes the check and makes this index throw IndexOutOfRangeException.
        currentChar = chars(i)
        ' code keeps the full character code. Only the Select expression subtracts 32, so code
        ' itself is never shifted.
        Dim code As Integer
        ' Asc returns the code in the system ANSI code page, which agrees with ASCII for the
        ' printable range 32 to 126 handled below. A character with no matching case, such as a
        ' line break (code 10, selector -22) or a tab, falls through because there is no Case
        ' Else. Nothing on screen is changed by this call in that case.
        code = Asc(currentChar)
        ' Subtracting 32 makes space 0, so each case value is the ASCII code minus 32. For
        ' example, 'a' (97) is 65, 'A' (65) is 33, '0' (48) is 16 and '{' (123) is 91.
        Select Case code - 32
            'Letter highliter 1
            Case 91
                ' '{' (123) is shifted. It lights Button54 with Button19 and shows left5 beside
                ' the right-hand finger. Its unshifted key '[' is case 59, which lights Button19
                ' alone. Every shifted symbol follows this pairing: it lights the same key button
                ' as its unshifted partner, plus Button54 or Button43.
                clearpicture()
                ' The picture and button lines inside a case each set a different control, so
                ' their order within the case does not change what is shown.
                PictureBox2.Image = My.Resources.right5
                ' Every highlight uses the same RGB (130, 244, 107). Changing the colour means
                ' changing it in each case.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 59
                ' '[' (91) is the unshifted partner of case 91. It lights the same Button19 with
                ' right5, but with no Shift button, so PictureBox1 takes cs1 instead of left5.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                PictureBox1.Image = My.Resources.cs1
                Button19.BackColor = Color.FromArgb(130, 244, 107)
            Case 93
                ' '}' (125) gives case 93 and pairs with ']' in case 61 through Button18, adding
                ' Button54 and left5.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 61
                ' ']' (93) gives case 61. It lights Button18 alone, with cs1 on the left side.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 92
                ' '|' (124) gives case 92, the shifted form of '\' in case 60. Both light
                ' Button17.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 60
                ' '\' (92) gives case 60. All six bracket, brace, backslash and bar cases show
                ' right5 on PictureBox2.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Digits '0' to '9' are cases 16 to 25 (ASCII 48 to 57). Each lights a single key
            ' button with no Shift button.
            Case 16
                ' '0' (48) is case 16. Button9 is the same button that ')' lights in case 9, which
                ' adds Button54 and left5.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 17
                ' '1' (49) starts the left-hand digits. From case 17 to case 21 the finger picture
                ' goes to PictureBox1 and cs2 fills PictureBox2.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 18
                ' '2' (50) uses left4 and Button13. '@' in case 32 reuses both and adds Button43.
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 19
                ' '3' (51) uses left3 and Button12, which are shared with '#' in case 3.
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 20
                ' '4' (52) and '5' (53), cases 20 and 21, both show left2 but light different
                ' buttons, Button11 and Button10.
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
                ' '6' (54) moves to the right side. Cases 22 to 25 set PictureBox2 and put cs1 on
                ' PictureBox1, and '6' and '7' both use right2.
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 23
                ' '7' (55) lights Button7, which '&' in case 6 also lights.
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 24
                ' '8' (56) shows right3 and lights Button4, shared with '*' in case 10.
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 25
                ' '9' (57) shows right4 and lights Button3, shared with '(' in case 8.
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            'Letter highliter 2
            Case 64
                ' Case 64 is '`' (96) and case 94 is '~' (126); both use Button1.
                clearpicture()
                ' '`' lights Button1 with left5 and cs2, the same picture pair as '1' in case 17.
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 94
                ' '~' adds Button43 to the '`' key, and PictureBox2 then shows right5 instead of
                ' cs2.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' From here the shifted digit-row symbols follow. '!' (33) is case 1 and lights
            ' Button14, the same button as '1' in case 17. Button43 is lit because the key is on
            ' the left hand, so the right-hand picture shows right5.
            Case 1
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 32
                ' '@' is 64, so its case is 64 - 32 = 32, outside the 1 to 10 block where most
                ' other shifted digit symbols fall. It still lights Button13 like '2' in case 18.
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 3
                ' '#' (35) is case 3 and matches '3' in case 19: Button12 and left3.
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 4
                ' '$' (36) is case 4 and matches '4' in case 20: Button11 and left2.
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 5
                ' '%' (37) is case 5 and matches '5' in case 21: Button10 and left2.
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 62
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                ' '^' (94) is on the right hand, so Button54 is lit and the left-hand picture
                ' shows left5.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 6
                ' '&' (38) is case 6. It keeps right2 and Button7 from '7' and adds Button54 with
                ' left5.
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 10
                ' '*' (42) is case 10, the shifted form of '8', so it keeps right3 and Button4.
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 8
                ' '(' (40) is case 8, the shifted form of '9', so it keeps right4 and Button3.
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            'Letter highlighter 3
            Case 9
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                ' ')' (41) and '_' (95, case 63) share buttons with '0' and '-'. '+' (43, case 11)
                ' shares Button5 with '=' (61, case 29).
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 63
                ' '_' (95) is case 63. With Button54 it reuses Button6, which '-' lights alone in
                ' case 13.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 11
                ' '+' (43) is case 11 and lights Button5 with Button54, while '=' in case 29
                ' lights Button5 alone.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 29
                ' '=' (61) is case 29. With no Shift button, the left side gets cs1 rather than
                ' left5.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            'Left Colors
            Case 65
                ' Lowercase 'a' to 'z' are cases 65 to 90 (ASCII 97 to 122). Unlike the digit and
                ' symbol cases above, none of the cases from here down calls clearpicture().
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 66
                ' 'b' (98) is case 66. Each lowercase case puts its finger picture on one side,
                ' puts cs1 or cs2 on the other, and lights exactly one key button.
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 67
                ' 'c', 'd' and 'e' (cases 67 to 69) all show left3, and light Button51, Button31
                ' and Button28 in turn.
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 68
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 69
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 70
                ' 'f' and 'g' (cases 70 and 71) both show left2, as 'b' does.
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 71
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            'Right Colors
            Case 72
                ' 'h' (104) is case 72, the first lowercase case that sets PictureBox2. The
                ' lowercase cases that do so are 72 to 80, 85 and 89.
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 73
                ' 'i' (105) shows right3 and lights Button20. 'k' in case 75 also uses right3.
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
            Case 76
                ' 'l' (108) shows right4, as does 'o' (111) in case 79.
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
            Case 80
                ' 'p' (112) is case 80 and is the only lowercase letter shown with right5.
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            'Left Colors
            Case 81
                ' 'q' (113) goes back to the left side with left5, like 'a' in case 65 and 'z' in
                ' case 90.
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 82
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 83
                ' 's' (115) shows left4, as 'w' and 'x' do in cases 87 and 88.
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 84
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            'Right Colors
            Case 85
                ' 'u' (117) is case 85, a right-hand case between left-hand ones, so PictureBox2
                ' gets right2 and PictureBox1 gets cs1.
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            'Left Colors
            Case 86
                ' 'v' (118) is case 86 and shows left2 with Button50.
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 87
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 88
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            'Right Colors
            Case 89
                ' 'y' (121) is case 89 and shows right2 with Button25.
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            'Left Colors
            Case 90
                ' 'z' (122) is case 90, the last lowercase case, with left5 and Button53.
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' Space (ASCII 32) gives selector 0. Button55 is lit in both branches; the If only
            ' decides which side shows the thumb picture and which shows the blank one.
            Case 0
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 _
                Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 _
                Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then
                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1
                Else
                    ' left1 and right1 appear nowhere else in this function, so space is the only
                    ' character that uses them.
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2
                End If
            ' Uppercase 'A' to 'Z' are cases 33 to 58 (ASCII 65 to 90). Each lights the same key
            ' button as its lowercase case, which is 32 higher, plus a Shift button. Keys
            ' with a left-hand finger picture pair with Button43 and right5, and right-hand keys
            ' pair with Button54 and left5.
            Case 33
                ' 'A' (65) is case 33. Unlike the lowercase cases, every uppercase case 33 to 58
                ' puts finger pictures on both PictureBox1 and PictureBox2 and never uses cs1 or
                ' cs2.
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
            Case 40
                ' 'H' (72) is case 40, the first uppercase case with Button54. The cases that use
                ' Button54 are 40 to 48, 53 and 57, matching the lowercase cases that set
                ' PictureBox2 once 32 is added.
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
            Case 48
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 49
                ' 'Q' (81) is case 49 and goes back to Button43, with left5 on PictureBox1.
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
            Case 53
                ' 'U' (85) is case 53 and uses Button54 with right2, matching 'u' in case 85.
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
                ' 'Y' (89) is case 57 and uses Button54 with right2, like 'y' in case 89.
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 58
                ' 'Z' (90) is case 58, the last uppercase case, and lights Button43 and Button53.
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '?' (63) is the shifted form of '/' in case 15, which lights Button44 alone. Cases
            ' 30 and 28 are '>' and '<', the shifted forms of '.' and ',' in cases 14 and 12.
            Case 31
                ' '?' and '/' in case 15 both show right5 and light Button44. Only Button54 and
                ' left5 tell them apart.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 30
                ' '>' (62) is case 30 and keeps right4 and Button45 from '.' in case 14.
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 28
                ' '<' (60) is case 28 and keeps right3 and Button46 from ',' in case 12.
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 15
                ' '/' (47) is case 15. It has no Shift button, so cs1 fills PictureBox1.
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 14
                ' '.' (46) is case 14, with right4 and Button45.
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 12
                ' ',' (44) is case 12, with right3 and Button46.
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Case 7 is the apostrophe (39) and case 2 the double quote (34); both light Button35.
            Case 7
                ' The apostrophe lights Button35 alone, with right5 and cs1.
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 2
                ' The double quote adds Button54 and left5 to the apostrophe's Button35 and
                ' right5.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' Case 26 is ':' (58) and case 27 is ';' (59); both light Button32.
            Case 26
                ' ':' adds Button54 and left5 to the Button32 and right5 that ';' uses.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                ' ';' lights Button32 alone, and cs1 fills the left side.
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Case 13 is '-' (45). '_' in case 63 lights the same Button6 together with Button54.
            Case 13
                ' '-' lights Button6 with right5 and cs1. The highest case value in this Select is
                ' 94, which is '~' at code 126, so no code above 126 matches any case.
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
        End Select
        ' The result is 0 on every path. The function has no As clause, so its return type is
        ' Object.
        Return 0
    End Function
End Class
