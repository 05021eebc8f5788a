' Paints one or two on-screen buttons for a single character of RichTextBox1's text. The
' form-level index i selects the character, its character code picks a Select Case branch, and
' that branch sets the chosen buttons' BackColor to the RGB color (186, 208, 246). clearpicture
' runs first, so the branch's colors are applied after whatever that call does. Lowercase letters,
' digits, space and the symbols = - [ ] \ ; ' , . / ` light one button each. Capitals and the
' remaining symbols light the same button as a one-button character plus either Button43 or
' Button54.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Source of the text being examined; only its Text property is read here.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The buttons are only written in this file: each branch below sets the BackColor of one or
    ''' two of them, and no button's state is read.
    ''' </summary>
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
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
    ''' Position of the character to examine, counted from 1, because dehighlighter reads
    ''' chararray(i - 1). It must lie between 1 and the text length. With i = 0, or any i on empty
    ''' text, the index falls outside the array and raises IndexOutOfRangeException. The method
    ''' reads i but never changes it, so the caller must set it first.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Returns 0 on every path; its real result is the change to button colors. There is no Try
    ''' block, so an out-of-range i passes its exception to the caller after clearpicture has
    ''' already run.
    ''' </summary>
    Private Function dehighlighter()

        ' Runs before the index is used, so its effect happens even when the character lookup then
        ' throws. The branch colors are set after it, so within one call it cannot overwrite them.
        clearpicture()
        Dim code As Integer = 0
        ' The whole text is copied into a new array on every call even though one character is
        ' used, so the cost grows with the text length.
        Dim chararray() As Char = RichTextBox1.Text.ToCharArray()
        ' Example: with the text "Hi" and i = 2, chararray(1) is 'i'.
        Dim ch As Char = chararray(i - 1)
        ' Asc gives the character code; for 'i' it is 105, which selects the Button20 branch
        ' below.
        code = Asc(ch)
        ' Each printable ASCII code from 32 to 126 has exactly one branch. Any other code, such as
        ' a tab (9) or a line break (10 or 13), matches none, and the method ends with only
        ' clearpicture's effect.
        Select Case code
            ' The characters {, } and | pair with [, ] and \. Each one lights the same button as
            ' its bracket or backslash partner (Button19, Button18, Button17) plus Button54.
            Case 123
                ' Every branch repeats the same color literal, so changing the highlight color
                ' means editing each assignment. Buttons not named in the chosen branch keep
                ' whatever color they had when clearpicture returned.
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            Case 91
                Button19.BackColor = Color.FromArgb(186, 208, 246)
            Case 125
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 93
                Button18.BackColor = Color.FromArgb(186, 208, 246)
            Case 124
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            Case 92
                Button17.BackColor = Color.FromArgb(186, 208, 246)
            ' Digits: '0' lights Button9, '1' to '5' light Button14 down to Button10, and '6' to
            ' '9' light Button2, Button7, Button4 and Button3.
            Case 48
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            Case 49
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case 50
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 51
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 52
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 53
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            Case 54
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 55
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case 56
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 57
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            ' '`' lights Button1 alone, while '~' lights Button1 and adds Button43.
            Case 96
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            Case 126
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button1.BackColor = Color.FromArgb(186, 208, 246)
            ' The symbols ! @ # $ % reuse the buttons of digits 1 to 5 and add Button43. For
            ' example, '!' lights Button43 and Button14, where '1' lights Button14 alone.
            Case 33
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button14.BackColor = Color.FromArgb(186, 208, 246)
            Case 64
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button13.BackColor = Color.FromArgb(186, 208, 246)
            Case 35
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button12.BackColor = Color.FromArgb(186, 208, 246)
            Case 36
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button11.BackColor = Color.FromArgb(186, 208, 246)
            Case 37
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button10.BackColor = Color.FromArgb(186, 208, 246)
            ' The symbols ^ & * ( ) reuse the buttons of digits 6, 7, 8, 9 and 0 and add Button54
            ' instead. For example, '(' lights Button54 and Button3, the same button as '9'.
            Case 94
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button2.BackColor = Color.FromArgb(186, 208, 246)
            Case 38
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button7.BackColor = Color.FromArgb(186, 208, 246)
            Case 42
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button4.BackColor = Color.FromArgb(186, 208, 246)
            Case 40
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button3.BackColor = Color.FromArgb(186, 208, 246)
            Case 41
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button9.BackColor = Color.FromArgb(186, 208, 246)
            ' '_' and '+' follow the Button54 rule, matching the buttons of '-' (Button6) and '='
            ' (Button5).
            Case 95
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button6.BackColor = Color.FromArgb(186, 208, 246)
            Case 43
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            Case 61
                Button5.BackColor = Color.FromArgb(186, 208, 246)
            ' Lowercase letters light one button each, and no two letters share a button.
            Case 97
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 98
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 99
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 100
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 101
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case 102
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 103
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 104
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 105
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 106
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case 107
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 108
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 109
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 110
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 111
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case 112
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case 113
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 114
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 115
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 116
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            Case 117
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 118
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 119
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 120
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 121
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case 122
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' Space lights Button55 only.
            Case 32
                Button55.BackColor = Color.FromArgb(186, 208, 246)
            ' Capitals light their lowercase letter's button plus one extra. A to G, Q to T, V to
            ' X and Z add Button43, while H to P, U and Y add Button54. Example: 'K' (75) lights
            ' Button54 and Button40, and 'k' (107) lights Button40 alone.
            Case 65
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button29.BackColor = Color.FromArgb(186, 208, 246)
            Case 66
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button49.BackColor = Color.FromArgb(186, 208, 246)
            Case 67
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button51.BackColor = Color.FromArgb(186, 208, 246)
            Case 68
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button31.BackColor = Color.FromArgb(186, 208, 246)
            Case 69
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button28.BackColor = Color.FromArgb(186, 208, 246)
            Case 70
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button41.BackColor = Color.FromArgb(186, 208, 246)
            Case 71
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button37.BackColor = Color.FromArgb(186, 208, 246)
            Case 72
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button34.BackColor = Color.FromArgb(186, 208, 246)
            Case 73
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button20.BackColor = Color.FromArgb(186, 208, 246)
            Case 74
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button30.BackColor = Color.FromArgb(186, 208, 246)
            Case 75
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button40.BackColor = Color.FromArgb(186, 208, 246)
            Case 76
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button33.BackColor = Color.FromArgb(186, 208, 246)
            Case 77
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button47.BackColor = Color.FromArgb(186, 208, 246)
            Case 78
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button48.BackColor = Color.FromArgb(186, 208, 246)
            Case 79
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button22.BackColor = Color.FromArgb(186, 208, 246)
            Case 80
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button21.BackColor = Color.FromArgb(186, 208, 246)
            Case 81
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button16.BackColor = Color.FromArgb(186, 208, 246)
            Case 82
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button27.BackColor = Color.FromArgb(186, 208, 246)
            Case 83
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button39.BackColor = Color.FromArgb(186, 208, 246)
            Case 84
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button26.BackColor = Color.FromArgb(186, 208, 246)
            Case 85
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button23.BackColor = Color.FromArgb(186, 208, 246)
            Case 86
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button50.BackColor = Color.FromArgb(186, 208, 246)
            Case 87
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button24.BackColor = Color.FromArgb(186, 208, 246)
            Case 88
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button52.BackColor = Color.FromArgb(186, 208, 246)
            Case 89
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button25.BackColor = Color.FromArgb(186, 208, 246)
            Case 90
                Button43.BackColor = Color.FromArgb(186, 208, 246)
                Button53.BackColor = Color.FromArgb(186, 208, 246)
            ' '?', '>' and '<' add Button54 to the buttons of '/', '.' and ',' (Button44, Button45
            ' and Button46).
            Case 63
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 62
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 60
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            Case 47
                Button44.BackColor = Color.FromArgb(186, 208, 246)
            Case 46
                Button45.BackColor = Color.FromArgb(186, 208, 246)
            Case 44
                Button46.BackColor = Color.FromArgb(186, 208, 246)
            ' The quote pair and the colon pair follow the same rule: the apostrophe and ';' light
            ' Button35 and Button32 alone, while the double quote and ':' add Button54.
            Case 39
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case 34
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button35.BackColor = Color.FromArgb(186, 208, 246)
            Case 58
                Button54.BackColor = Color.FromArgb(186, 208, 246)
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            Case 59
                Button32.BackColor = Color.FromArgb(186, 208, 246)
            Case 45
                Button6.BackColor = Color.FromArgb(186, 208, 246)
        End Select



        ' Always 0, whichever branch ran or whether any did, so the return value cannot tell a
        ' caller which buttons changed.
        Return 0

    End Function

End Class
