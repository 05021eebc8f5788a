' Runs a typing exercise in which the learner copies the text of RichTextBox1 into RichTextBox2
' one key at a time, with field i marking the next source character. The KeyPress handler compares
' each key with that character, moves i on, moves the highlight and refreshes the score through
' result. It also records each missed source character in wrongchar. Button59_Click and difficulty
' then read wrongchar to list each distinct missed character and its miss rate against the source
' text. The back flag decides whether backspace can undo progress, and c tracks whether the
' keyboard pictures are hidden.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Characters saved as they are typed; a backspace in back mode removes the last slot.
    ''' </summary>
    Dim typedChar() As Char
    ''' <summary>
    ''' Guards backspace in back mode: at zero there is nothing to undo, and each undo lowers it by
    ''' one.
    ''' </summary>
    Dim j As Integer
    ''' <summary>
    ''' Running count of wrong keys passed to result; a backspace counted as wrong is subtracted
    ''' again, so its net effect is zero.
    ''' </summary>
    Dim wrongcount As Integer
    ''' <summary>
    ''' True while the keyboard panel and both pictures are hidden; showcontrol flips it.
    ''' </summary>
    Dim c As Boolean
    ''' <summary>
    ''' Selects the mode: True lets backspace step i back and cut the typed text, False leaves
    ''' progress where it is.
    ''' </summary>
    Dim back As Boolean
    Dim charlength As Integer
    Dim v As Integer
    ''' <summary>
    ''' Expected source characters of every miss, in order and with repeats; p is the next free
    ''' index, so after three misses p is 3.
    ''' </summary>
    Dim wrongchar() As Char
    Dim p As Integer
    Dim d As Integer
    ''' <summary>
    ''' Text of RichTextBox2 plus the key just pressed; with back False, a backspace restores the
    ''' box from it. Button59_Click and difficulty each declare a local of the same name that hides
    ''' this field.
    ''' </summary>
    Dim str As String

    ''' <summary>
    ''' Stops timing and posts the final score. It then shows each distinct missed character with
    ''' its misses divided by its occurrences in the source, as a percentage.
    ''' </summary>
    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        Timer1.Stop()
        result(wrongcount)
        Dim CountOne, CountTwo As Integer
        Dim cch, k As Long 'k is counter variables
        Dim col As New Collection
        Dim percentage1 As Integer
        Dim display As String = "You have typing problem in " + vbNewLine
        Dim str As String = New String(wrongchar) 'wrongchar keep track of wrong characters
        Dim missedChars As String
        Dim srcstring As String
        missedChars = ""

        cch = Len(str)
        percentage1 = 0
        For k = 1 To cch
            srcstring = Mid(str, k, 1) ' srcstring contains source string
            ' Collection.Add raises an error for a key already present, so only the first
            ' occurrence of each character reaches missedChars. For example, "aba" gives "ab".
            ' Collection keys ignore case, so the key is the character code: "aA" gives "aA".
            On Error Resume Next
            col.Add(srcstring, CStr(AscW(srcstring)))
            If Err.Number = 0 Then
                missedChars = missedChars & srcstring
            End If
            Err.Clear()
        Next


        ' Comparing a string with Nothing treats Nothing as an empty string, so this tests for at
        ' least one miss.
        If missedChars <> Nothing Then
            MsgBox("You have problem in typing with these characters:- " + missedChars)
        End If
        For h As Integer = 0 To missedChars.Length - 1
            CountOne = CountCharacter(str, CType(missedChars.Substring(h, 1), Char))
            CountTwo = CountCharacter(RichTextBox1.Text, CType(missedChars.Substring(h, 1), Char))
            ' Uses floating division, then rounds to Integer with banker's rounding: 1 miss of 3
            ' occurrences gives 33, 2 of 3 gives 67. Each stored character came from
            ' RichTextBox1.Text, so CountTwo is at least one while that text is unchanged.
            percentage1 = CType((CountOne / CountTwo) * 100, Integer)
            display = display & missedChars.Substring(h, 1) & "=" & percentage1 & "% " & vbNewLine

        Next
        MsgBox(display)
    End Sub
    ''' <summary>
    ''' Builds the same report as Button59_Click but does not stop the timer or call result.
    ''' </summary>
    Sub difficulty()
        Dim CountOne, CountTwo As Integer
        Dim cch, j As Long 'j is counter variables
        Dim col As New Collection
        Dim percentage1 As Integer
        Dim display As String = "You have typing problem in " + vbNewLine
        Dim str As String = New String(wrongchar) 'wrongchar keep track of wrong characters
        Dim missedChars As String
        Dim srcstring As String
        missedChars = ""

        cch = Len(str)
        percentage1 = 0
        For j = 1 To cch
            srcstring = Mid(str, j, 1) ' srcstring contains source string
            On Error Resume Next
            ' Same first-occurrence filter, keyed by character code, as in Button59_Click.
            col.Add(srcstring, CStr(AscW(srcstring)))
            If Err.Number = 0 Then
                missedChars = missedChars & srcstring
            End If
            Err.Clear()
        Next


        If missedChars <> Nothing Then
            MsgBox("You have problem in typing with these characters:- " + missedChars)
        End If
        For h As Integer = 0 To missedChars.Length - 1
            CountOne = CountCharacter(str, CType(missedChars.Substring(h, 1), Char))
            CountTwo = CountCharacter(RichTextBox1.Text, CType(missedChars.Substring(h, 1), Char))
            percentage1 = CType((CountOne / CountTwo) * 100, Integer)
            display = display & missedChars.Substring(h, 1) & "=" & percentage1 & "% " & vbNewLine

        Next
        MsgBox(display)
    End Sub
    ''' <summary>
    ''' Counts exact, case-sensitive matches of ch in value; an empty string gives 0.
    ''' </summary>
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt = cnt + 1
        Next
        Return cnt
    End Function

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Me.Close()


    End Sub


    ''' <summary>
    ''' Toggles the keyboard panel and both pictures and keeps focus on RichTextBox1. It relabels
    ''' Button61 for the next press and returns the new value of c as an Object.
    ''' </summary>
    Private Function showcontrol()
        If c = False Then
            Panel1.Hide()
            PictureBox2.Hide()

            PictureBox1.Hide()

            RichTextBox1.Focus()
            c = True
            Button61.Text = "Show Keyboard"
        ElseIf c = True Then
            Panel1.Show()
            PictureBox2.Show()

            PictureBox1.Show()
            RichTextBox1.Focus()
            c = False
            Button61.Text = "Hide Keyboard"
        End If
        Return c

    End Function
    ''' <summary>
    ''' Returns focus to the typing box so the next key reaches the KeyPress handler.
    ''' </summary>
    Private Sub Button61_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        enable()
        RichTextBox2.Focus()

    End Sub

    ''' <summary>
    ''' Scores each key against the source character at i. A right key is marked handled, and the
    ''' source character is appended in its place. A wrong key is left unhandled, so the control
    ''' inserts it, and i still moves on.
    ''' </summary>
    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox2.KeyPress

        ' Calling Start on a running timer has no effect, so timing begins at the first key.
        Timer1.Start()
        Dim typestring2 As Char() = RichTextBox1.Text.ToCharArray()
        Dim start As Integer
        Dim position As Point
        Dim response As Integer
        Dim position1 As Point
        If back = True Then
            If Asc(e.KeyChar) = Asc(vbBack) Then
                e.Handled = True
                ' With j at zero there is nothing typed to undo, so only a message appears.
                If j = 0 Then
                    MsgBox("You did not type any character.")
                Else
                    ' Undoes one step: drops the last saved character, moves i back and cuts the
                    ' typed text to i characters. The caret is then placed from the screen
                    ' position of index i.
                    ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)
                    i = i - 1
                    RichTextBox2.Text = RichTextBox2.Text.Substring(0, i)
                    start = RichTextBox1.Text.Substring(0, i).Length
                    position = RichTextBox2.GetPositionFromCharIndex(start)
                    response = RichTextBox2.GetCharIndexFromPosition(position)
                    RichTextBox2.SelectionStart = response + 1
                    str = RichTextBox2.Text
                    j = j - 1


                End If


            Else
                str = RichTextBox2.Text + e.KeyChar.ToString
                charlength = savetypedchar(e.KeyChar.ToString)
            End If
        Else
            ' With back False, a backspace changes neither str nor the saved characters.
            If Asc(e.KeyChar) = Asc(vbBack) Then
            Else
                str = RichTextBox2.Text + e.KeyChar.ToString
                charlength = savetypedchar(e.KeyChar.ToString)
            End If

        End If
        ' While a source character is left at i the key is compared with it; the key on the last
        ' character is scored like any other, and then the exercise ends.
        If i < typestring2.Length Then
            If typestring2(i) = e.KeyChar Then
                e.Handled = True

                'This code runs when right letter pressed and loop continues for next letter
                If back = True Then
                    If Asc(e.KeyChar) = Asc(vbBack) Then
                        e.Handled = True
                    Else
                        e.Handled = True
                    End If

                End If
                ' i moves past the matched character before the highlight moves, so AppendText
                ' reads index i - 1, the character just matched.
                i = i + 1
                removecross()
                dehighlighter()
                nhighliter()

                result(wrongcount)
                v = 0
                RichTextBox2.AppendText(RichTextBox1.Text.Substring(i - 1, 1))
            Else
                ' Grows the array by one slot. It stores the expected source character, not the
                ' typed one, so the report lists characters the learner missed. A backspace is no
                ' miss and is not stored.
                If Asc(e.KeyChar) <> Asc(vbBack) Then
                    ReDim Preserve wrongchar(p)
                    wrongchar(p) = typestring2(i)
                    p = p + 1
                End If
                showcross(e.KeyChar.ToString)
                wrongcount = wrongcount + 1
                ' A backspace that does not equal the source character lands here; in back mode
                ' the count just added is taken back.
                If back = True Then
                    If Asc(e.KeyChar) = Asc(vbBack) Then
                        wrongcount = wrongcount - 1 'wrongcount keeps track of wrong characters
                    Else
                        i = i + 1
                        showcross(e.KeyChar.ToString)
                        dehighlighter()
                        nhighliter()
                    End If
                ElseIf back = False Then
                    If Asc(e.KeyChar) = Asc(vbBack) Then

                        ' Restores the box from str and moves the caret, then takes back the count
                        ' just added.
                        RichTextBox2.Text = str
                        position1 = RichTextBox2.GetPositionFromCharIndex(str.Length)
                        response = RichTextBox2.GetCharIndexFromPosition(position1)
                        RichTextBox2.SelectionStart = response + 1
                        wrongcount = wrongcount - 1
                    Else
                        ' The learner moves past the missed character instead of trying it again.
                        i = i + 1
                        dehighlighter()
                        nhighliter()
                    End If

                End If

                result(wrongcount)
            End If


        End If
        ' Runs after every key, so while i stays at or past the end, each later key shows the
        ' message again.
        If i >= typestring2.Length Then
            Timer1.Stop()

            MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")
        End If
    End Sub


End Class
