Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CtlArray is created once per Form7 instance, when the form object is constructed. As an
    ''' ArrayList it keeps each item as Object, so reading an item back needs a cast to whatever
    ''' type was stored in it.
    ''' </summary>
    Dim CtlArray As New ArrayList
    ''' <summary>
    ''' intX and intY, like the other numeric fields below, start at 0 when the form is created,
    ''' because Visual Basic gives class-level numeric fields their default value until something
    ''' assigns them.
    ''' </summary>
    Dim intX As Integer
    Dim intY As Integer
    ''' <summary>
    ''' Xratio and Yratio are Single, so any ratio kept in them has single precision, about seven
    ''' significant digits. Repeated arithmetic on them can drift slightly from the exact value.
    ''' </summary>
    Dim Xratio As Single
    Dim Yratio As Single
    ''' <summary>
    ''' check is Public, so any code that holds a reference to this form can read or set it. It
    ''' starts as False, the default for a Boolean field.
    ''' </summary>
    Public check As Boolean
    ''' <summary>
    ''' back is private to Form7 and starts as False until some code in the class assigns it.
    ''' </summary>
    Dim back As Boolean
    ''' <summary>
    ''' With the As Integer clause at the end of the list, each of the five names is declared as
    ''' Integer. All five therefore start at 0, not as Object.
    ''' </summary>
    Dim inc, j, k, wrongcount, charlength As Integer
    ''' <summary>
    ''' typedChar is declared as an array with no size, so it holds Nothing until an array is
    ''' assigned to it. Indexing it before then throws NullReferenceException.
    ''' </summary>
    Dim typedChar() As Char
    ''' <summary>
    ''' Names in Visual Basic are not case sensitive, and class members are found before imported
    ''' functions. Inside Form7, an unqualified Str therefore refers to this String field rather
    ''' than to the Visual Basic Str function.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Shows the hint for the character at index i of RichTextBox1. It lights that character's key
    ''' button and, for shifted characters, a shift button as well. It sets the left-hand picture in
    ''' PictureBox1 and the right-hand picture in PictureBox2. It always returns 0; with no As
    ''' clause the result is typed Object, and the value tells the caller nothing.
    ''' </summary>
    Private Function highlighter()
        ' i is neither a parameter nor a local here; it is read from the class. The caller must
        ' set i to the position of the character to hint before it calls highlighter.
        Dim ch As Char
        ' letters is rebuilt on every call. For a text of n characters, each call allocates an
        ' n-element array although only one element is read, so the cost of a call grows with the
        ' length of the text.
        Dim letters As Char()
        ' The whole text is copied into a new array on every call, so any edits made to the box
        ' since the last call are seen.
        letters = RichTextBox1.Text.ToCharArray()

        ' i must lie from 0 to the text length minus one. An empty box, or an index at or past the
        ' end, throws IndexOutOfRangeException here, before any button or picture changes.
        ch = letters(i)
        ' Ascii is an Integer, so subtracting 32 from any Char code in the Select below stays well
        ' inside its range and cannot overflow.
        Dim Ascii As Integer
        ' For plain ASCII characters Asc returns the code point, for example 'a' gives 97.
        Ascii = Asc(ch)

        ' Cases are keyed by the code minus 32, so space (32) becomes 0 and '~' (126) becomes 94.
        ' Only printable ASCII from 32 to 126 can match. Any other character, such as a line break
        ' or a tab, matches no case and leaves the previous highlight on screen. Each value
        ' appears only once, so the order of the cases does not affect which branch runs.
        Select Case (Ascii - 32)
            ' 91 is '{' (123 - 32). The pattern used throughout: a character typed with shift
            ' lights a shift button (Button43 or Button54) as well as its key. The other hand's
            ' picture then becomes left5 or right5 instead of the idle cs1 or cs2.
            Case 91
                ' clearpicture is called first in this branch, before any BackColor or Image is
                ' set. Whatever it changes is therefore finished before the new highlight is
                ' applied and cannot overwrite it.
                clearpicture()
                ' Worked trace: '{' has code 123, and 123 - 32 = 91, so this branch runs. It
                ' lights Button54 and Button19 and shows right5 in PictureBox2 and left5 in
                ' PictureBox1.
                PictureBox2.Image = My.Resources.Resources.right5
                ' The highlight colour, RGB 130, 244, 107, is written out literally in every case,
                ' so changing it means changing each of these lines.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' Color.FromArgb with three arguments builds a fully opaque colour with alpha 255.
                ' The button face takes exactly this colour, with nothing of its earlier colour
                ' showing through.
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' The two picture boxes and the buttons are separate controls, and each line
                ' assigns a different property. The order of the assignments inside a branch
                ' therefore makes no difference to what is on screen once the method returns.
                PictureBox1.Image = My.Resources.Resources.left5

            ' 59 is '[' (91 - 32), the unshifted character on the same button as '{'. Only
            ' Button19 lights, and the idle left hand shows cs1.
            Case 59
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                ' '[' is code 91, giving 59. PictureBox2 shows right5 exactly as for '{'. The
                ' shifted and unshifted characters of one key share the key hand's picture and
                ' differ only in the shift button and in the other hand's picture.
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 93 is '}' (125 - 32) and 61 is ']' (93 - 32); both are on Button18, and only '}'
            ' adds shift.
            Case 93
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5

            ' ']' is code 93, giving 61. This case uses the same right5 picture and Button18 as
            ' '}' at case 93, but it leaves Button54 alone and shows the idle cs1 on the left.
            Case 61
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 92 is '|' (124 - 32) and 60 is '\' (92 - 32); both are on Button17, and only '|'
            ' adds shift.
            Case 92
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5

            ' '\' is code 92, giving 60. Button17 and right5 match '|' at case 92, with cs1 on the
            ' left instead of Button54 and left5.
            Case 60
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 16 to 25 are the digits '0' (48) to '9' (57). A key for the left hand shows a left
            ' picture in PictureBox1 with cs2 on the right. A key for the right hand shows a right
            ' picture in PictureBox2 with cs1 on the left.
            Case 16
                ' '0' (48) maps to 16 and is played by the right hand, with right5 and Button9,
                ' though it opens the digit cases. The buttons are not numbered in keyboard order:
                ' '1' to '5' use Button14 down to Button10, and '6' to '9' use Button2, Button7,
                ' Button4 and Button3.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 17
                ' '1' (49) maps to 17 and shows left5 with Button14. Its shifted form '!' at case
                ' 1 lights the same Button14.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 18
                ' '2' (50) maps to 18 and shows left4 with Button13. The picture number falls from
                ' left5 to left2 as the digits move from '1' to '4'.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 19
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 20
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            ' '5' (53) maps to 21 and shows left2, the same picture as '4' at case 20. Two
            ' neighbouring keys can share one hand picture while lighting different buttons.
            Case 21
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 22
                ' '6' (54) maps to 22, where the hint moves to the right hand: right2 in
                ' PictureBox2, Button2 lit, and cs1 in PictureBox1.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 23
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 24
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 25
                ' '9' (57) maps to 25 and shows right4 with Button3. Its shifted form '(' at case
                ' 8 reuses the same picture and button and adds Button54.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 64 is '`' (96 - 32). 94 is '~' (126 - 32) and lights the same Button1, plus shift.
            Case 64
                ' '`' (96) maps to 64. It shows left5 with Button1, and the right hand stays idle
                ' with cs2.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 94
                ' '~' (126) maps to 94, the highest value any case handles. The key is on the
                ' left, so the shift comes from Button43 and the right picture becomes right5.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button1.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            ' 1, 32, 3 and 4 are '!', '@', '#' and '$', the shifted forms of the digits 1 to 4.
            ' They light the same buttons as cases 17 to 20 (Button14 down to Button11), plus
            ' Button43.
            Case 1
                ' '!' (33) maps to 1. In every shifted case in this Select, a left-hand key pairs
                ' with Button43 and right5 in PictureBox2. A right-hand key pairs with Button54
                ' and left5 in PictureBox1. The shift button lit is thus on the side opposite the
                ' key.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            ' '@' is code 64, and 64 - 32 = 32. That is why this case's value sits apart from 1, 3
            ' and 4 even though it belongs to the same row of shifted digits.
            Case 32
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button13.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 3
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button12.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 4
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            ' 5 is '%' (37). It lights the same Button10 and left2 picture as '5' at case 21,
            ' adding Button43 and right5.
            Case 5
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            ' 62, 6, 10, 8, 9 and 11 are '^', '&', '*', '(', ')' and '+'. Each lights the button
            ' of its unshifted digit or '=' (cases 22, 23, 24, 25, 16 and 29), together with
            ' Button54.
            Case 62
                ' '^' is code 94, giving 62. It lights Button2, the button of '6' at case 22, and
                ' keeps that case's right2 picture.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button2.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 6
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button7.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 10
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 8
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            ' 9 is ')' (41). It lights Button9 with right5, as '0' does at case 16, with Button54
            ' and left5 for the shift.
            Case 9
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 11
                ' 11 is '+' (43). It lights Button5 with right5, the same pair that '=' uses at
                ' case 29.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            ' 29 is '=' (61 - 32), on Button5, the same button as '+'.
            Case 29
                ' '=' (61) maps to 29. It is unshifted, so only Button5 lights and the idle cs1
                ' stays on the left.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 65 to 90 are the lowercase letters 'a' (97) to 'z' (122), one button each, with no
            ' shift.
            Case 65
                ' 'a' (97) maps to 65 and shows left5 with Button29. The right hand is idle, so
                ' PictureBox2 shows cs2.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 66
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 67
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 68
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 69
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 70
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 71
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 72
                ' 'h' (104) maps to 72, the first lowercase letter here played by the right hand.
                ' From this letter the roles of the two picture boxes swap, with right2 shown and
                ' cs1 on the left.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 73
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 74
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 75
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 76
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 77
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 78
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 79
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 80
                ' 'p' (112) maps to 80 and shows right5 with Button21, the same picture the
                ' right-hand punctuation cases use.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 81
                ' 'q' (113) maps to 81 and returns to the left hand, with left5 and Button16.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 82
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 83
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 84
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 85
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 86
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 87
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 88
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            Case 89
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 90
                ' 'z' (122) maps to 90, the last lowercase letter, and shows left5 with Button53.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            ' 0 is the space character (32). It is the only case that uses the left1 picture.
            Case 0
                ' Space needs no shift, so only Button55 lights, and the right hand shows the idle
                ' cs2.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.cs2
            ' 33 to 58 are the capitals 'A' (65) to 'Z' (90). Each lights the same button as its
            ' lowercase letter 32 cases higher, plus a shift button. For example, 'A' at 33 and
            ' 'a' at 65 both light Button29.
            Case 33
                ' 'A' (65) maps to 33. It uses the same left5 picture and Button29 as 'a', and
                ' swaps the idle cs2 for right5 while lighting Button43.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 34
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 35
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 36
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 37
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 38
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 39
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 40
                ' 'H' (72) maps to 40, the first right-hand capital. The shift moves to Button54,
                ' and PictureBox1 shows left5 while Button34 lights as for 'h'.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 41
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 42
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 43
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 44
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 45
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 46
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 47
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 48
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 49
                ' 'Q' (81) maps to 49. The key is back on the left hand, so Button43 and right5
                ' are used again.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 50
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 51
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 52
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 53
                ' 'U' (85) maps to 53 and is played by the right hand, so it uses Button54 and
                ' left5 rather than Button43.
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 54
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 55
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 56
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            Case 57
                clearpicture()
                PictureBox2.Image = My.Resources.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 58
                ' 'Z' (90) maps to 58, the last capital, and lights Button53 with Button43.
                clearpicture()
                PictureBox1.Image = My.Resources.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.Resources.right5
            ' 31, 30 and 28 are '?', '>' and '<' (63, 62, 60). They share Button44, Button45 and
            ' Button46 with their unshifted forms '/', '.' and ',' (cases 15, 14, 12), and add
            ' Button54.
            Case 31
                ' No branch from here to End Select calls clearpicture. Each of these branches
                ' sets only its two pictures and its own buttons, so whatever clearpicture would
                ' reset stays as the previous character left it. '?' (63) maps to 31.
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 30
                ' '>' (62) maps to 30. It shows right4 with Button45, the same pair as '.' at case
                ' 14, plus Button54 and left5.
                PictureBox2.Image = My.Resources.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 28
                ' '<' (60) maps to 28. It shows right3 with Button46, the same pair as ',' at case
                ' 12.
                PictureBox2.Image = My.Resources.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            ' 15, 14 and 12 are '/', '.' and ',' (47, 46, 44), the unshifted characters on
            ' Button44, Button45 and Button46.
            Case 15
                ' '/' (47) maps to 15. It lights Button44 with right5, and the left hand shows the
                ' idle cs1.
                PictureBox2.Image = My.Resources.Resources.right5
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 14
                PictureBox2.Image = My.Resources.Resources.right4
                Button45.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 12
                PictureBox2.Image = My.Resources.Resources.right3
                Button46.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 7 is the apostrophe (39) and 2 is the double quote (34); both are on Button35, and
            ' only the quote adds shift.
            Case 7
                ' The apostrophe (39) maps to 7. It lights Button35 with right5 and cs1, with no
                ' shift.
                PictureBox2.Image = My.Resources.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 2
                ' The double quote (34) maps to 2. It adds Button54 and swaps cs1 for left5 on the
                ' left.
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            ' 26 is ':' (58) and 27 is ';' (59); both are on Button32, and only ':' adds shift.
            Case 26
                ' ':' (58) maps to 26. The key is on the right, so Button54 and left5 supply the
                ' shift.
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
            Case 27
                ' ';' (59) maps to 27. It lights Button32 alone, with the idle cs1 on the left.
                PictureBox2.Image = My.Resources.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            ' 13 is '-' (45) and 63 is '_' (95); both are on Button6, and only '_' adds shift.
            Case 13
                ' '-' (45) maps to 13. It lights Button6 with right5, and the left hand shows cs1.
                PictureBox2.Image = My.Resources.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.cs1
            Case 63
                ' '_' (95) maps to 63, the last case in the Select. It is the shifted form of '-',
                ' so it lights Button6 together with Button54.
                PictureBox2.Image = My.Resources.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.Resources.left5
        End Select

        ' This is the only return, reached after any case or after no match.
        Return 0
    End Function
    
End Class
