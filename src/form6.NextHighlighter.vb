' Lights up, on an on-screen keyboard, the key for the character the user must type next in
' RichTextBox1. The form field i gives that character's position. nhighliter reads the character,
' turns it into a code with Asc, and chooses one branch of a Select Case on that code minus 32.
' Each branch colours one or two keyboard buttons the same green and sets PictureBox1 to a left*
' or cs1 resource image and PictureBox2 to a right* or cs2 image. Characters above the printable
' ASCII range instead light Button58 and write their Alt+0 code into Label17. Several branches
' call clearpicture before they set the new highlight.
Imports System.Management
Imports System.Security.AccessControl
Imports System.Math
Partial Public Class form6
    Inherits Form

    ''' <summary>
    ''' Works out the on-screen highlight for position i alone and keeps no state of its own, so it
    ''' has to be called again after i or the text changes. It returns 0 on every path, which tells
    ''' the caller nothing about which branch ran or whether any branch ran. Because branches only
    ''' ever set colours and images to the highlight values, a code that matches no case leaves
    ''' whatever was shown before.
    ''' </summary>
    Private Function nhighliter() As Object
        ' ToCharArray copies the whole text on every call, so the cost grows with the text length
        ' even though only one character is read.
        Dim chars As Char() = RichTextBox1.Text.ToCharArray()
        ' i lies between 0 and Length - 1, or equals Length once the last character is typed:
        ' then there is no key left to light.
        If i = chars.Length Then Return 0
        ' Any i below 0 or above Length makes this array read throw IndexOutOfRangeException,
        ' because only i = Length is caught above.
        Dim ch As Char = chars(i)
        ' Asc returns the ASCII value for characters 0 to 127. For other characters it converts
        ' through the system's ANSI code page, so which Alt-code branch a non-ASCII character
        ' reaches depends on that code page.
        Dim charCode As Integer = Asc(ch)
        ' Subtracting 32 makes a space 0 and the tilde 94, so the printable ASCII range becomes
        ' case labels 0 to 94. Control characters give negative values and match no case: a line
        ' feed (10) becomes -22, so typing position i on a line break changes nothing on screen.
        ' DEL (127) becomes 95, which also has no case.
        Select Case charCode - 32
            ' Every branch from here down to Case 108 is identical: it lights Button58 and shows
            ' the Alt code. For example, charCode 170 gives 170 - 32 = 138, and Label17 reads "To
            ' type this character press Alt + 0170". To give another code-page character this
            ' hint, add its code minus 32 to this group. The leading 0 is always written, so codes
            ' of 100 and up make a four-digit Alt+0 code.
            Case 138
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 129
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 131
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 133
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 139
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 150
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 152
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 156
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 157
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 165
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 172
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 173
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 174
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 184
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 185
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 189
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 192
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 193
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 194
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 195
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 196
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 201
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 211
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 151
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 175
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 180
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 182
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 190
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode


            ' Cases 99 to 108 cover charCodes 131 to 140. They do the same as the Alt-code
            ' branches above.
            Case 99
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode


            Case 100
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 101
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 102
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 103
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 104
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 105
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 106
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 107
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode
            Case 108
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & charCode


            ' Left brace, 123 - 32 = 91. This shows the rule that every shifted branch follows.
            ' When the character's key is drawn with a right* image on PictureBox2, Button54 is
            ' lit too and PictureBox1 shows left5. When the key is drawn with a left* image on
            ' PictureBox1, Button43 is lit and PictureBox2 shows right5. So the extra button is
            ' always on the opposite side from the key.
            Case 91
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' Left square bracket, 91 - 32 = 59. It lights the same Button19 as the left brace but
            ' with no extra button, and PictureBox1 shows cs1 rather than left5. The other
            ' unshifted right-side keys use this same pattern.
            Case 59
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                PictureBox1.Image = My.Resources.cs1
                Button19.BackColor = Color.FromArgb(130, 244, 107)
            ' Right brace (125) and right square bracket (93) share Button18. The shifted form
            ' adds Button54 and left5.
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
            ' Vertical bar (124) and backslash (92) share Button17. Only the vertical bar lights
            ' Button54.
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
            ' Digits 0 to 9 (codes 48 to 57) map to cases 16 to 25 in order, but the zero key is
            ' Button9 and is handled first. For example, 5 is 53 - 32 = 21, which lights Button10
            ' with left2.
            Case 16
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Digits 1 to 5 are left-side keys. They set a left* image on PictureBox1 and cs2 on
            ' PictureBox2, the mirror of the right-side digits below.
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
            ' From digit 6 onward the key moves to the PictureBox2 side. Digit 6 (54 - 32 = 22)
            ' lights Button2 with right2, and PictureBox1 falls back to cs1.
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

            ' The backtick, 96 - 32 = 64, lights Button1, the same key that the tilde branch
            ' lights together with Button43.
            Case 64
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' The tilde, 126 - 32 = 94, is the highest printable ASCII case. Any higher code falls
            ' into the Alt-code group or no case.
            Case 94
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' The shifted symbols over digits 1 to 5 light the digit's own button plus Button43.
            ' For example, the exclamation mark (33) gives case 1 and lights Button14, as digit 1
            ' does, and the at sign (64) gives case 32 and lights Button13, as digit 2 does. The
            ' order of the cases does not matter because each label appears once.
            Case 1
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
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

            ' The caret, 94 - 32 = 62, lights Button2, the same key as digit 6. Because that key
            ' is a right* key, Button54 is the extra button.
            Case 62
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The ampersand (38) gives case 6 and shares Button7 with digit 7.
            Case 6
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The asterisk (42) gives case 10 and lights Button4, the same key as digit 8. The
            ' open parenthesis (40) gives case 8 and lights Button3, the same key as digit 9.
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

            ' The close parenthesis (41) gives case 9 and lights Button9, the same key as digit 0.
            Case 9
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' The underscore (95) gives case 63 and lights Button6. The hyphen (45) lights the
            ' same button without Button54 in case 13 at the end.
            Case 63
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The plus sign (43) gives case 11 and shares Button5 with the equals sign. The equals
            ' sign (61) gives case 29 and lights Button5 alone.
            Case 11
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            ' The equals sign, 61 - 32 = 29, is the unshifted partner of the plus sign's case 11.
            Case 29
                clearpicture()

                PictureBox2.Image = My.Resources.right5

                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' Lowercase letters a to z (97 to 122) become cases 65 to 90 in alphabetical order,
            ' not keyboard order. For example, a gives 97 - 32 = 65 and lights Button29. Each
            ' letter's uppercase branch is this label minus 32, so changing a letter's button or
            ' image means editing both cases.
            Case 65
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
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

            ' h (104 - 32 = 72) is the first letter in this block drawn with a right* image on
            ' PictureBox2. Letters drawn this way set cs1 on PictureBox1, and letters drawn with a
            ' left* image set cs2 on PictureBox2.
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
            Case 80
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Cases 81 to 90 cover q to z. Their left* or right* choice matches the uppercase
            ' cases 49 to 58 further down.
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

            Case 90
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' The space, 32 - 32 = 0, lights Button55 in both branches. The branches differ only
            ' in which picture gets the level-1 image and which gets the cs image.
            Case 0
                If charCode = 121 Or charCode = 89 Or charCode = 86 Or charCode = 73 Or charCode = 79 Or charCode = 80 Or charCode = 72 Or charCode = 74 Or charCode = 75 Or charCode = 76 Or charCode = 78 Or charCode = 77 Or charCode = 117 Or charCode = 105 Or charCode = 111 Or charCode = 112 Or charCode = 104 Or charCode = 106 Or charCode = 107 Or charCode = 108 Or charCode = 110 Or charCode = 109 Then
                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1
                Else
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2
                End If

            ' Uppercase letters A to Z (65 to 90) give cases 33 to 58. Each lights the lowercase
            ' letter's button plus the extra button. For example, A gives 65 - 32 = 33 and lights
            ' Button29 and Button43, and PictureBox2 shows right5 because A's key is on the left5
            ' side.
            Case 33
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

            ' H (72 - 32 = 40) lights Button34 like h does. Because h's key is a right* key, the
            ' extra button here is Button54 with left5, not Button43.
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
            Case 48
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            ' Q (81) gives case 49, the uppercase partner of case 81, and lights Button16 with
            ' Button43.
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

            ' Z (90 - 32 = 58) is the last uppercase letter. The cases below handle the
            ' punctuation keys that share a button in shifted and unshifted form.
            Case 58
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' The question mark (63) gives case 31 and lights Button44 with Button54. The slash
            ' (47) lights Button44 alone in case 15.
            Case 31
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The greater-than sign (62) gives case 30 and shares Button45 and right4 with the
            ' full stop (46, case 14).
            Case 30
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The less-than sign (60) gives case 28 and shares Button46 and right3 with the comma
            ' (44, case 12).
            Case 28
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Cases 15, 14, 12, 7, 27 and 13 are the unshifted forms of the punctuation keys. Each
            ' sets cs1 on PictureBox1 instead of lighting Button54.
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
            ' The apostrophe (39) gives case 7 and lights Button35. The double quote (34) gives
            ' case 2 and lights the same button plus Button54.
            Case 7
                PictureBox2.Image = My.Resources.right5

                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 2
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)

                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The colon (58) gives case 26 and lights Button32 with Button54. The semicolon (59)
            ' gives case 27 and lights Button32 alone.
            Case 26
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)

                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                PictureBox2.Image = My.Resources.right5

                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' The hyphen, 45 - 32 = 13, lights Button6 alone. It is the unshifted partner of the
            ' underscore's case 63.
            Case 13
                PictureBox2.Image = My.Resources.right5

                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
        End Select
        ' This line is reached after every branch, and also when no case matched. In that case
        ' this call has changed nothing on screen.
        Return 0
    End Function

End Class
