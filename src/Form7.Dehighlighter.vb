' Lights the on-screen key or keys needed to type one character of RichTextBox1's text by changing
' their button colors. dehighlighter first calls clearpicture. It then reads the character at the
' 1-based position held in the field i and turns it into a code with Asc. It subtracts 32 so that
' space becomes selector 0. A single Select Case maps each selector either to one button, or to a
' key button plus Button43 or Button54 for characters that need a second key. The field i must
' hold a valid position before each call, because dehighlighter never checks or changes it.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text that dehighlighter reads. The whole Text is copied to a Char array on each call, so
    ''' position i always refers to the text as it stands at that moment.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Second key lit with the upper-case letters H to P, U and Y, and with the symbols ^ &amp; * (
    ''' ) _ + { } | : " &lt; &gt; ?.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    ''' <summary>
    ''' Lit only by Case 0, which is the space character.
    ''' </summary>
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    ''' <summary>
    ''' Second key lit with the digit symbols ! @ # $ %, with '~', and with the upper-case letters A
    ''' to G, Q to T, V, W, X and Z.
    ''' </summary>
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' The 1-based position of the character to light, read but never changed by dehighlighter.
    ''' Valid values run from 1 to the length of RichTextBox1.Text, so i = 1 reads the first
    ''' character. With i = 0, or i past the end, the access allChar(i - 1) is out of range and
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Dim i As Integer


    ''' <summary>
    ''' Colors the buttons for the character at position i and returns 0 when it finishes. With no
    ''' As clause, its return type is Object. A character whose selector matches no Case leaves only
    ''' the effect of clearpicture.
    ''' </summary>
    Private Function dehighlighter()

        ' Runs before any button is colored, so the colors set by the Select Case below come after
        ' whatever it sets.
        clearpicture()

        Dim allChar() As Char = RichTextBox1.Text.ToCharArray
        ' Converts the 1-based i to a 0-based index. For the text "ab" and i = 2, ch is 'b'. If
        ' the text is empty, the array has no elements and every i throws here.
        Dim ch As Char = allChar(i - 1)

        Dim code As Integer
        ' For ASCII characters, Asc gives the ASCII code. For example, 'b' gives 98, so selector
        ' becomes 66 and Button49 is lit.
        code = Asc(ch)
        Dim selector As Integer
        ' Shifts the code so that space (32) becomes 0. For example, 'A' is 65, so selector = 33,
        ' and 'a' is 97, so selector = 65.
        selector = code - 32
        ' Codes outside these cases light no key here. A line break is code 10, which gives
        ' selector = -22 and matches nothing. Each case value appears once, so the order of the
        ' cases does not change the result. To add a character, add its unshifted key on its own,
        ' and its shifted partner with a Shift button.
        Select Case selector

            ' '{' is 123, so selector = 91. It needs Shift plus the same key as '[', which is
            ' selector = 59.
            Case 91
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            Case 59
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            ' '}' is 125, so selector = 93. It pairs with ']' (93, selector = 61), and both use
            ' Button18.
            Case 93
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 61
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            ' '|' is 124, so selector = 92. It pairs with '\' (92, selector = 60), and both use
            ' Button17.
            Case 92
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            Case 60
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            ' Digits '0' to '9' are selector = 16 to 25. Each one lights only its own key.
            Case 16
                ' '0' is 48, giving selector 16. Case 9 also lights Button9, together with
                ' Button54, for ')'.
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case 17
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case 18
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 19
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 20
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 21
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            Case 22
                ' '6' (selector 22) shares Button2 with '^', which is Case 62.
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 23
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case 24
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 25
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            ' '`' is 96, so selector = 64. '~' is selector = 94 and uses the same key with Shift.
            Case 64
                Button1.BackColor = Color.FromArgb(186, 208, 246)

            ' '~' is 126, the highest code handled here. Any character above it gives a selector
            ' over 94 and lights nothing.
            Case 94
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            ' The shifted digit symbols light the key of their digit together with a Shift button.
            ' For example, '!' is 33, so selector = 1, which lights the '1' key (Button14) with
            ' Button43. '(' is 40, so selector = 8, which lights the '9' key (Button3) with
            ' Button54.
            Case 1
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            ' '@' is 64, so selector = 32, which places it among the digit symbols even though its
            ' value is out of step with them. It lights the '2' key, Button13.
            Case 32
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 3
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 4
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 5
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            ' '^' is 94, so selector = 62. It is paired with the '6' key, Button2.
            Case 62
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 6
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            ' '*' is 42, so selector = 10. It is paired with the '8' key, Button4.
            Case 10
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 8
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            ' ')' is 41, so selector = 9. It is paired with the '0' key, Button9.
            Case 9
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case 63
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button6.BackColor = Color.FromArgb(186, 208, 246)
            Case 11
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            ' '=' is 61, so selector = 29. It shares Button5 with '+', which is selector = 11 and
            ' also needs Shift.
            Case 29
                Button5.BackColor = Color.FromArgb(186, 208, 246)

            ' Lower-case letters 'a' to 'z' are selector = 65 to 90 and light the letter key alone.
            Case 65
                ' 'a' is 97, so selector = 65. Upper-case 'A' (Case 33) lights this same Button29.
                ' Any change to a letter's button must be made in both the lower-case and
                ' upper-case blocks, or the two forms will light different keys.
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 66
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 67
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 68
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 69
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case 70
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 71
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 72
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 73
                ' 'i' is 105, so selector = 73, which lights Button20. 'I' (Case 41) lights the
                ' same button and adds Button54.
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 74
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case 75
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 76
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 77
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 78
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 79
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case 80
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case 81
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 82
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 83
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 84
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            Case 85
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 86
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 87
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 88
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 89
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case 90
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' Space gives selector = 0.
            Case 0
                ' A tab is code 9, which gives selector = -23. Like the line break, it matches no
                ' Case and lights nothing.
                Button55.BackColor = Color.FromArgb(186, 208, 246)

            ' Upper-case letters 'A' to 'Z' are selector = 33 to 58. Each lights the same key as its
            ' lower-case form (selector + 32), plus Button43 or Button54 depending on the letter.
            Case 33
                ' 'A' is 65, so selector = 33. Adding 32 gives 65, the lower-case Case that also
                ' lights Button29.
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 34
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 35
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 36
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 37
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case 38
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 39
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 40
                ' 'H' is 72, so selector = 40. From here to 'P' (selector 48), the second key is
                ' Button54 rather than Button43.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 41
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 42
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case 43
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 44
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 45
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 46
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 47
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case 48
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case 49
                ' 'Q' is 81, so selector = 49. Button43 becomes the second key again for Q to T.
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 50
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 51
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 52
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            Case 53
                ' 'U' is 85, so selector = 53. It is one of the two letters after 'P' paired with
                ' Button54; the other is 'Y' in Case 57.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 54
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 55
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 56
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 57
                ' 'Y' is 89, so selector = 57. It lights Button25, the same button as 'y' in Case
                ' 89, together with Button54.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case 58
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                ' 'Z' is 90, so selector = 58, the last upper-case letter. Selector 59 right after
                ' it is '[', not a letter.
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' '?' (selector = 31), '>' (selector = 30) and '<' (selector = 28) use the keys of
            ' '/', '.' and ',' (selector = 15, 14 and 12) together with Button54.
            Case 31
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 30
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 28
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            Case 15
                ' '/' is 47, so selector = 15. '?' in Case 31 also lights this Button44.
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 14
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 12
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            ' The apostrophe is 39, so selector = 7. The double quote is 34, so selector = 2, and
            ' lights the same Button35 with Shift.
            Case 7
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case 2
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            ' ':' is 58, so selector = 26. It shares Button32 with ';', which is 59, so
            ' selector = 27.
            Case 26
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            Case 27
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            ' '-' is 45, so selector = 13. '_' is selector = 63 and uses Button6 with Shift.
            Case 13
                ' This is the last Case. A selector not listed anywhere above leaves the Select
                ' without coloring any button.
                Button6.BackColor = Color.FromArgb(186, 208, 246)

        End Select


        ' The value is 0 whatever the character, so the result tells the caller nothing about
        ' which keys were lit.
        Return 0


    End Function
End Class
