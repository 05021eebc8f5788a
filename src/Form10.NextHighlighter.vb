Imports System.Media

Partial Public Class Form10
    Inherits Form

    ''' <summary>
    ''' Highlights the key for the character at index i of RichTextBox1 and shows which fingers to
    ''' use. PictureBox1 takes the left-hand picture and PictureBox2 the right-hand one. For most
    ''' unshifted keys the hand that is not typing gets cs1 on the left or cs2 on the right. Once
    ''' the last character is typed (i = Text.Length) there is no key left to light.
    ''' </summary>
    Private Function nhighliter()

        ' ch is the one character this call looks up, and chars is the array it is read from. Both
        ' are local and rebuilt on every call, so nothing from an earlier call carries over into
        ' the lookup.
        Dim ch As Char
        Dim chars() As Char
        ' ToCharArray copies the whole text on every call, so the cost of each call grows with the
        ' length of the practice text, not with i.
        chars = RichTextBox1.Text.ToCharArray
        ' The guard compares i with the current text length, so on an empty text any i of zero or
        ' more returns at once. The method only reads i and never changes it, so moving to the
        ' next character is left to whatever code sets i. A negative i passes this test and makes
        ' chars(i) raise IndexOutOfRangeException, so i must be zero or above when this runs.
        If i >= chars.Length Then Return 0
        ' Indexing is zero-based, so i = 0 reads the first character of the text and i = Length -
        ' 1 reads the last one. Any i in between picks the character at that position in the
        ' practice text.
        ch = chars(i)
        ' Asc gives the character code, which for ASCII text is the standard code point; for
        ' example 'a' gives 97 and a space gives 32.
        Dim code As Integer = Asc(ch)

        ' Subtracting 32 moves the space to 0 and maps the printable ASCII range 32 to 126 onto
        ' the case labels 0 to 94. A code with no matching case, such as a line feed (10 becomes
        ' -22), falls through, and this call changes no control, so whatever was lit before stays
        ' as it is.
        Select Case code - 32
            ' The two characters printed on one key land on two cases that light the same key
            ' button. For example '[' is 91 and '{' is 123, giving cases 59 and 91. Both light
            ' Button19, and the shifted one also lights Button54 and shows left5 on the other
            ' hand.
            Case 91
                ' clearpicture runs before the new images and colors are set, so whatever it
                ' resets cannot overwrite this case's highlight.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                ' Every highlight in this method uses the same RGB value, so changing the
                ' highlight color means changing each of these assignments.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button19.BackColor = Color.FromArgb(130, 244, 107)


                PictureBox1.Image = My.Resources.left5


            ' '[' is the unshifted half of the pair, so only Button19 is lit. The left picture
            ' becomes cs1, the picture this method gives the left hand whenever an unshifted key
            ' needs only the right hand.
            Case 59
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                PictureBox1.Image = My.Resources.cs1
                Button19.BackColor = Color.FromArgb(130, 244, 107)

            ' '}' is 125, giving case 93, and ']' is 93, giving case 61 below. Both light
            ' Button18. The shifted brace adds Button54 and puts left5 in PictureBox1, while ']'
            ' puts cs1 there.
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


            ' '|' is 124, giving case 92, and '\' is 92, giving case 60 below. Both light Button17
            ' with the same split as the other pairs: Button54 and left5 for the shifted bar, and
            ' cs1 alone for the backslash.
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


            ' Digits start here: '0' is 48, giving case 16, and '1' to '9' follow as cases 17 to
            ' 25. Each digit shares its button with its shifted symbol; for example '0' and ')'
            ' (41, case 9) both light Button9.
            Case 16
                ' Like every digit case, this one calls clearpicture first and then sets the right
                ' picture, the key's button and cs1 for the idle left hand. The order of those
                ' last three steps carries no meaning, since each one touches a different control.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' The left hand types '1' to '5' (cases 17 to 21), which put their finger picture in
            ' PictureBox1 and cs2 in PictureBox2. '6' to '0' (cases 22 to 25 and case 16) do the
            ' reverse and use cs1.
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


            ' '4' and '5' both show left2 and differ only in the button, Button11 against
            ' Button10. So the picture alone does not name the key; the lit button does, and the
            ' same holds for several letters further down.
            Case 21
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' '6' is 54, giving case 22. It is the first digit that goes to the right hand, so the
            ' roles swap: the finger picture goes to PictureBox2 and cs1 goes to PictureBox1.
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


            ' '8' shows right3 and '9' (case 25) shows right4, and '0' (case 16 above) shows
            ' right5. '6' and '7' share right2, so along the digits from '6' to '0' the right
            ' picture number goes 2, 2, 3, 4, 5.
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


            ' '`' is 96 (case 64) and '~' is 126 (case 94). Both use Button1, and the shifted form
            ' adds Button43.
            Case 64

                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' For a shifted character both hand pictures change. The key's hand shows its finger
            ' picture, the other hand shows left5 or right5, and a second button, Button43 or
            ' Button54, is lit beside the key's own button.
            Case 94
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' The shifted digit-row symbols start here. '!' is 33 (case 1) and lights Button14
            ' like '1' (case 17), plus Button43.
            Case 1
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' '@' is 64, giving case 32, and lights Button13 like '2' (case 18), keeping left4 on
            ' the left. Button43 marks the shifted form, and right5 replaces cs2 on the right.
            Case 32
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' '#' (35), '$' (36) and '%' (37) give cases 3, 4 and 5. They light Button12, Button11
            ' and Button10 with the same left pictures as '3', '4' and '5', and each also gets
            ' Button43 and right5.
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


            ' '^' is 94, giving case 62, and matches '6' on Button2 with right2. Shifted keys
            ' typed by the right hand light Button54 rather than Button43, and they move the left
            ' picture to left5.
            Case 62
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


            ' '&' (38), '*' (42) and '(' (40) give cases 6, 10 and 8. They pair with '7', '8' and
            ' '9' on Button7, Button4 and Button3 and keep the same right pictures.
            Case 6
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5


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


            Case 63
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


            ' '=' is 61 (case 29) and '+' is 43 (case 11). Both light Button5, and '+' adds
            ' Button54.
            Case 29
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' Lower-case letters start here. 'a' is 97, giving case 65, which lights Button29, and
            ' 'b' to 'z' follow in order up to case 90.
            Case 65
                ' Unlike the digit and bracket cases, the letter cases do not call clearpicture
                ' first. Whatever that method resets is left as this call found it, and only the
                ' two pictures and the button named in the case change.
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            Case 66
                ' Each lower-case letter sets one finger picture for its own hand, one button, and
                ' cs1 or cs2 for the other hand. For example 'b' is 98, giving case 66, so it
                ' shows left2, lights Button49 and puts cs2 on the right.
                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            Case 67
                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' 'c', 'd' and 'e' (cases 67 to 69) all show left3, and 's', 'w' and 'x' (cases 83, 87
            ' and 88) all show left4. Only the button tells these letters apart.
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


            ' 'h' is 104, giving case 72, and is the first letter in code order that the right
            ' hand types. The right-hand letters put their picture in PictureBox2 and cs1 in
            ' PictureBox1, the mirror of the left-hand letters.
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


            ' 'p' is 112, giving case 80, and is the only lower-case letter that shows right5. 'l'
            ' and 'o' use right4, and 'i' and 'k' use right3.
            Case 80
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' 'q' (113, case 81) and 'z' (122, case 90) show left5, the same picture as 'a'. These
            ' three are the only lower-case letters that use it.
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


            ' 'y' is 121, giving case 89. It shows right2, as 'h', 'j', 'm', 'n' and 'u' do, which
            ' makes right2 the most shared right-hand letter picture.
            Case 89
                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            Case 90
                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' Case 0 is the space (32 - 32), and both branches light Button55.
            Case 0
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 _
                Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 _
                Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then
                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox1.Image = My.Resources.cs1
                Else
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)
                    PictureBox2.Image = My.Resources.cs2


                End If
            ' Upper-case letters 'A' to 'Z' are 65 to 90, giving cases 33 to 58. Each one lights
            ' the same letter button as its lower-case case, which sits 32 higher, plus Button43
            ' or Button54. For example 'A' lights Button29 and Button43.
            Case 33
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' Each upper-case letter typed by the left hand keeps its picture in PictureBox1 and
            ' adds Button43, with right5 in PictureBox2. For example 'B' is 66, giving case 34, so
            ' it shows left2 and lights Button49 and Button43.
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


            ' 'H' is 72, giving case 40, and is the first right-hand capital. It lights Button34
            ' like 'h' plus Button54, and it puts left5 in PictureBox1 where 'h' puts cs1.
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


            ' 'Q' (81, case 49) and 'Z' (90, case 58) switch back to the left-hand form with
            ' Button43, because 'q' and 'z' are left-hand letters. The capitals are not split at a
            ' single code; each follows its own lower-case letter.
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


            ' 'Y' is 89, giving case 57. Like 'y' it goes to the right hand, so it takes Button54
            ' and left5.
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


            ' '?' is 63 (case 31) and '/' is 47 (case 15). Both light Button44, and the shifted
            ' one adds Button54. The same pairing holds for '>' and '.' on Button45 (cases 30 and
            ' 14) and for '<' and ',' on Button46 (cases 28 and 12).
            Case 31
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
            ' '/', '.' and ',' (cases 15, 14 and 12) show right5, right4 and right3 with cs1 on
            ' the left and no extra button. Their shifted partners above use the same right
            ' pictures and add Button54 and left5.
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
            ' The apostrophe is 39 (case 7) and the double quote is 34 (case 2). Both light
            ' Button35.
            Case 7
                ' Most unshifted symbol cases in this method show right5 with cs1, as the
                ' apostrophe does here. The exceptions are ',' with right3, '.' with right4 and
                ' '`' with left5.
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 2
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' ':' is 58 (case 26) and ';' is 59 (case 27). Both light Button32.
            Case 26
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 27
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' '-' is 45 (case 13) and '_' is 95 (case 63). Both light Button6.
            Case 13
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                ' cs1 fills the left picture because '-' needs only the right hand. The shifted
                ' '_' in case 63 puts left5 there instead and adds Button54 beside Button6.
                PictureBox1.Image = My.Resources.cs1


        End Select
        ' The function has no declared return type, so it returns Object, and the value is always
        ' 0. The return value carries nothing; all of the method's effect is on the controls.
        Return 0
    End Function
End Class
