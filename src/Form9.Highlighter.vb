' Lights up on-screen controls for one character of RichTextBox1's text, the one at the form-level
' index i. The character code, reduced by 32, picks one branch of a single Select Case. That
' branch sets both PictureBox1 and PictureBox2 to images such as left5, right3, cs1 or cs2, which
' resolve through the imported resources namespace. It also gives one or two buttons the same
' highlight colour. The method keeps no state of its own and changes only the form's controls, so
' the caller decides when i moves and when the highlight is redrawn.
Imports ixralin.My.Resources

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

#Region "HIGHLILGHTER..."

    ''' <summary>
    ''' Works on a single character per call and is driven only by i, which must already point at
    ''' the wanted position. Each branch fills both picture boxes and one or two buttons. The only
    ''' value it ever returns is 0, so any caller that reads the result always gets that constant.
    ''' </summary>
    Private Function highlighter()
        Dim ch As Char
        Dim code As Integer

        ' The array is rebuilt from the box's current text on every call, so edits made between
        ' calls are seen at once.
        Dim letters() As Char
        ' ToCharArray copies the text into a new array, so later changes to the array cannot touch
        ' RichTextBox1.
        letters = RichTextBox1.Text.ToCharArray
        ' i must lie between 0 and the text length minus one. On empty text, or when i is at or
        ' past the end, this indexing throws, and no branch below runs.
        ch = letters(i)
        ' For the printable ASCII range this code equals the character's ordinal, for example 97
        ' for 'a'. Characters outside that range get values that no Case below lists.
        code = Asc(ch)

        ' Subtracting 32 moves the space character (32) to 0 and '~' (126) to 94, so every case
        ' value falls in 0 to 94. Any other code, such as a line break (10 gives -22), matches no
        ' Case: nothing is changed at all, not even by clearpicture. Worked example: 'a' gives 97
        ' - 32 = 65, which selects Button29.
        Select Case code - 32
            ' '{' is 123 - 32 = 91. It lights Button19, the same button '[' uses at case 59, plus
            ' Button54. Whenever Button54 is added, PictureBox1 gets left5 while PictureBox2 keeps
            ' the key's own right image.
            Case 91
                ' Runs before the new images and colours are assigned, so whatever clearpicture
                ' sets is overwritten by the lines that follow rather than the reverse.
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '[' is 91 - 32 = 59. It is a single-button case, so the unused side, PictureBox1,
            ' gets cs1.
            Case 59
                clearpicture()
                PictureBox2.Image = right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '}' is 125 - 32 = 93 and pairs Button54 with Button18. Button18 alone is the ']'
            ' case at 61.
            Case 93
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' ']' is 93 - 32 = 61.
            Case 61
                clearpicture()
                PictureBox2.Image = right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '|' is 124 - 32 = 92, which is Button17 plus Button54. The backslash, 92 - 32 = 60,
            ' lights Button17 alone.
            Case 92
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' Backslash, 92 - 32 = 60.
            Case 60
                clearpicture()
                PictureBox2.Image = right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' The digits '0' to '9' (48 to 57) become 16 to 25. '0' uses right5 on PictureBox2,
            ' while '1' to '5' put left images on PictureBox1 and '6' to '9' put right images on
            ' PictureBox2.
            Case 16
                clearpicture()
                PictureBox2.Image = right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '1' is 49 - 32 = 17 and lights Button14. The '!' case at 1 reuses Button14 and adds
            ' Button43.
            Case 17
                clearpicture()
                PictureBox1.Image = left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' '2' is 18, with left4. The '@' case at 32 reuses Button13 and left4.
            Case 18
                clearpicture()
                PictureBox1.Image = left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 19
                clearpicture()
                PictureBox1.Image = left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 20
                clearpicture()
                PictureBox1.Image = left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 21
                clearpicture()
                PictureBox1.Image = left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' '6' is 54 - 32 = 22. From here to '9' the image goes to PictureBox2 and PictureBox1
            ' gets cs1. This mirrors '1' to '5', where PictureBox2 gets cs2.
            Case 22
                clearpicture()
                PictureBox2.Image = right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 23
                clearpicture()
                PictureBox2.Image = right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 24
                clearpicture()
                PictureBox2.Image = right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 25
                clearpicture()
                PictureBox2.Image = right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' Backquote, 96 - 32 = 64, lights Button1 with left5.
            Case 64
                clearpicture()
                PictureBox1.Image = left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' '~' is 126 - 32 = 94. It pairs Button43 with Button1, the backquote's button. Every
            ' branch that adds Button43 sets PictureBox2 to right5 and keeps the key's own left
            ' image on PictureBox1.
            Case 94
                clearpicture()
                PictureBox1.Image = left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '!' is 33 - 32 = 1: Button14 as for '1', plus Button43.
            Case 1
                clearpicture()
                PictureBox1.Image = left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '@' is 64 - 32 = 32. It sits far from the other symbols in the case order but
            ' follows the same Button43 pattern.
            Case 32
                clearpicture()
                PictureBox1.Image = left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '#' is 35 - 32 = 3, sharing Button12 and left3 with '3'.
            Case 3
                clearpicture()
                PictureBox1.Image = left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '$' is 36 - 32 = 4, sharing Button11 with '4'.
            Case 4
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '%' is 37 - 32 = 5, sharing Button10 with '5'.
            Case 5
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '^' is 94 - 32 = 62. It pairs Button54 with Button2, the button of '6', and keeps
            ' right2.
            Case 62
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '&' is 38 - 32 = 6, sharing Button7 and right2 with '7'.
            Case 6
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '*' is 42 - 32 = 10, sharing Button4 and right3 with '8'.
            Case 10
                clearpicture()
                PictureBox2.Image = right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '(' is 40 - 32 = 8, sharing Button3 and right4 with '9'.
            Case 8
                clearpicture()
                PictureBox2.Image = right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' ')' is 41 - 32 = 9, sharing Button9 with '0'.
            Case 9
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '+' is 43 - 32 = 11. It pairs Button54 with Button5, which '=' at case 29 lights
            ' alone.
            Case 11
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '=' is 61 - 32 = 29.
            Case 29
                clearpicture()
                PictureBox2.Image = right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' Lowercase 'a' to 'z' (97 to 122) map to the unbroken run 65 to 90, one button each.
            ' 'a' here lights Button29 with left5.
            Case 65
                clearpicture()
                PictureBox1.Image = left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 66
                clearpicture()
                PictureBox1.Image = left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 67
                clearpicture()
                PictureBox1.Image = left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 68
                clearpicture()
                PictureBox1.Image = left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 69
                clearpicture()
                PictureBox1.Image = left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 70
                clearpicture()
                PictureBox1.Image = left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 71
                clearpicture()
                PictureBox1.Image = left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' 'h' is 104 - 32 = 72, the first lowercase letter whose image goes to PictureBox2,
            ' with cs1 on PictureBox1.
            Case 72
                clearpicture()
                PictureBox2.Image = right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 73
                clearpicture()
                PictureBox2.Image = right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 74
                clearpicture()
                PictureBox2.Image = right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 75
                clearpicture()
                PictureBox2.Image = right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 76
                clearpicture()
                PictureBox2.Image = right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 77
                clearpicture()
                PictureBox2.Image = right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 78
                clearpicture()
                PictureBox2.Image = right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 79
                clearpicture()
                PictureBox2.Image = right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 80
                clearpicture()
                PictureBox2.Image = right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 81
                clearpicture()
                PictureBox1.Image = left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 82
                clearpicture()
                PictureBox1.Image = left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' Lowercase 's' lands here, since 115 - 32 = 83. The uppercase form at 51 reuses
            ' Button39 and left4.
            Case 83 'S
                clearpicture()
                PictureBox1.Image = left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 84
                clearpicture()
                PictureBox1.Image = left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 85
                clearpicture()
                PictureBox2.Image = right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 86
                clearpicture()
                PictureBox1.Image = left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 87
                clearpicture()
                PictureBox1.Image = left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 88
                clearpicture()
                PictureBox1.Image = left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            Case 89
                clearpicture()
                PictureBox2.Image = right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            Case 90
                clearpicture()
                PictureBox1.Image = left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' The space character, 32 - 32 = 0, is the only branch that uses left1. It lights
            ' Button55.
            Case 0
                clearpicture()
                PictureBox1.Image = left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = cs2
            ' Uppercase 'A' to 'Z' (65 to 90) map to 33 to 58, exactly 32 below their lowercase
            ' cases. Each one repeats its lowercase button and image. It adds Button43 when that
            ' image is a left one and Button54 when it is a right one. 'A' here is Button29, as
            ' for 'a', plus Button43.
            Case 33
                clearpicture()
                PictureBox1.Image = left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 34
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 35
                clearpicture()
                PictureBox1.Image = left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 36
                clearpicture()
                PictureBox1.Image = left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 37
                clearpicture()
                PictureBox1.Image = left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 38
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 39
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' 'H' is 72 - 32 = 40. Its image is right2 as for 'h', so the extra button is Button54
            ' and PictureBox1 gets left5.
            Case 40
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 41
                clearpicture()
                PictureBox2.Image = right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 42
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 43
                clearpicture()
                PictureBox2.Image = right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 44
                clearpicture()
                PictureBox2.Image = right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 45
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 46
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 47
                clearpicture()
                PictureBox2.Image = right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 48
                clearpicture()
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 49
                clearpicture()
                PictureBox1.Image = left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 50
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' 'S' is 83 - 32 = 51, matching the lowercase case at 83.
            Case 51 'S
                clearpicture()
                PictureBox1.Image = left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 52
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 53
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 54
                clearpicture()
                PictureBox1.Image = left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 55
                clearpicture()
                PictureBox1.Image = left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 56
                clearpicture()
                PictureBox1.Image = left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            Case 57
                clearpicture()
                PictureBox2.Image = right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            Case 58
                clearpicture()
                PictureBox1.Image = left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = right5
            ' '?' is 63 - 32 = 31. It pairs Button54 with Button44, which '/' at case 15 lights
            ' alone, and keeps right5.
            Case 31
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '>' is 62 - 32 = 30. It pairs Button54 with Button45, the '.' button at case 14.
            Case 30
                PictureBox2.Image = right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '<' is 60 - 32 = 28. It pairs Button54 with Button46, the ',' button at case 12.
            Case 28
                PictureBox2.Image = right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' '/' is 47 - 32 = 15.
            Case 15
                PictureBox2.Image = right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '.' is 46 - 32 = 14.
            Case 14
                PictureBox2.Image = right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' ',' is 44 - 32 = 12.
            Case 12
                PictureBox2.Image = right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' The apostrophe, 39 - 32 = 7, lights Button35 alone.
            Case 7
                PictureBox2.Image = right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' The double quote, 34 - 32 = 2, adds Button54 to the apostrophe's Button35.
            Case 2
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' ':' is 58 - 32 = 26. It adds Button54 to Button32, which ';' at 27 lights alone.
            Case 26
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
            ' ';' is 59 - 32 = 27.
            Case 27
                PictureBox2.Image = right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '-' is 45 - 32 = 13 and lights Button6.
            Case 13
                PictureBox2.Image = right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = cs1
            ' '_' is 95 - 32 = 63. It pairs Button54 with the Button6 of '-'.
            Case 63
                PictureBox2.Image = right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = left5
        End Select
        ' Reached after any branch, or none, so the result is 0 whether or not the character
        ' matched a Case.
        Return 0
    End Function
#End Region

End Class
