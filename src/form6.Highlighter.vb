' Shows which key or keys to press and which finger pictures to display for the character at
' position i of RichTextBox1. highlighter reads that character's Asc code and one Select Case maps
' it to a green back color on one or two key buttons. It also sets images on PictureBox1, which
' gets left-hand or cs1 resources, and PictureBox2, which gets right-hand or cs2 resources; most
' branches call clearpicture first. The index i is form state kept outside this function, so the
' caller must set or advance it before each call and keep it inside the text. Codes typed as Alt
' sequences light only Button58 and write the Alt digits into Label17 instead of showing finger
' pictures.
Partial Public Class form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The function has no As clause, so it returns Object, and its only exit is Return 0. Callers
    ''' therefore get the same value whatever character is found, and all of its effect is on the
    ''' form's controls.
    ''' </summary>
    Private Function highlighter() 'yeh function textbox ke current letter ka pta krta han or us letter ki key ko highlight karta han ssaath hee finger ka image bhee show karta han
        Dim code As Integer
        Dim letter As Char
        ' ToCharArray copies the whole text on every call, so each call costs time in proportion
        ' to the text length even though only one character is read.
        Dim lettercharray() As Char = RichTextBox1.Text.ToCharArray
        ' i is used with no bounds check. Empty text, or an i outside 0 to Length - 1, throws
        ' IndexOutOfRangeException. For the text "abc" the valid values of i are 0, 1 and 2.
        letter = lettercharray(i)
        ' Asc returns an Integer. Codes 0 to 127 are plain ASCII values, but values above 127 come
        ' from converting through the system's ANSI code page. The Alt-code cases below therefore
        ' match whatever characters that code page places at those numbers.
        code = Asc(letter)

        ' Select Case tests its cases from top to bottom and runs only the first match, so the
        ' grouping below is only for reading. A code listed twice would only ever reach its first
        ' case. There is no Case Else, so a code that no case lists changes nothing on screen and
        ' the form keeps whatever highlight it already shows.
        Select Case code

            ' From here down to Case 140, each case is a character entered by Alt code. These
            ' cases light only Button58 and set no hand picture. The & turns code into decimal text,
            ' so code = 170 gives "To type this character press Alt + 0170". Every value here lies
            ' between 131 and 243 and has three digits, so the text always shows a four-digit
            ' Alt+0nnn code. Label17 is written in these cases and in no other.
            Case 170  'ushh
                ' clearpicture runs before this case sets its own color. Whatever clearpicture
                ' resets is therefore reset first and cannot undo the highlight set on the next
                ' lines. Every Alt-code case keeps this order.
                clearpicture()
                ' Color.FromArgb with three arguments makes a fully opaque color, with alpha 255.
                ' This same green, 130, 244, 107, is written out separately in every case of the
                ' function, so changing the highlight color means editing each occurrence.
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 161
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            ' This case is identical to the two above it. The only thing that differs between
            ' Alt-code cases is the number placed in Label17, which comes from code itself rather
            ' than from a literal.
            Case 163
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 165 ' colonha
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 171
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            ' Code 182 ends up in the same state as 170. Button58 is lit and PictureBox1 and
            ' PictureBox2 are not assigned, so the finger pictures show whatever clearpicture
            ' leaves in them.
            Case 182 'shorthaa
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 184 'shorthii
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 188  'shortou
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 189
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 197 'kagjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 204
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 205
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 206
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 216 'khajiiiigjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 217
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' Code 221 is handled the same way: clearpicture first, then Button58, then Label17
            ' with the digits 0221.
            Case 221 'chanOOOdralabindugjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 224 'gagjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 225 'ggjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 226 ' kkhajij
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 227 'nacha
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 228 ' tttajjjj
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 233 'maacha
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code

            Case 243 ' vaaaaacha
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' The cases from 183 down to 140 repeat the Alt-code pattern. Their trailing comments
            ' name the key they stand for, but the Label17 text is built only from code. For
            ' example, code 207 produces "To type this character press Alt + 0207".
            Case 183 ' /
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 207 ' ,
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 212 ' .fulstop
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 214 ' ?
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 222 '0
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' Codes 131 to 139 form a consecutive run. Each one gives Label17 text built from its
            ' own number; code 135, for example, gives "Alt + 0135".
            Case 131 ' 1
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 132 ' 2
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 133 ' 3
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 134 ' 4
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 135 ' 5
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 136 ' 6
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 137 ' 7
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 138 ' 8
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            Case 139 ' 9
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code


            ' Code 140 is the last Alt-code case. From the next case on, each branch sets finger
            ' pictures and leaves Label17 untouched.
            Case 140 ' m
                clearpicture()
                Button58.BackColor = Color.FromArgb(130, 244, 107)
                Label17.Text = "To type this character press Alt + 0" & code



            ' From here on, each case lights the key button or buttons for its code and sets both
            ' pictures. A one-key case shows a left or right finger picture for the hand that
            ' types the key and puts cs1 on PictureBox1 or cs2 on PictureBox2 for the idle hand. A
            ' two-key case adds either Button54 with left5 on PictureBox1, or Button43 with right5
            ' on PictureBox2.
            Case 123 '`
                clearpicture()
                ' Code 123 lights Button19, the same key that code 91 lights just below. It adds
                ' Button54 and puts left5 on PictureBox1 where code 91 puts cs1. Codes 125 and 93
                ' repeat this pairing on Button18, and codes 124 and 92 repeat it on Button17.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 91 'q 
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            Case 125 '[
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 93 'w 
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 124 ']
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 92 'e
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Codes 48 to 57 are the ASCII digits 0 to 9, and each lights one key. Codes 49 to 53
            ' use left pictures from left5 down to left2, with cs2 on PictureBox2. Codes 54 to 57
            ' and 48 use right pictures from right2 up to right5, with cs1 on PictureBox1.
            Case 48 '!
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 49 '@
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 50 '#
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 51 '$
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 52 '%
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 53 '^
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 54 '&
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 55 '*
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 56 '(
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 57 ')
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Code 96 lights Button1 with left5 and cs2. Code 126 below reuses Button1, adds
            ' Button43, and puts right5 on PictureBox2 instead of cs2.
            Case 96 '"
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 126 '~
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Codes 33, 64, 35, 36 and 37 light the same buttons and left pictures as digit codes
            ' 49 to 53, which are Button14 to Button10. They add Button43 and show right5 on
            ' PictureBox2. For example, code 64 lights Button13 with left4, as code 50 does, and
            ' adds Button43.
            Case 33 'a
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 64 '3
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 35 'd
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 36 'f
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 37 'g
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Codes 94, 38, 42, 40 and 41 mirror digit codes 54 to 57 and 48 in the same way. Each
            ' keeps the digit's key and right picture, then adds Button54 with left5 on
            ' PictureBox1. For example, code 42 lights Button4 and shows right3, as code 56 does,
            ' plus Button54.
            Case 94 '7
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 38 '8
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 42 '9
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 40 '0
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 41 '-
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 43 and code 61 just below share Button5 and right5. Only code 43 adds Button54
            ' and switches PictureBox1 from cs1 to left5.
            Case 43  ' +
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 61 '=
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

                'yaha se jo condition ki no. rakhi han wo RichTextBox1.Text ke hisab se rakhi han 
                'ka hindi typing hogaa'

            Case 97
                ' Codes 97 to 122 are ASCII lowercase a to z, and each lights exactly one letter
                ' key with one finger picture. The idle hand gets cs2 when the picture is a left
                ' one and cs1 when it is a right one. For example, code 97 lights Button29 with
                ' left5 and cs2.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 98
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 99
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 100
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 101
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 102
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 103
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Code 104 is the first lowercase letter shown with a right-hand picture. From here
            ' the idle-hand picture switches to cs1 on PictureBox1 wherever PictureBox2 gets a
            ' right resource.
            Case 104
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 105
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 106
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 107
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 108
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 109
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 110
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 111
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 112
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Code 113 returns to a left picture, so cs2 goes back onto PictureBox2. Codes 113 to
            ' 122 alternate between the two hands key by key.
            Case 113
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 114
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 115
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 116
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 117
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 118
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 119
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 120
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                ' Here the picture is set before the button color, unlike in the neighbouring
                ' cases. The result is the same because the two assignments touch different
                ' controls.
                PictureBox2.Image = My.Resources.cs2
                Button52.BackColor = Color.FromArgb(130, 244, 107)


            Case 121
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 122
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Code 32 is the space character. It is the only case that uses left1 and the only one
            ' that lights Button55.
            Case 32 '<
                clearpicture()
                PictureBox1.Image = My.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
                'yaha se hindi typing cheez start hoi han
            Case 65   '<space>
                ' Codes 65 to 90 are uppercase A to Z. Each lights the same button and shows the
                ' same finger picture as the lowercase code 32 higher, plus a second key. If the
                ' lowercase case uses a left picture, the added key is Button43 and PictureBox2
                ' gets right5. If it uses a right picture, the added key is Button54 and
                ' PictureBox1 gets left5. For example, code 65 lights Button29 with left5, as code
                ' 97 does, then adds Button43 and right5.
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' Code 66 follows the left-hand rule. It gives Button49 with left2, as code 98 does,
            ' plus Button43 and right5 in place of cs2.
            Case 66 ' <ka>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 67 ' <da>
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 68 'ta
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 69 ' <pha>
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 70 ' <na>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 71 ' <sa>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Code 72 follows the right-hand rule. Code 104 lights Button34 with right2, and here
            ' Button54 is added and PictureBox1 shows left5 instead of cs1.
            Case 72 ' <ba>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 73 matches code 105, with Button20 and right3, so it takes Button54 and left5
            ' as its second key and picture.
            Case 73 ' <bgA>

                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 74 ' <bha>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 75 ' <ma>
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 76 ' <vaa>
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Codes 77 and 78 keep the right2 picture of codes 109 and 110 and differ only in the
            ' letter button, Button47 or Button48.
            Case 77 ' <jh>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 78 ' <jha>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 79 ' <bhA>
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 80 ' <ha>
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 81 matches code 113, with Button16 and left5, so it falls back to the Button43
            ' pairing. Both pictures end up as the fifth-finger resources, left5 and right5.
            Case 81 ' <A>
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 82 ' <SAA>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 83 ' <KA>
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 84 ' <VA>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Code 85 matches code 117, with Button23 and right2, so it switches back to Button54
            ' and left5.
            Case 85 ' <KHA>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 86 ' <BA>
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 87 ' <JA>
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Code 88 keeps the left4 picture and Button52 of code 120 and adds Button43 with
            ' right5.
            Case 88 ' <TA>
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 89 ' <ga>
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 90 is the last uppercase case. It pairs Button53 and left5 from code 122 with
            ' Button43 and right5.
            Case 90 ' <DHA>
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' From here to the end, punctuation codes come in pairs that share one key button. The
            ' pairs are 63 and 47 on Button44, 62 and 46 on Button45, 60 and 44 on Button46, 34
            ' and 39 on Button35, 58 and 59 on Button32, and 95 and 45 on Button6. The member of
            ' each pair that adds Button54 also shows left5 on PictureBox1, and the other shows
            ' cs1.
            Case 63 '.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 62 keeps the right4 picture that code 46 uses for Button45 and adds Button54
            ' with left5.
            Case 62 '.ka
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 60 '.ga
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 47 is the single-key partner of code 63. It lights only Button44, with right5
            ' and cs1.
            Case 47 '.NA
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 46 '.Da
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 44 '.ma
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Code 39 lights Button35 alone. Code 34 just below lights the same key together with
            ' Button54.
            Case 39 'SE
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 34 'S
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' Code 58 and code 59 both show right5 for Button32. Only code 58 lights Button54 and
            ' replaces cs1 with left5.
            Case 58 'S. 
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 59 'SE.
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Code 45 lights Button6 with right5 and cs1. Code 95 below is its two-key partner.
            Case 45 '.da
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' Code 95 is the last case. Any code between 0 and 31, any above 127 that no Alt-code
            ' case lists, or 127 itself matches nothing and leaves the controls unchanged.
            Case 95 '7.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
        End Select

        ' The return value carries no information about the character, because every path through
        ' the Select Case reaches this same Return 0.
        Return 0
    End Function

End Class
