' Shows which on-screen keyboard buttons to press for the most recently typed character. Each call
' first clears earlier highlighting. It then reads the character at position i-1 of RichTextBox1's
' text and subtracts 32 from its character code. A Select Case maps that code to one or two of the
' button fields below and paints them light blue. Shifted characters light the base key's button
' plus Button43 or Button54. The method therefore depends on the field i holding the 1-based
' position of that character and on the button fields referring to live controls.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lit alone for a backquote (Asc 96, code 64) and together with Button43 for '~' (Asc 126,
    ''' code 94).
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button

    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button

    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button

    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button

    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button

    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    ''' <summary>
    ''' The second button lit for about half of the shifted characters: ^ &amp; * ( ) _ + { } | : "
    ''' &lt; &gt; ? and uppercase H-P, U and Y.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    ''' <summary>
    ''' Lit only for a space, which is code 0.
    ''' </summary>
    Friend WithEvents Button55 As System.Windows.Forms.Button
    ''' <summary>
    ''' The second button lit for the other shifted characters: ~ ! @ # $ % and uppercase A-G, Q-T,
    ''' V-X and Z.
    ''' </summary>
    Friend WithEvents Button43 As System.Windows.Forms.Button

    ''' <summary>
    ''' Read by dehighlighter as a 1-based position into RichTextBox1.Text. It must lie between 1
    ''' and the text length, otherwise chars(i - 1) throws IndexOutOfRangeException. An empty text
    ''' box gives an empty array, so no value of i is valid then.
    ''' </summary>
    Dim i As Integer

#Region "dehighlighter"
    ''' <summary>
    ''' Has no As clause, so the result is an Object. The only return path yields 0, and callers get
    ''' no information from it; the effect is entirely the button colours.
    ''' </summary>
    Private Function dehighlighter()

        'clear the previous highlighting, then highlight the key(s) for the last character typed
        Call clearpicture()

        ' Holds Asc(ch) - 32, so the printable ASCII range 32..126 becomes 0..94.
        Dim code As Integer
        Dim ch As Char
        Dim chars As Char()

        'the text typed so far; the most recent letter is at the index i-1


        'hence chars is an array containing the individual charcters of the entire line typed so far, ch stores the most recently typed alphabet
        chars = RichTextBox1.Text.ToCharArray()
        ' Only the single character at i-1 is examined; the rest of the array is not used.
        ch = chars(i - 1)
        ' Worked example: 'k' is Asc 107, so code is 75, and Case 75 lights Button40. Space (Asc
        ' 32) gives 0.
        code = Asc(ch) - 32

            ' There is no Case Else. Characters without a case, such as a newline (Asc 10, code
            ' -22), a tab (Asc 9, code -23) or anything above Asc 126, leave every button in the
            ' cleared state.
            Select Case code
                ' '{' is Asc 123, so code is 91, which lights Button54 plus Button19. The
                ' unshifted '[' (Asc 91, code 59) lights Button19 alone.
                Case 91
                    ' Every branch uses the same RGB value 186, 208, 246. Changing the highlight
                    ' colour means editing each assignment in this Select.
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button19.BackColor = Color.FromArgb(186, 208, 246)

                Case 59
                    Button19.BackColor = Color.FromArgb(186, 208, 246)


                ' '}' (Asc 125, code 93) and ']' (Asc 93, code 61) share Button18 in the same way.
                Case 93
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button18.BackColor = Color.FromArgb(186, 208, 246)
                Case 61
                    Button18.BackColor = Color.FromArgb(186, 208, 246)

                ' '|' (Asc 124, code 92) adds Button54 to Button17, which the backslash (Asc 92,
                ' code 60) lights alone.
                Case 92
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button17.BackColor = Color.FromArgb(186, 208, 246)

                Case 60
                    Button17.BackColor = Color.FromArgb(186, 208, 246)

                ' Digits '0'-'9' are Asc 48-57, so codes 16-25. For example, '5' gives 21 and
                ' lights Button10. '0' maps to Button9, and '1' through '9' map to Button14, 13,
                ' 12, 11, 10, 2, 7, 4, 3.
                Case 16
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
                    Button2.BackColor = Color.FromArgb(186, 208, 246)
                Case 23
                    Button7.BackColor = Color.FromArgb(186, 208, 246)


                Case 24
                    Button4.BackColor = Color.FromArgb(186, 208, 246)
                Case 25
                    Button3.BackColor = Color.FromArgb(186, 208, 246)
                ' Backquote: Asc 96 minus 32.
                Case 64
                    Button1.BackColor = Color.FromArgb(186, 208, 246)
                Case 94 '~
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button1.BackColor = Color.FromArgb(186, 208, 246)

                Case 1 '!
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button14.BackColor = Color.FromArgb(186, 208, 246)

                ' '@' is Asc 64, so code 32. It sits here beside '!' and '#' rather than in
                ' numeric order, and pairs Button43 with Button13, the '2' button.
                Case 32
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button13.BackColor = Color.FromArgb(186, 208, 246)

                Case 3
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button12.BackColor = Color.FromArgb(186, 208, 246)

                ' '$' (Asc 36, code 4) and '%' (Asc 37, code 5) pair Button43 with the '4' and '5'
                ' buttons.
                Case 4
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button11.BackColor = Color.FromArgb(186, 208, 246)
                Case 5
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button10.BackColor = Color.FromArgb(186, 208, 246)

                ' '^' is Asc 94, so code 62, which pairs Button54 with Button2, the '6' button.
                Case 62
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button2.BackColor = Color.FromArgb(186, 208, 246)
                Case 6 '&  
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button7.BackColor = Color.FromArgb(186, 208, 246)
                Case 10 '*  
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button4.BackColor = Color.FromArgb(186, 208, 246)
                ' '(' lands on Button3, the '9' button, and ')' lands on Button9, the '0' button.
                Case 8 '(   
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button3.BackColor = Color.FromArgb(186, 208, 246)
                Case 9 ')     
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button9.BackColor = Color.FromArgb(186, 208, 246)

                ' '_' (Asc 95, code 63) adds Button54 to Button6, which '-' (Asc 45, code 13)
                ' lights alone further down.
                Case 63
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button6.BackColor = Color.FromArgb(186, 208, 246)

                ' '+' (Asc 43, code 11) adds Button54 to Button5. The unshifted '=' (Asc 61, code
                ' 29) lights Button5 alone in the next case.
                Case 11
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button5.BackColor = Color.FromArgb(186, 208, 246)

                Case 29
                    Button5.BackColor = Color.FromArgb(186, 208, 246)


                    ' letter keys
                Case 65 'A
                    ' Codes 65-90 are reached by lowercase letters, since 'a' is Asc 97 and 97 -
                    ' 32 = 65. An uppercase 'A' (Asc 65) arrives as code 33 instead and is handled
                    ' with the shifted cases.
                    Button29.BackColor = Color.FromArgb(186, 208, 246)
                Case 66 'B
                    Button49.BackColor = Color.FromArgb(186, 208, 246)

                Case 67 'C
                    Button51.BackColor = Color.FromArgb(186, 208, 246)

                Case 68 'D
                    Button31.BackColor = Color.FromArgb(186, 208, 246)

                Case 69 ' E
                    Button28.BackColor = Color.FromArgb(186, 208, 246)

                Case 70 'F
                    Button41.BackColor = Color.FromArgb(186, 208, 246)
                Case 71 'G
                    Button37.BackColor = Color.FromArgb(186, 208, 246)

                Case 72 'H
                    Button34.BackColor = Color.FromArgb(186, 208, 246)

                Case 73 'I
                    Button20.BackColor = Color.FromArgb(186, 208, 246)
                Case 74 'J
                    Button30.BackColor = Color.FromArgb(186, 208, 246)

                Case 75 'K
                    Button40.BackColor = Color.FromArgb(186, 208, 246)

                Case 76 'L
                    Button33.BackColor = Color.FromArgb(186, 208, 246)

                Case 77 'M
                    Button47.BackColor = Color.FromArgb(186, 208, 246)

                Case 78 'N
                    Button48.BackColor = Color.FromArgb(186, 208, 246)

                Case 79 'O
                    Button22.BackColor = Color.FromArgb(186, 208, 246)

                Case 80 'P
                    Button21.BackColor = Color.FromArgb(186, 208, 246)

                Case 81 'Q
                    Button16.BackColor = Color.FromArgb(186, 208, 246)
                Case 82 'R
                    Button27.BackColor = Color.FromArgb(186, 208, 246)

                Case 83 'S
                    Button39.BackColor = Color.FromArgb(186, 208, 246)

                Case 84 'T
                    Button26.BackColor = Color.FromArgb(186, 208, 246)

                Case 85 'U
                    Button23.BackColor = Color.FromArgb(186, 208, 246)

                Case 86 'V
                    Button50.BackColor = Color.FromArgb(186, 208, 246)

                Case 87 'W
                    Button24.BackColor = Color.FromArgb(186, 208, 246)

                Case 88 'X
                    Button52.BackColor = Color.FromArgb(186, 208, 246)

                Case 89 'Y
                    Button25.BackColor = Color.FromArgb(186, 208, 246)

                Case 90 'Z
                    Button53.BackColor = Color.FromArgb(186, 208, 246)

                ' Space is the only character whose code is 0.
                Case 0 ' space
                    Button55.BackColor = Color.FromArgb(186, 208, 246)
                    'shift+keys
                Case 33 ' one finger for shift => 4 more for the letter
                    ' Uppercase letters are Asc 65-90, so codes 33-58. 'A' gives 33 and lights the
                    ' same letter button as 'a' (Button29) plus Button43. Each case down to 58
                    ' follows this pattern with either Button43 or Button54.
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
                    ' From 'H' (Asc 72, code 40) through 'P' (code 48) the extra button switches
                    ' to Button54.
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
                    ' 'Q' (Asc 81, code 49) returns to Button43 for Q, R, S and T.
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button16.BackColor = Color.FromArgb(186, 208, 246)
                Case 50
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button27.BackColor = Color.FromArgb(186, 208, 246)
                    '"S"
                Case 51
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button39.BackColor = Color.FromArgb(186, 208, 246)
                Case 52
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button26.BackColor = Color.FromArgb(186, 208, 246)
                Case 53
                    ' 'U' (Asc 85, code 53) uses Button54, while V, W and X go back to Button43.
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
                    ' 'Y' (Asc 89, code 57) uses Button54, and 'Z' (code 58) uses Button43.
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button25.BackColor = Color.FromArgb(186, 208, 246)
                Case 58
                    Button43.BackColor = Color.FromArgb(186, 208, 246)
                    Button53.BackColor = Color.FromArgb(186, 208, 246)


                    ' CODE FOR KEYS THAT GET HIGHLIGHTED TWICE BUT FOR THE BOTTOM PORTION OF THE KEYBOARD
                Case 31
                    ' '?' is Asc 63, so code 31. '>' gives 30 and '<' gives 28. Each pairs
                    ' Button54 with the button that '/', '.' or ',' lights alone below.
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button44.BackColor = Color.FromArgb(186, 208, 246)
                Case 30
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button45.BackColor = Color.FromArgb(186, 208, 246)
                Case 28
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button46.BackColor = Color.FromArgb(186, 208, 246)
                    ' CODE FOR KEYS THAT GET HIGHLIGHTED TWICE BUT FOR THE BOTTOM PORTION OF THE KEYBOARD

                    'code for keys that get highlighted again and again
                Case 15
                    ' '/' (Asc 47) gives 15, '.' (Asc 46) gives 14, and ',' (Asc 44) gives 12.
                    Button44.BackColor = Color.FromArgb(186, 208, 246)

                Case 14
                    Button45.BackColor = Color.FromArgb(186, 208, 246)
                Case 12
                    Button46.BackColor = Color.FromArgb(186, 208, 246)

                ' The apostrophe (Asc 39, code 7) lights Button35. The double quote (Asc 34, code
                ' 2) adds Button54 to the same button.
                Case 7
                    Button35.BackColor = Color.FromArgb(186, 208, 246)
                Case 2
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button35.BackColor = Color.FromArgb(186, 208, 246)
                ' ':' (Asc 58, code 26) adds Button54 to Button32, which ';' (Asc 59, code 27)
                ' lights alone.
                Case 26
                    Button54.BackColor = Color.FromArgb(186, 208, 246)
                    Button32.BackColor = Color.FromArgb(186, 208, 246)
                Case 27
                    Button32.BackColor = Color.FromArgb(186, 208, 246)
                ' '-' is Asc 45, so code 13, sharing Button6 with the '_' case.
                Case 13
                    Button6.BackColor = Color.FromArgb(186, 208, 246)

                    'MARKER FOR KEYS THAT GET HIGHLIGHTED AGAIN AND AGAIN
            End Select

        ' This value is the same for every character, matched or not.
        Return 0
    End Function

#End Region
End Class
