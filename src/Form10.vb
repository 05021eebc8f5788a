Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CtlArray is created with each Form10 instance, so before anything is added it is an empty
    ''' ArrayList rather than Nothing. Because an ArrayList is untyped, items read back from it come
    ''' out as Object and need a cast before use.
    ''' </summary>
    Dim CtlArray As New ArrayList
    ''' <summary>
    ''' intX and intY are Integer fields, so each new Form10 starts them at 0. They keep their
    ''' values between events of the same instance.
    ''' </summary>
    Dim intX As Integer
    Dim intY As Integer
    ''' <summary>
    ''' Xratio and Yratio are Single, so they start at 0. In .NET, floating-point division by zero
    ''' does not throw, so dividing by either one before it is set gives Infinity or NaN rather than
    ''' an exception.
    ''' </summary>
    Dim Xratio As Single
    Dim Yratio As Single
    ''' <summary>
    ''' check and timeLimit are Public, so code outside this class can read and set them on a Form10
    ''' instance. Until that happens, check is False and timeLimit is 0.
    ''' </summary>
    Public check As Boolean
    Public timeLimit As Integer
    ''' <summary>
    ''' back is private to the form and starts as False for every new instance.
    ''' </summary>
    Dim back As Boolean
    ''' <summary>
    ''' In VB.NET one As Integer clause applies to every name in the list. So inc, j, wrongcount and
    ''' charlength are all Integer, and each starts at 0.
    ''' </summary>
    Dim inc, j, wrongcount, charlength As Integer
    ''' <summary>
    ''' typedChar is declared without a size, so it is Nothing until an array is assigned. Reading
    ''' its Length or an element before then throws NullReferenceException.
    ''' </summary>
    Dim typedChar() As Char
    ''' <summary>
    ''' str starts as Nothing. Calling a String instance method on it before it is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Lights the key, or keys, for the character at index i of RichTextBox1 and shows the finger
    ''' images for both hands. PictureBox1 always takes a left* or cs1 image and PictureBox2 a
    ''' right* or cs2 image. The function has no As clause, so it returns Object.
    ''' </summary>
    Private Function highlighter()
        ' chars and ch are locals, so each call rebuilds them from the current text. Nothing from
        ' an earlier call carries over except the button colours and PictureBox images already set
        ' on the form.
        Dim chars() As Char
        Dim ch As Char
        ' The whole text is copied into a new array just to read one character. If i is negative
        ' or not less than the text length, including when the box is empty, the next line throws
        ' IndexOutOfRangeException.
        chars = RichTextBox1.Text.ToCharArray
        ch = chars(i)
        ' Every case label lies between 32 and 126, and for those characters Asc gives the
        ' character's own code. For characters outside that range the result of Asc depends on the
        ' system code page.
        Dim ascii As Integer
        ' The case labels below are Asc character codes, so 65 to 90 are A to Z, 97 to 122 are a
        ' to z and 32 is the space. A character with no matching case, such as a line break or
        ' tab, changes nothing. The previous key stays lit and the images stay as they were.
        ascii = Asc(ch)
        ' Each branch follows one pattern. One hand gets a finger image and the key it presses is
        ' coloured. The other hand gets cs1 or cs2 when it is idle, or left5 or right5 when it
        ' holds Shift. A shifted character lights two buttons: its own key plus Button43 or
        ' Button54.
        Select Case ascii
            ' The labels are single values with no repeats, so VB runs at most one branch per
            ' call. They are listed in keyboard order, not numeric order, so finding where a code
            ' is handled means searching the whole list. Example: 123, the left curly brace,
            ' matches only this branch.
            Case 123
                ' clearpicture runs before any image or colour is set in this branch. Whatever it
                ' resets is therefore applied again afterwards rather than wiping out the new
                ' highlight.
                clearpicture()
                ' The curly brace needs a right-hand finger plus the left-hand Shift. That makes
                ' this one of the branches where both PictureBoxes show a finger image and neither
                ' shows an idle image.
                PictureBox2.Image = My.Resources.right5
                ' The highlight colour is the literal RGB (130, 244, 107), written out again in
                ' every branch. Changing it means editing each occurrence.
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                ' Button54 is the Shift button lit for characters typed with the right hand.
                ' Button19 is the key this branch shares with 91, the plain square bracket.
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                ' Every branch in this Select Case assigns both PictureBox1 and PictureBox2. A
                ' matched character therefore replaces both hand images, and no image from the
                ' previous character is left on either hand.
                PictureBox1.Image = My.Resources.left5
            ' The shifted and unshifted characters of one key share that key's button. Here 91
            ' lights Button19 alone with cs1 on the left hand, while 123 above lights Button19
            ' together with Button54 and left5.
            Case 91
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button19.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 125 and 93, the closing brace and closing square bracket, mirror 123 and 91 exactly.
            ' The only change is that Button18 takes the place of Button19.
            Case 125
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 93
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button18.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 124 and 92, the vertical bar and the backslash, repeat the same pattern on Button17.
            ' All three of these bracket-row keys therefore show right5 on PictureBox2.
            Case 124
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 92
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button17.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 48, the digit zero, is handled here beside the bracket keys rather than just before
            ' 49. It uses right5 and Button9. Further down, 41, the closing parenthesis, lights
            ' the same Button9 and adds Button54.
            Case 48
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button9.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Worked pair for the same key: 49 lights Button14 with left5 and cs2. The shifted
            ' form 33 further down lights Button14 plus Button43, and shows right5 instead of cs2
            ' on the right hand.
            Case 49
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' The left-hand digits 1 to 5 light Button14 down to Button10. Their finger images are
            ' left5, left4, left3, left2 and left2. Because 52 and 53 share left2, the image alone
            ' cannot tell those two keys apart; only the lit button can.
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
                PictureBox1.Image = My.Resources.left2
                Button11.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            Case 53
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button10.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' From 54 onward the digits move to the right hand: 54 and 55 use right2, 56 uses
            ' right3, 57 uses right4 and 48 uses right5, each with cs1 on PictureBox1. Worked
            ' example: typing 7 gives code 55, which lights Button7 and shows right2 with cs1.
            Case 54
                clearpicture()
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
                PictureBox2.Image = My.Resources.right3
                Button4.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 57
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button3.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 96 and 126 share Button1. The shifted 126 adds Button43 and puts right5 on the right
            ' hand.
            Case 96
                ' 96, the backquote, uses the same left5 image as 49 and 97 but lights its own
                ' Button1.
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
            ' In the shifted digit row the left-hand characters pair Button43 with right5 on
            ' PictureBox2. The right-hand characters below, from 94 on, pair Button54 with left5
            ' on PictureBox1.
            Case 33
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button14.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' 64, the at sign, lights Button13 like 50, so here it is the shifted form of the
            ' digit 2. In the same way 35, 36 and 37 pair with 51, 52 and 53 on Button12, Button11
            ' and Button10, with the same left-hand images.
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
            ' Codes 94, 38, 42, 40 and 41 are the shifted right-hand digits. Each lights the same
            ' key button and right-hand image as its plain digit: 94 with 54 on Button2, 38 with
            ' 55 on Button7, 42 with 56 on Button4, 40 with 57 on Button3, and 41 with 48 on
            ' Button9.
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
            Case 43
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' 61 and 43 share Button5. Only the shifted 43 adds Button54 and the left5 image.
            Case 61
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button5.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' The lowercase letters light a single key and show the idle image, cs1 or cs2, on the
            ' other hand. Their uppercase forms further down reuse the same key buttons and add
            ' Shift.
            Case 97
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' The letters are listed alphabetically, so the hand often switches from one branch to
            ' the next. PictureBox1 shows which hand is used: a left image for a left-hand key, or
            ' cs1 when the right hand types.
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
            ' 99, 100 and 101 all use left3 but light Button51, Button31 and Button28. Three keys
            ' thus share one finger image, and the button, not the image, identifies the key.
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
            ' left2 covers six lowercase letters: 98, 102, 103, 114, 116 and 118. Each lights a
            ' different button.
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
            ' 104 is the first lowercase letter sent to the right hand. Right-hand branches set
            ' PictureBox2 first and then PictureBox1, the reverse of the left-hand branches. The
            ' order makes no difference to what is shown, because nothing reads the images between
            ' the two assignments.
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
            ' right2 serves six lowercase letters: 104, 106, 109, 110, 117 and 121. This mirrors
            ' the six left2 letters on the other hand.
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
            ' Among the right-hand lowercase letters, 111 and 108 use right4, 105 and 107 use
            ' right3, and only 112 uses right5.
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
            ' 113 returns to the left hand with left5, the same image as 97 and 122.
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
            ' 115, 119 and 120 are the lowercase letters shown with left4. They light Button39,
            ' Button24 and Button52.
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
            ' Between 113 and 120, 117 is the only letter typed with the right hand. Its branch
            ' therefore puts cs1 on PictureBox1, while its neighbours put cs2 on PictureBox2.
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
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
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
            ' The space is the only branch that uses the left1 image, and Button55 is lit only
            ' here.
            Case 32
                clearpicture()
                PictureBox1.Image = My.Resources.left1
                Button55.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.cs2
            ' Each uppercase letter lights the same key button as its lowercase form plus one
            ' Shift button. For example, 65 lights Button29 like 97 does, and adds Button43 with
            ' right5 on the right hand.
            Case 65
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button29.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 66
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button49.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 67
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button51.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 68
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button31.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 69
                clearpicture()
                PictureBox1.Image = My.Resources.left3
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button28.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 70
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button41.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 71
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button37.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' 72 is the first uppercase letter typed with the right hand. Like the shifted
            ' right-hand digits, it lights Button54 instead of Button43 and puts left5 on
            ' PictureBox1. Its key button, Button34, and its image, right2, match 104.
            Case 72
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button34.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 73
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button20.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 74
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button30.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 75
                clearpicture()
                PictureBox2.Image = My.Resources.right3
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button40.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 76
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button33.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 77
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button47.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 78
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button48.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 79
                clearpicture()
                PictureBox2.Image = My.Resources.right4
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button22.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 80
                clearpicture()
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button21.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' 81 moves back to the left hand, so the Shift button switches back to Button43 and
            ' PictureBox2 shows right5. Its key button, Button16, matches 113.
            Case 81
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button16.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 82
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button27.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 83
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button39.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 84
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button26.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            ' Among 81 to 90, only 85 and 89 are right-hand letters. They are the only ones in
            ' that span that light Button54 and put left5 on PictureBox1.
            Case 85
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button23.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 86
                clearpicture()
                PictureBox1.Image = My.Resources.left2
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button50.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 87
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button24.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 88
                clearpicture()
                PictureBox1.Image = My.Resources.left4
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button52.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 89
                clearpicture()
                PictureBox2.Image = My.Resources.right2
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button25.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' 90 is the last letter. The branches that follow cover the punctuation keys near the
            ' bottom and home rows.
            Case 90
                clearpicture()
                PictureBox1.Image = My.Resources.left5
                Button43.BackColor = Color.FromArgb(130, 244, 107)
                Button53.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox2.Image = My.Resources.right5
            Case 63
                ' 63 and 47 share Button44, 62 and 46 share Button45, and 60 and 44 share
                ' Button46. The shifted code in each pair adds Button54 and left5.
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button44.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' The three bottom-row punctuation keys Button44, Button45 and Button46 take right5,
            ' right4 and right3 in that order. This holds both for the shifted codes 63, 62 and 60
            ' and for the plain codes 47, 46 and 44.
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
            ' 47, 46 and 44 are the plain forms, so each shows cs1 on PictureBox1 and lights no
            ' Shift button.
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
            ' 39 and 34 share Button35, 59 and 58 share Button32, and 45 and 95 share Button6. In
            ' each pair only the shifted code adds Button54.
            Case 39
                PictureBox2.Image = My.Resources.right5
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            Case 34
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button35.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            ' Here 58 is listed before 59, the reverse of the other pairs, where the plain code
            ' comes first. The order has no effect, because each label matches exactly one value.
            Case 58
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
            Case 59
                PictureBox2.Image = My.Resources.right5
                Button32.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' Checked label by label, every code from 32 to 126 has exactly one branch in this
            ' Select Case. So among those codes, only characters outside that range, such as line
            ' breaks and tabs, fall through to End Select without a match.
            Case 45
                PictureBox2.Image = My.Resources.right5
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.cs1
            ' 95, the underscore, is the final label. It lights Button6 with Button54 and shows
            ' right5 and left5, the same as the other shifted keys on the right hand.
            Case 95
                PictureBox2.Image = My.Resources.right5
                Button54.BackColor = Color.FromArgb(130, 244, 107)
                Button6.BackColor = Color.FromArgb(130, 244, 107)
                PictureBox1.Image = My.Resources.left5
        End Select
        ' The returned value is always 0 and carries no information about which branch ran or
        ' whether any case matched.
        Return 0
    End Function

End Class
