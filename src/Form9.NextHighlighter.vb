Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lights the on-screen key or keys and shows the finger pictures for the character at index i
    ''' of RichTextBox1. It has no As clause, so it returns Object, and the only value it ever
    ''' returns is 0.
    ''' </summary>
    Private Function nhighliter()
        ' Holds the one character at index i; the Select below works on its numeric code, not on
        ' the character itself.
        Dim ch As Char
        ' Filled with a fresh copy of the text on each call, so edits made to RichTextBox1 between
        ' calls are seen by the next one.
        Dim chars As Char()
        ' ToCharArray copies the whole text on every call. i lies between 0 and Text.Length - 1,
        ' or equals Text.Length once the last character is typed: then there is no key left to
        ' light.
        chars = RichTextBox1.Text.ToCharArray
        ' An empty box with i at 0 also returns here before any picture changes. A negative i, or
        ' one above Length, still reaches the indexing below and throws IndexOutOfRangeException.
        ' highlighter has no such check, so only this method accepts the position just past the
        ' last character.
        If i = chars.Length Then Return 0
        ' i is not declared in this method, so it is form-level state, and highlighter reads the
        ' same position from it.
        ch = chars(i)
        ' Only codes 32 to 126 appear below. A tab, a line break or any other character matches no
        ' Case and leaves every picture and button as it was.
        Dim code As Integer = Asc(ch)
        ' Select Case runs the first matching branch only. Each code is listed once, so a new Case
        ' for a code already listed would never run.
        Select Case code
            ' A shifted character lights the same button as its unshifted partner plus a Shift
            ' button. For example, "{" (123) and "[" (91) both light Button19, and only "{" adds
            ' Button54. Button54 always goes with left5 on PictureBox1, so the left little finger
            ' holds Shift for a right-hand key.
            Case 123

                ' From here down to the '=' branch, each branch calls clearpicture as its first
                ' statement, before it touches any control.
                clearpicture()

                ' Case values in this method are raw character codes. Here '{' matches 123, while
                ' highlighter subtracts 32 and tests the same key as case 91. A branch copied
                ' between the two methods needs its Case value shifted by 32.
                PictureBox2.Image = My.Resources.right5
                ' Every branch uses the same highlight colour, RGB 130, 244, 107. Changing it
                ' means changing every line that sets it.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' Button19 is the key itself, so a shifted character lights two buttons and its
                ' unshifted partner lights one.
                Button19.BackColor = Color.FromArgb(130, 244, 107)

                ' Each assignment in a branch targets a different control, so their order after
                ' clearpicture does not change what is shown. The '[' branch below sets
                ' PictureBox1 before Button19 and gets the same kind of result.
                PictureBox1.Image = My.Resources.left5
            ' In an unshifted character typed by the right hand, PictureBox1 gets cs1, the picture
            ' for the left hand when it has nothing to press.
            Case 91

                clearpicture()

                PictureBox2.Image = My.Resources.right5

                ' cs1 replaces whatever finger image the previous character left on PictureBox1.
                ' After a '{', typing '[' no longer shows the left little finger.
                PictureBox1.Image = My.Resources.cs1


                Button19.BackColor = Color.FromArgb(130, 244, 107)
            ' '}' (125) pairs with ']' (93) on Button18, the same shifted and unshifted pattern as
            ' '{' and '['.
            Case 125

                clearpicture()

                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' Button18 is the only difference from the '{' branch. The images and the Shift
                ' button stay right5, left5 and Button54.
                Button18.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.left5
            ' ']' is the unshifted partner, so it keeps right5 but leaves Shift off and shows cs1
            ' for the left hand.
            Case 93

                clearpicture()

                PictureBox2.Image = My.Resources.right5

                Button18.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.cs1
            ' '|' (124) and '\' (92) share Button17, and only '|' adds Shift through Button54.
            Case 124

                clearpicture()

                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.left5
            ' '\' is typed without Shift, so PictureBox1 gets cs1 rather than left5.
            Case 92

                clearpicture()

                PictureBox2.Image = My.Resources.right5

                Button17.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.cs1
            ' "0" (48) lights Button9, and ")" (41) lights Button9 plus Button54.
            Case 48

                ' '0' is typed with the right little finger, so it gets right5, the same image as
                ' ')' (41) further down.
                clearpicture()

                PictureBox2.Image = My.Resources.right5

                Button9.BackColor = Color.FromArgb(130, 244, 107)

                PictureBox1.Image = My.Resources.cs1

            ' For a left-hand key the roles swap: PictureBox1 shows the finger and PictureBox2
            ' shows cs2.
            Case 49

                clearpicture()

                PictureBox1.Image = My.Resources.left5
                ' The digit button numbers fall by one per key, from Button14 for '1' to Button10
                ' for '5'.
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                ' cs2 marks the right hand as idle. In both methods it is set only on PictureBox2,
                ' as cs1 is set only on PictureBox1.
                PictureBox2.Image = My.Resources.cs2

            ' The number after left/right is the finger, from 1 (thumb, used for space) to 5
            ' (little finger). For example, "1" is left5, "2" is left4, "3" is left3, and "4" and
            ' "5" are both left2.
            Case 50

                clearpicture()

                PictureBox1.Image = My.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 51

                clearpicture()

                PictureBox1.Image = My.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 52

                clearpicture()

                ' '4' and '5' both show left2, so the left index finger covers two columns. Only
                ' the button differs: Button11 against Button10.
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 53

                clearpicture()

                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' The hands split between "5" and "6". From "6" on, the number row moves to
            ' PictureBox2 with the right-hand images.
            Case 54

                clearpicture()

                ' '6' and '7' both show right2, so the right index finger also covers two columns,
                ' Button2 and Button7.
                PictureBox2.Image = My.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 55

                clearpicture()

                PictureBox2.Image = My.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 56

                clearpicture()
                ' From '8' on, each key moves one finger outward: right3 for '8', right4 for '9'
                ' and right5 for '0'.
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 57

                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' '`' (96) is a left-hand key, so it shows left5 on PictureBox1 and cs2 on
            ' PictureBox2, and lights only Button1.
            Case 96

                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' "~" (126) and "`" (96) share Button1. Because that key is typed by the left hand,
            ' Shift is Button43 with right5 on PictureBox2, the opposite of the Button54 and left5
            ' pairing.
            Case 126

                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "!", "@", "#", "$" and "%" reuse the digit buttons Button14 to Button10, each with
            ' Button43 as Shift.
            Case 33

                clearpicture()
                ' Each shifted digit keeps the finger image of its digit. '!' and '1' both show
                ' left5, and '@' and '2' both show left4.
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' '@' is 64, apart from the codes 33 to 37 of the other shifted left-hand digits. Its
            ' branch sits here in key order, and Select Case matches by value, so the order of
            ' branches does not change the result while no code repeats.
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

            ' '%' (37) ends the left-hand shifted digits. '^' is the first right-hand one, so the
            ' Shift button switches from Button43 to Button54 there.
            Case 37

                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5


            ' "^", "&", "*", "(" and ")" reuse the buttons for "6" to "0" and take Button54 as
            ' Shift because the right hand types them.
            Case 94

                ' '^' (94) pairs with '6' on Button2 and keeps its right2 image, with left5 added
                ' for the Shift finger.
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

            ' '(' lights Button3, the '9' button, and shows right4, the same finger image as '9'.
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


            ' '_' (95) and '+' (43) lie beyond '0', on Button6 and Button5, and are typed with the
            ' right little finger, so both show right5.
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

            ' "=" (61) and "+" (43) share Button5. "-" (45) and "_" (95) share Button6.
            Case 61

                ' '=' lights Button5 alone and shows cs1. It is the unshifted form of the '+'
                ' branch above.
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' Unlike the branches above, no branch from here down calls clearpicture() before it
            ' sets images and colours.
            Case 97

                ' Worked example: 'a' is code 97, so this branch runs and lights Button29 with
                ' left5. 'A' (65) reaches Case 65 further down, which lights Button29 as well,
                ' plus Button43.
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 98

                PictureBox1.Image = My.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 'c', 'd' and 'e' (99 to 101) all show left3, and 's', 'w' and 'x' all show left4.
            ' Each group is one finger's column.
            Case 99

                PictureBox1.Image = My.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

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

            Case 104

                ' 'h' (104) is the first right-hand letter in code order, so the roles flip:
                ' PictureBox2 gets the finger and PictureBox1 gets cs1.
                PictureBox2.Image = My.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 105

                ' 'i' and 'k' both show right3, and 'l' and 'o' both show right4.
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

            Case 112

                ' 'p' is the only lowercase letter that shows right5, the same image as ';', '/'
                ' and the bracket keys.
                PictureBox2.Image = My.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' 'q' (113) is one of three lowercase letters that show left5; the other two are 'a'
            ' and 'z'.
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

            Case 117

                PictureBox2.Image = My.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            Case 118

                PictureBox1.Image = My.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 119

                PictureBox1.Image = My.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            Case 120

                PictureBox1.Image = My.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2

            ' 'y' (121) is a right-hand letter, so it shows right2 with cs1, even though 'x' and
            ' 'z' beside it in code order are left-hand letters.
            Case 121

                PictureBox2.Image = My.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' 'z' closes the lowercase block at 122. Codes 123 to 126 are handled by the brace,
            ' bar and tilde branches near the top.
            Case 122

                PictureBox1.Image = My.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2


            ' Space lights Button55 and shows a thumb image, either right1 with cs1 or left1 with
            ' cs2.
            Case 32
                If code = 121 Or code = 89 Or code = 86 Or code = 73 Or code = 79 Or code = 80 Or code = 72 Or code = 74 Or code = 75 Or code = 76 Or code = 78 Or code = 77 Or code = 117 Or code = 105 Or code = 111 Or code = 112 Or code = 104 Or code = 106 Or code = 107 Or code = 108 Or code = 110 Or code = 109 Then

                    PictureBox2.Image = My.Resources.right1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)

                    PictureBox1.Image = My.Resources.cs1
                Else
                    ' Button55 is set only in this Case 32 branch, so the space bar lights nowhere
                    ' else.
                    PictureBox1.Image = My.Resources.left1
                    Button55.BackColor = Color.FromArgb(130, 244, 107)


                    PictureBox2.Image = My.Resources.cs2
                End If


            ' Capital letters are 65 to 90. A left-hand letter adds Button43 with right5, and a
            ' right-hand letter adds Button54 with left5. For example, "A" lights Button29 and
            ' Button43, while "H" lights Button34 and Button54.
            Case 65

                ' 'A' (65) reaches this branch and not Case 97. Select Case compares exact codes,
                ' so the upper and lower case of a letter take separate branches.
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' Capitals keep the lowercase letter's finger image and button and add only the Shift
            ' button and the other hand's image. For example, 'B' shows left2, like 'b'.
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

            Case 80

                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' 'Q' (81) goes back to the left hand after the right-hand run from 'H' to 'P'. In
            ' capital code order the hands do not stay in one block, so check each letter's hand
            ' on its own.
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

            ' 'S' keeps left4, like 's' at 115. Its branch differs from the lowercase one only by
            ' Button43 and right5.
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

            ' 'U' (85) and 'Y' (89) are right-hand capitals inside the mostly left-hand run from
            ' 'Q' to 'Z', so they take Button54 and left5.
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

            Case 90

                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5

            ' "?" (63) and "/" (47) share Button44. ">" (62) and "." (46) share Button45. "<" (60)
            ' and "," (44) share Button46.
            Case 63

                ' '?' keeps right5, the finger of '/', and adds Button54 with left5 for Shift.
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

            ' '/' (47), '.' (46) and ',' (44) show right5, right4 and right3, so each key along
            ' this row uses the next finger inward.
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

            ' The apostrophe lights Button35 alone with right5, and the double quote below adds
            ' Button54.
            Case 39

                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1


            ' The double quote (34) and the apostrophe (39) share Button35. ":" (58) and ";" (59)
            ' share Button32.
            Case 34
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' ':' is the shifted partner of ';' on Button32, so it adds Button54 and shows left5
            ' where ';' shows cs1.
            Case 58

                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5

            ' ';' is unshifted, so Button32 is lit alone and PictureBox1 shows cs1.
            Case 59

                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

            ' '-' (45) is the unshifted partner of '_' (95) on Button6, so it shows cs1 where '_'
            ' shows left5.
            Case 45

                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1

        End Select
        ' Callers get 0 whatever character was shown, including one that matched no Case.
        Return 0
    End Function

End Class
