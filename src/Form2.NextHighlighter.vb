' Shows which key to press next by reading the character at index i in RichTextBox1, turning it
' into its character code with Asc, and lighting the matching Button controls light green while
' loading hint images into PictureBox1 and PictureBox2. One Select Case in nhighliter does all the
' work, and every branch sets both picture boxes. The index i is read here but never changed, so
' whatever advances it decides when the hint moves on. Shifted characters light the same button as
' their unshifted partner plus a second one: Button43 when PictureBox1 holds the numbered image,
' or Button54 when PictureBox2 does. In a shifted case the opposite box shows left5 or right5 in
' place of cs1 or cs2. The function returns 0 whatever it does.
Imports ixralin.PolyBezier
Imports System.Media
Imports System.Threading.Thread
Imports System.Drawing.Printing
Imports ixralin.syllabus

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments, so the position comes from i and the text from RichTextBox1, and i must
    ''' already point at the next character before the call. Calling it again after i moves updates
    ''' the hint. It has no As clause, so it returns an Object, and both exit paths return 0, so its
    ''' result carries no information about what was lit.
    ''' </summary>
    Private Function nhighliter()
        ' Holds the single character at position i; only its code is used below to choose a
        ' branch.
        Dim ch As Char
        ' The text is copied into a new array on every call, so the hint always follows the
        ' current contents of the box. i lies between 0 and the text length minus 1, or equals
        ' the length once the last character is typed: then there is no key left to light.
        Dim chars() As Char = RichTextBox1.Text.ToCharArray()
        ' This test catches i equal to the length before the index is used, because chars(i) would
        ' throw there. An empty box has length 0, so with i at 0 the function leaves at once and
        ' nothing is cleared or lit.
        If i = chars.Length Then Return 0
        ' Only the exact-length case is caught above, so a negative i, or an i past the length,
        ' raises IndexOutOfRangeException on this line.
        ch = chars(i)
        ' For the ASCII range Asc gives the standard code, so 'a' gives 97 and 'A' gives 65. A
        ' code that matches no Case falls through the Select and leaves the previous display as it
        ' was. Examples are a tab (9), the line feed (10) of a new line in the box, and any
        ' character above 126, such as an accented letter, because every Case lies between 32 and
        ' 126.
        Dim code As Integer = Asc(ch)
        ' Each branch lights one or two buttons with Color.FromArgb(130, 244, 107), which is red
        ' 130, green 244 and blue 107 at full opacity. Each branch also assigns both PictureBox1
        ' and PictureBox2, so neither box keeps an image from an earlier character.
        Select Case code
            ' 123 is '{'. It lights Button19, the same button as '[' (91) below, adds Button54,
            ' and puts left5 in PictureBox1 in place of the cs1 that '[' uses.
            Case 123
                ' clearpicture is called before the new images and colours are set, so whatever it
                ' changes happens first and the lines that follow decide the final state.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '[' lights only Button19, with right5 in PictureBox2 and cs1 in PictureBox1.
            Case 91
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                PictureBox1.Image = My.Resources.cs1
                Button19.BackColor = Color.FromArgb(130, 244, 107)
            ' '}' (125) and ']' (93) both light Button18 with right5. Only the brace adds Button54
            ' and left5.
            Case 125
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)

                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' ']' is the unshifted partner of '}', so it leaves Button54 off and shows cs1 on the
            ' left.
            Case 93
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' '|' (124) and the backslash (92) follow the same pairing on Button17.
            Case 124
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)

                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' The backslash lights Button17 alone, with cs1 in PictureBox1.
            Case 92
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '0' (48) lights Button9 with right5. ')' (41) further down lights Button9 as well,
            ' together with Button54.
            Case 48
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


                'code for 1(one)  preess key
            Case 49
                clearpicture()
                ' The digits 1 to 5 put left5, left4, left3, left2 and left2 into PictureBox1 and
                ' cs2 into PictureBox2, so '4' and '5' share the left2 image but light different
                ' buttons (Button11 and Button10).
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
                'code for 2 press key
            Case 50
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
                'code for 3 press key
            Case 51
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

                'code for 4 press key
            Case 52
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

                'code for 5 press key
            Case 53
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
                'code for 6 press key
            Case 54
                clearpicture()
                ' From '6' on, the numbered image moves to PictureBox2 and PictureBox1 takes cs1,
                ' the reverse of '1' to '5'. Here '6' uses right2, '7' right2, '8' right3 and '9'
                ' right4.
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
                'code for 7 press key
            Case 55
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
                'code for 8 press key
            Case 56
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
                'code for 9 press key
            Case 57
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' The backtick (96) lights Button1 with left5 and cs2. '~' (126) below lights Button1
            ' too, and adds Button43 and right5.
            Case 96
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 126
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '!' (33) to '%' (37) repeat the images and buttons of '1' to '5' and add Button43,
            ' with right5 in place of cs2. For example, '#' (35) lights Button12 with left3, just
            ' as '3' does.
            Case 33
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 64
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 35
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 36
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 37
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '^' (94), '&' (38), '*' (42), '(' (40) and ')' (41) mirror '6' to '0' with Button54
            ' added and left5 in place of cs1. For example, '*' lights Button4 with right3, the
            ' same as '8'.
            Case 94
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 38
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 42
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 40
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 41
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '_' (95) shares Button6 with '-' (45), and '+' (43) shares Button5 with '=' (61). In
            ' both pairs the shifted form adds Button54 and left5.
            Case 95
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 43
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '=' lights only Button5, with right5 and cs1.
            Case 61
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Each lower-case letter from 97 to 122 lights one button. A letter either puts a left
            ' image in PictureBox1 and cs2 in PictureBox2, or a right image in PictureBox2 and cs1
            ' in PictureBox1. For example, 'a' sets left5 and lights Button29.
            Case 97
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' 'b' and 'c' (98, 99) use left2 and left3 with Button49 and Button51.
            Case 98
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 99
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' 'd' and 'e' both use left3, lighting Button31 and Button28 respectively.
            Case 100
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 101
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 102
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 103
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' 'h' (104) is the first letter here to use a right image: right2 with Button34, and
            ' cs1 on the left.
            Case 104
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 'i' (105) and 'k' (107) use right3 with Button20 and Button40, while 'j' (106) uses
            ' right2 with Button30.
            Case 105
                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 106
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 107
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 'l' (108) and 'o' (111) use right4, lighting Button33 and Button22.
            Case 108
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 109
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 110
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 111
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 'p' (112) is the only lower-case letter with right5, lighting Button21.
            Case 112
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 'q' (113) and 'z' (122) are the lower-case letters that use left5 besides 'a',
            ' lighting Button16 and Button53.
            Case 113
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 114
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 115
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 116
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' 'u' (117) and 'y' (121) use right2 with Button23 and Button25. 'v' (118) uses left2
            ' with Button50.
            Case 117
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 118
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' 'w' (119) and 'x' (120) use left4 with Button24 and Button52, the same image as 's'
            ' (115).
            Case 119
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 120
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 121
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 122
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' The space (32) is the only character that uses images numbered 1 (left1 or right1),
            ' and it lights Button55 in either branch.
            Case 32
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then
                    ' This branch puts right1 in PictureBox2 and cs1 in PictureBox1 beside
                    ' Button55.
                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1
                Else
                    ' This branch puts left1 in PictureBox1 and cs2 in PictureBox2 beside
                    ' Button55.
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2
                End If
            ' Capitals 65 to 90 light the same button as their lower-case letter plus one more.
            ' For example, 'A' lights Button29 like 'a' and adds Button43, and right5 replaces cs2
            ' in PictureBox2.
            Case 65
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 66
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 67
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 68
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 69
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 70
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 71
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' 'H' (72) shows the other side of the rule. Its image is in PictureBox2 (right2, like
            ' 'h'), so it adds Button54 and PictureBox1 takes left5.
            Case 72
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 73
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 74
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 75
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 76
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 77
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 78
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 79
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' 'P' (80) is the one capital with right5 in PictureBox2, so both picture boxes show a
            ' number-5 image.
            Case 80
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 81
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 82
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 83
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 84
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' 'U' (85) keeps right2 and Button23 from 'u' and adds Button54 with left5.
            Case 85
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 86
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 87
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 88
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 89
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' 'Z' (90) keeps left5 and Button53 from 'z' and adds Button43 with right5.
            Case 90
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' '?' (63), '>' (62) and '<' (60) share Button44, Button45 and Button46 with '/' (47),
            ' '.' (46) and ',' (44), using right5, right4 and right3 in the same order.
            Case 63
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 62
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 60
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' '/' lights only Button44. Its shifted partner '?' above also turns on Button54 and
            ' left5.
            Case 47
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 46
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 44
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' The apostrophe (39) and the double quote (34) share Button35, with right5 in both
            ' cases.
            Case 39
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 34
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' ':' (58) and ';' (59) share Button32 with right5. Only the colon adds Button54 and
            ' left5.
            Case 58
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 59
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '-' (45) lights Button6 with right5 and cs1; it is the unshifted partner of '_'
            ' above.
            Case 45
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

        End Select
        ' Reached after a matched code or one that fell through the Select. It returns the same 0
        ' as the early exit, so a caller cannot tell from the result whether anything was lit.
        Return 0
    End Function
End Class
