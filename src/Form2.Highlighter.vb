Imports System.Media
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lights the key for the character at position i of RichTextBox1 and shows the finger images
    ''' for both hands. It always returns 0, so the return value carries nothing.
    ''' </summary>
    Private Function highlighter() As Object
        ' ToCharArray copies the whole text on every call, so the cost grows with the length of
        ' the box text even though only one character is read.
        Dim chars() As Char = RichTextBox1.Text.ToCharArray()
        ' i must be a valid index into the box text. When the text is empty or i reaches its
        ' length, this line throws IndexOutOfRangeException and nothing is highlighted.
        Dim ch As Char = chars(i)
        ' Asc gives the character's code, so each Case value is that code: 97 is "a", 65 is "A",
        ' 32 is a space. Characters above 127 get a code-page dependent value from Asc, and line
        ' breaks give 10 or 13. None of these match a case, so the keyboard keeps the previous
        ' character's highlight.
        Dim code As Integer = Asc(ch)
        ' Each case names one printable ASCII character. Cases come in pairs that light the same
        ' key button, one unshifted and one shifted. For example, 91 "[" and 123 "{" both light
        ' Button19, and 97 "a" and 65 "A" both light Button29. A shifted case lights a second
        ' button, Button43 or Button54, and puts left5 or right5 on the hand that is not pressing
        ' the key. An unshifted case puts cs1 or cs2 on that hand instead. There is no Case Else,
        ' so a character without its own case changes nothing.
        Select Case code


            ' "{", "}" and "|" light Button19, Button18 and Button17, the same buttons as their
            ' unshifted partners "[", "]" and "\" below, plus a shift button.
            Case 123
                ' clearpicture is called before this case sets its colours and images, so whatever
                ' it resets cannot undo the new highlight. Moving the call below the BackColor
                ' lines would change that.
                Call clearpicture()
                ' "{" shows right5 on PictureBox2, the same image Case 91 shows for its unshifted
                ' partner "[". Only PictureBox1 changes between the pair: it shows left5 here and
                ' cs1 there.
                PictureBox2.Image = My.Resources.right5
                ' Every highlighted button gets the same colour, 130/244/107 at full opacity.
                ' Changing the colour means changing it in every case.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' The BackColor assignments in a case are independent of each other, so their
                ' order within a case does not matter. Only the call to clearpicture has to come
                ' first.
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' Every case sets both PictureBox1 and PictureBox2, so after a matched character
                ' neither hand image is left over from the character before.
                PictureBox1.Image = My.Resources.left5

            ' "[" has no shift, so it lights only Button19. It puts cs1 on PictureBox1, which is
            ' where the shifted cases put left5. Every unshifted case whose finger image is on
            ' PictureBox2 pairs it with cs1 on PictureBox1 in the same way.
            Case 91
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "}" mirrors Case 123, with Button18 in place of Button19. Button54 is the shift
            ' button in every case whose finger image goes on PictureBox2, and each of those cases
            ' puts left5 on PictureBox1.
            Case 125
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "]" is the unshifted partner of Case 125: Button18 alone, right5 on PictureBox2 and
            ' cs1 on PictureBox1.
            Case 93
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "|" mirrors Case 125 with Button17 as the key, so "{", "}" and "|" differ only in
            ' which key button lights.
            Case 124
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "\" lights Button17 without Button54, completing the three bracket-row pairs. All
            ' three unshifted members show right5 and cs1.
            Case 92
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' The digit row uses codes 48 to 57 for "0" to "9". Digits 1 to 5 show the left hand
            ' as left5, left4, left3, left2, left2. Digits 6 to 0 show the right hand as right2,
            ' right2, right3, right4, right5.
            Case 48
                ' "0" lights Button9, and the digit buttons do not follow numeric order. "1" to
                ' "5" use Button14 down to Button10, while "6" to "9" use Button2, Button7,
                ' Button4 and Button3. Look a button up in these cases rather than counting from a
                ' neighbour.
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' From "1" through "5" the finger image goes on PictureBox1 and cs2 goes on
            ' PictureBox2. This is the reverse of the right-hand digit cases, where the image is
            ' on PictureBox2 and cs1 is on PictureBox1.
            Case 49
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "2" steps the image down to left4 and the button down to Button13, one below the
            ' Button14 used by "1".
            Case 50
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "3" uses left3 with Button12, continuing the one-step pattern of the two cases
            ' above.
            Case 51
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "4" and "5" both show left2, so the only visible difference between them is Button11
            ' versus Button10.
            Case 52
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 53
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "6" is the first right-hand digit. It shows right2, like "7" below, and its key is
            ' Button2 rather than the Button9 the numbering run from "1" would suggest.
            Case 54
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "7" repeats right2 with Button7, so on the hand images "6" and "7" look the same and
            ' only the lit key tells them apart.
            Case 55
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "8" moves to right3 with Button4, the button "*" also lights in Case 42.
            Case 56
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "9" shows right4 with Button3. Its shifted partner "(" in Case 40 shows the same
            ' image on the same button.
            Case 57
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "`" (96) and "~" (126) share Button1; the shifted one adds Button43.
            Case 96
                ' "`" shows left5 with cs2 on the other hand, the same images "1" uses, but on
                ' Button1.
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Each case that lights Button43 also puts right5 on PictureBox2 and its finger image
            ' on PictureBox1. That is why "~" shows right5 where "`" shows cs2, while Button1 and
            ' left5 stay the same.
            Case 126
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Shifted digit-row symbols reuse the digit's button: "!" lights Button14 like "1",
            ' "@" Button13 like "2", "#" Button12 like "3", and "$" Button11 like "4".
            Case 33
                ' The finger image follows the digit's case as well as the button: "!" shows left5
                ' as "1" does, "@" left4, "#" left3, and "$" and "%" left2.
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "@" pairs Button43 with Button13 and left4, matching "2" apart from the shift button
            ' and the right5 on PictureBox2.
            Case 64
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "#" lights Button12 with left3, the same key and image as "3" in Case 51.
            Case 35
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "$" lights Button11 with left2, like "4"; only Button43 and the right5 on
            ' PictureBox2 mark it as shifted.
            Case 36
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "%" lights Button10 like "5" and keeps left2. Here the images match "$", so only the
            ' key button separates the two symbols.
            Case 37
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "^", "&", "*", "(" and ")" reuse the buttons of "6", "7", "8", "9" and "0" with
            ' Button54 added, and show left5 on the left hand.
            Case 94
                ' "^" shows right2 on Button2, the image and key of "6". Button54 plus left5 on
                ' PictureBox1 mark the shift.
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "&" reuses "7"'s Button7 and right2, so "^" and "&" differ only in the lit key, just
            ' as "6" and "7" do.
            Case 38
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "*" reuses Button4 and right3 from "8".
            Case 42
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "(" is code 40 and ")" is code 41. They reuse Button3 with right4 and Button9 with
            ' right5, the pairings of "9" and "0".
            Case 40
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 41
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "+" sits among the shifted digit symbols, while its unshifted partner "=" comes next
            ' as Case 61. Select Case picks the first Case whose value matches, so case order has
            ' no effect as long as every value stays unique. A repeated value would leave the
            ' later branch unreachable.
            Case 43
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "=" (61) lights Button5, which "+" (43) above also lights together with a shift
            ' button.
            Case 61
                ' "=" shows right5 with cs1, which makes it look like "0" on the hand images. Only
                ' Button5 versus Button9 separates them.
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Lowercase letters run from 97 to 122. Each uppercase letter in 65 to 90 further down
            ' lights the same button as its lowercase letter, with a shift button added.
            Case 97
                ' In the lowercase letters, the finger image decides the layout. A left image goes
                ' on PictureBox1 with cs2 on PictureBox2, and a right image goes on PictureBox2
                ' with cs1 on PictureBox1. "a" uses left5 on Button29.
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Letter buttons follow neither alphabetical nor numeric order: "b" is Button49, "c"
            ' Button51 and "d" Button31. The uppercase cases must use the same button numbers as
            ' these.
            Case 98
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 99
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "c", "d" and "e" all show left3. Together with "3" and "#" they are every case that
            ' uses that image.
            Case 100
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 101
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "f" and "g" both show left2 and differ only in Button41 versus Button37. "r", "t",
            ' "v" and "b" share that image as well.
            Case 102
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 103
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "h" is the first right-hand letter: right2 on PictureBox2 with cs1 on PictureBox1.
            ' "j", "m", "n", "u" and "y" use the same pair of images.
            Case 104
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "i" and "k" are the letters that show right3, on Button20 and Button40.
            Case 105
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 106
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 107
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "l" and "o" both show right4, on Button33 and Button22.
            Case 108
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 109
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 110
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 111
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "p" is the only letter that shows right5. Its key, Button21, is not shared with any
            ' non-letter case.
            Case 112
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "q" shows left5 like "a" and "z". Those three letters are the only ones that use
            ' that image for the typing hand.
            Case 113
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 114
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "s", "w" and "x" are the letters that show left4, on Button39, Button24 and
            ' Button52.
            Case 115
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 116
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 117
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "v" shows left2 with Button50. "V" in Case 86 uses the same button with Button43
            ' added.
            Case 118
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 119
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 120
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 121
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "z" is the last lowercase letter. Its button, Button53, is the one Case 90 lights
            ' for "Z".
            Case 122
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Space (32) is the only case that uses left1, with Button55 as the key.
            Case 32
                ' Space follows the unshifted layout with the image on PictureBox1: the finger
                ' image there and cs2 on PictureBox2.
                Call clearpicture()
                PictureBox1.Image = My.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' Uppercase letters show the same finger image as their lowercase partner on the
            ' typing hand, and left5 or right5 on the other hand.
            Case 65
                ' For "A", left5 on PictureBox1 is the typing finger. Every Button54 case also
                ' puts left5 on PictureBox1 but as the other hand, so left5 alone does not say
                ' which role that hand has. The shift button does.
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 66
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 67
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 68
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 69
                Call clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 70
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 71
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "H" is the first uppercase letter that uses Button54. Each uppercase letter whose
            ' lowercase case puts the image on PictureBox2 uses Button54, and the rest use
            ' Button43.
            Case 72
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 73
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 74
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 75
                Call clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 76
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 77
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 78
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 79
                Call clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "P" ends up with right5 and left5, the same image pair as "{", "}", "|", ")", "+",
            ' "?", '"', ":" and "_". Only the key button distinguishes them on screen.
            Case 80
                Call clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "Q" gives the same image pair as "A", "Z", "!" and "~", which is left5 on
            ' PictureBox1 and right5 on PictureBox2.
            Case 81
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 82
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 83
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 84
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "U" takes Button23 with right2, the key and image of "u", plus the Button54 shift.
            Case 85
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            Case 86
                Call clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 87
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 88
                Call clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            Case 89
                Call clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' "Z" is the last uppercase case. After it come the remaining right-side punctuation
            ' keys, all of which put their finger image on PictureBox2.
            Case 90
                Call clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' From here, "?", ">" and "<" share Button44, Button45 and Button46 with "/", "." and
            ' ",", which follow.
            Case 63
                ' "?" shows right5 like "/". ">" and "<" below show right4 and right3, the same
                ' images as "." and ",". Each pair shares a key button.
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

            ' "/" lights Button44 alone and puts cs1 on PictureBox1, following the unshifted
            ' layout with the image on PictureBox2.
            Case 47
                PictureBox2.Image = My.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "." shows right4 with Button45, the same image as "l" and "o".
            Case 46
                PictureBox2.Image = My.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "," shows right3 with Button46, the image "i", "k" and "8" also use.
            Case 44
                PictureBox2.Image = My.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "'" (39) and the double quote (34) share Button35. ";" (59) and ":" (58) share
            ' Button32, and "-" (45) and "_" (95) share Button6.
            Case 39
                ' "'" lights Button35 with right5 and cs1. The double quote in the next case adds
                ' Button54 and swaps cs1 for left5.
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 34
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' ":" is code 58 and comes before ";" (59) here. As with every case, the order among
            ' them does not affect matching.
            Case 58
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' ";" lights Button32 alone, with right5 and cs1 like "'" and "/".
            Case 59
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' "-" shows right5 on Button6. Its shifted partner "_" is the last case.
            Case 45
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' With this case, each code from 32 to 126 has exactly one Case. Every printable ASCII
            ' character in the box lights at least one button, and only control and non-ASCII
            ' codes fall through unmatched.
            Case 95
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


        End Select
        ' Callers receive the Integer 0 boxed as an Object, whatever character was matched.
        Return 0
    End Function
End Class
