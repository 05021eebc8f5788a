Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Dim CtlArray As New ArrayList
    Dim intX As Integer
    Dim intY As Integer
    Dim Xratio As Single
    Dim Yratio As Single
    Public check As Boolean
    Public timeLimit As Integer
    Dim TargetDT As DateTime
    Dim back As Boolean
    Dim inc, j, time1 As Integer
    Dim count As Integer = 60
    Dim typedChar() As Char
    Dim wrongchar() As Char
    Dim wrongcount, p As Integer
    Dim str As String

    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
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
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Dim time As Integer
    Dim alarmTime As Date

    Dim con As Boolean

    ''' <summary>
    ''' Starts the countdown once: alarmTime is set only while con is True, so repeated calls keep
    ''' the first deadline. The returned 0 always carries no information.
    ''' </summary>
    Private Function timeloader()
        If con = True Then
            ' Cleared before the deadline is computed, so later calls leave alarmTime unchanged
            ' until con is set True again.
            con = False
            ' time counts minutes from now; e.g. time = 5 at 10:00:00 gives 10:05:00. Zero makes
            ' the deadline the current moment.
            alarmTime = DateTime.Now.AddMinutes(time)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' The report at "Time up", as Form8's difficulty gives it: each mistyped character once, with
    ''' its misses as a share of how often it stands in the passage.
    ''' </summary>
    Sub difficulty()
        Dim misses As String = New String(wrongchar)
        Dim missedChars As String = ""
        For Each ch As Char In misses
            If missedChars.IndexOf(ch) < 0 Then missedChars = missedChars & ch
        Next
        If missedChars <> "" Then
            MsgBox("You have problem in typing with these characters:- " + missedChars)
        End If
        Dim display As String = "You have typing problem in " + vbNewLine
        For Each ch As Char In missedChars
            display = display & ch & "=" & CInt(CountCharacter(misses, ch) / CountCharacter(RichTextBox1.Text, ch) * 100) & "% " & vbNewLine
        Next
        MsgBox(display)
    End Sub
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

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        enable()
    End Sub

    ''' <summary>
    ''' A click on a key or a label takes the focus away from the typing box: it goes back there.
    ''' </summary>
    Private Sub Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, _
            Button7.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, _
            Button14.Click, Button15.Click, Button16.Click, Label2.Click, Label3.Click, Label4.Click, _
            Label5.Click, Label6.Click, Label7.Click, Label9.Click, Label10.Click, Label11.Click, _
            Label14.Click, Label15.Click, Label16.Click
        RichTextBox2.Focus()
    End Sub

    ''' <summary>
    ''' As Form8's: each key typed in RichTextBox2 is checked against character i of the passage;
    ''' the keyboard hint moves on as in Form2 and a wrong key is crossed on its key.
    ''' </summary>
    Private Sub RichTextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox2.KeyPress
        ' Starting a timer that is already running has no effect, so the first key starts the
        ' countdown.
        Timer1.Start()
        Dim typestring2 As Char() = RichTextBox1.Text.ToCharArray()
        Dim charlength As Integer
        If Asc(e.KeyChar) = Asc(vbBack) Then
            ' The box keeps what the code puts in it: with backspace off the text is restored.
            e.Handled = True
            If back = False Then
                RichTextBox2.Text = str
                RichTextBox2.SelectionStart = RichTextBox2.TextLength
            ElseIf j = 0 Then
                MsgBox("You did not type any character.")
            Else
                ' The last typed key is taken back: typedChar, i and j step back together and the
                ' hint goes back to character i (dehighlighter clears character i - 1).
                ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)
                j = j - 1
                i = i + 1
                dehighlighter()
                i = i - 2
                nhighliter()
                RichTextBox2.Text = RichTextBox2.Text.Substring(0, i)
                RichTextBox2.SelectionStart = i
                str = RichTextBox2.Text
            End If
            Return
        End If
        str = RichTextBox2.Text + e.KeyChar.ToString
        charlength = savetypedchar(e.KeyChar.ToString)
        ' charlength counts this key too, so the last character is checked like any other; once
        ' i is past it, the exercise is over.
        If charlength <= typestring2.Length Then
            If typestring2(i) = e.KeyChar Then
                ' A right key is swallowed and the passage's character appended in its place.
                e.Handled = True
                removecross()
                i = i + 1
                dehighlighter()
                nhighliter()
                RichTextBox2.AppendText(RichTextBox1.Text.Substring(i - 1, 1))
                result(wrongcount)
            Else
                ' The wrong key stays in the box and stands for character i. wrongchar records
                ' the expected character, so the report lists the characters missed.
                ReDim Preserve wrongchar(p)
                wrongchar(p) = typestring2(i)
                p = p + 1
                showcross(e.KeyChar.ToString)
                ' A mistake counts once, whether backspace is on or off.
                wrongcount = wrongcount + 1
                i = i + 1
                dehighlighter()
                nhighliter()
                result(wrongcount)
            End If
        End If
        If i = typestring2.Length Then
            ' The exercise is over: like "Time up", the box takes no more keys.
            Timer1.Stop()
            RichTextBox2.Enabled = False
            MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")
        End If
    End Sub

End Class
