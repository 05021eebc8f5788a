' A timed typing exercise: the text to copy comes from hidden TextBox1, either directly or as the
' name of a resource string, and is shown in RichTextBox1 with a coloured cursor at index i. Load
' scales every control from a 1280x1024 layout to the screen, then KeyPress compares each key with
' chars(i), records it through savetypedchar, moves i and colours, and calls result to recompute
' speed and accuracy from inc, the seconds counted by Timer1. The fields i, j, typedChar,
' wrongcount, inc and back are shared by these handlers. Wrong keys put a cross on the matching
' keyboard button through showcross, and a correct key clears them with removecross.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form


    Private Sub Form10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Runs however the form is closed, so Form1's TabControl1 is shown again through Form1's
        ' default instance.
        Form1.TabControl1.Show()
    End Sub

    Private Sub Form10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' timeLimit arrives in minutes and is turned into seconds here, so Load must run once per
        ' value: a second pass would multiply it by 60 again.
        timeLimit = timeLimit * 60
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height

        ' Scale factors against the 1280x1024 design size; on a 1920x1080 screen Xratio is 1.5 and
        ' Yratio is 1.0546875. The / operator gives Doubles, so the ratios keep fractions.
        Xratio = intX / 1280
        Yratio = intY / 1024

        ' Top-level controls go in first, and GetTheChildren then adds only nested ones, so
        ' ResizeThem sees each control once.
        For Each ctl As Control In Me.Controls
            CtlArray.Add(ctl)
        Next


        GetTheChildren()

        ResizeThem()
        ' This is a Shared property, so it switches off cross-thread checks for every control in
        ' the process, not just this form.
        Control.CheckForIllegalCrossThreadCalls = False

        Me.ControlBox = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None


        TextBox1.Visible = False

        ' check True means TextBox1 already holds the exercise text; otherwise its Text is a
        ' resource name and is replaced by that resource.
        If (check = True) Then
            RichTextBox1.Text = TextBox1.Text
        Else
            TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)
            RichTextBox1.Text = TextBox1.Text

        End If
        highlighter()
        ' i is the cursor index into the text; the first character is painted white before any key
        ' is typed.
        RichTextBox1.Select(i, 1)
        RichTextBox1.SelectionBackColor = Color.White
        RichTextBox1.Focus()
        Label1.Text = "00"

        ' enable toggles back, so the backspace mode at start is the opposite of whatever back
        ' held before Load.
        enable()
        Me.WindowState = FormWindowState.Maximized
    End Sub
    Private Sub GetTheChildren()

        ' ----------------------------------------------------
        ' get ALL the child controls, even the ones which are on
        ' other container controls
        ' ----------------------------------------------------

        Dim ctlChild As Windows.Forms.Control

        For Each ctlChild In GetAllControls(Me)

            ' Direct children of the form were added in Load, so this branch adds nothing to avoid
            ' duplicates.
            If ctlChild.Parent Is Me Then

            ElseIf TypeOf ctlChild.Parent Is Windows.Forms.TabPage Then

                If ctlChild.Name = "" Then

                    CtlArray.Add(ctlChild)

                Else

                    CtlArray.Add(ctlChild)

                End If
            ElseIf Not TypeOf ctlChild Is Windows.Forms.TabPage Then

                If ctlChild.Name = "" Then

                    CtlArray.Add(ctlChild)

                Else

                    CtlArray.Add(ctlChild)

                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Walks depth first and puts each control before its own children; the container passed in is
    ''' not part of the result.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Windows.Forms.Control) As _
                Windows.Forms.Control()

        ' ----------------------------------------------------
        ' Gets all the controls within the container's Controls
        ' collection, then calls GetControlsWithChildren to get
        ' the controls within the container controls.
        ' ----------------------------------------------------

        Dim alControls As New ArrayList

        For Each ctlChild As Windows.Forms.Control In container.Controls

            GetControlsWithChildren(ctlChild, alControls)

        Next

        ' return a normal array of control objects
        Return alControls.ToArray(GetType(Windows.Forms.Control))

    End Function

    Public Sub GetControlsWithChildren(ByVal container As Windows.Forms.Control, ByVal al As ArrayList)

        ' ----------------------------------------------------
        ' recursive function to get the sub-controls, in case
        ' you have panels and similar containers,
        ' ----------------------------------------------------


        al.Add(container)

        ' Recursion ends at controls with an empty Controls collection, so any nesting depth is
        ' covered.
        For Each ctlChild As Windows.Forms.Control In container.Controls

            GetControlsWithChildren(ctlChild, al)

        Next

    End Sub

    Private Sub ResizeThem()

        Dim i As Integer

        For i = 0 To CtlArray.Count - 1

            ' Menu strips are left at their designed size and position.
            If TypeOf CtlArray(i) Is MenuStrip Then

            ElseIf TypeOf CtlArray(i) Is Panel And CtlArray(i).parent IsNot Me Then

                If TypeOf CtlArray(i) Is Panel Then

                    ' The extra 1 pixel is added after scaling: width 100 with Xratio 1.5 becomes
                    ' 151.
                    CtlArray(i).width = ((CtlArray(i).width * Xratio) + 1)

                    CtlArray(i).left = CtlArray(i).left * Xratio

                    CtlArray(i).height = CtlArray(i).height * Yratio

                    CtlArray(i).top = CtlArray(i).top * Yratio

                End If

            Else

                ' AutoSize and docking are turned off first, so the scaled size and position
                ' assigned next are not overridden by automatic sizing or dock layout.
                CtlArray(i).autosize = False

                CtlArray(i).dock = DockStyle.None

                CtlArray(i).width = ((CtlArray(i).width * Xratio) + 1)

                CtlArray(i).left = CtlArray(i).left * Xratio

                CtlArray(i).height = CtlArray(i).height * Yratio

                CtlArray(i).top = CtlArray(i).top * Yratio
                ' Fonts scale with the vertical ratio only, and the new Font keeps the name and
                ' size but not the style.
                CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CSng(CtlArray(i).Font.Size * Yratio))

                If TypeOf CtlArray(i) Is Button Then
                    ' Buttons scale the already scaled font a second time and add 1 point. For
                    ' size 10 with Yratio 1.2, the line above gives 12 and this line gives 15.4 in
                    ' bold.
                    CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CSng((CtlArray(i).Font.Size * Yratio) + 1), FontStyle.Bold)

                End If

            End If


        Next
    End Sub
    Private Sub clearpicture()
        ' Removes the images from both picture boxes.
        PictureBox1.Image = Nothing

        PictureBox2.Image = Nothing

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Function savetext(ByVal st As String)
        ' Appends st to the shared str and returns the whole accumulated text. With no As clause,
        ' the function returns Object.
        str = str & st

        Return str
    End Function
    Private Sub enable()
        RichTextBox1.Focus()
        ' back True means Backspace steps the cursor back; the button caption always offers the
        ' opposite action.
        If back = True Then
            back = False
            Button61.Text = "Enable backspace"

        ElseIf back = False Then
            back = True
            Button61.Text = "Disable backspace"

        End If
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        enable()
    End Sub

    ''' <summary>
    ''' Closing the screen brings back Form1's tabs (FormClosing).
    ''' </summary>
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' inc counts the seconds since the first key; Label1 shows them as minutes and Label8 as the
    ''' seconds of the running minute. The clock stops once inc reaches timeLimit, which Load
    ''' turned into seconds, so a 1 minute test stops at 01:00.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        inc = inc + 1
        ' Integer division gives whole minutes and Mod the remainder, so inc = 75 shows 01 and 15.
        Label1.Text = Format(inc \ 60, "00")
        Label8.Text = Format(inc Mod 60, "00")
        If inc >= timeLimit Then
            Timer1.Stop()
        End If
    End Sub

    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        ' Once time is up, the key is not suppressed and nothing is recorded, scored or coloured.
        If (inc >= timeLimit) Then
            e.Handled = False


        Else

            ' The first key starts the clock; later calls find the timer already running.
            Timer1.Start()

            ' A snapshot of the text taken before this key is handled, used for the comparison and
            ' for the end-of-text check.
            Dim chars As Char() = RichTextBox1.Text.ToCharArray

            If back = True Then

                If Asc(e.KeyChar) = Keys.Back Then


                    ' Backspace is suppressed so the text itself never loses a character; only the
                    ' cursor and the record move back.
                    e.Handled = True

                    ' The character under the cursor is repainted in the untyped colour before the
                    ' cursor leaves it.
                    RichTextBox1.Select(i, 1)
                    RichTextBox1.SelectionBackColor = Color.FromArgb(236, 231, 252)
                    If j = 0 Then
                        MsgBox("You did not type any character")
                    Else

                        ' Drops the last recorded key. This needs typedChar to hold j characters,
                        ' which savetypedchar keeps true, and j > 0, which the check above
                        ' ensures.
                        ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)

                        i = i - 1
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                        j = j - 1
                    End If

                Else

                    ' Every non-Backspace key is recorded whether right or wrong, so typedText
                    ' length in result counts all keystrokes.
                    Me.charlength = savetypedchar(e.KeyChar.ToString)

                End If

            Else

                ' With backspace disabled, a Backspace is neither recorded nor moves the cursor.
                If Asc(e.KeyChar) = Keys.Back Then
                Else

                    Me.charlength = savetypedchar(e.KeyChar.ToString)
                End If


            End If
            ' While a character of the text is left at i the key is compared with it; the key on
            ' the last character is scored like any other, and then the exercise ends.
            If (i < chars.Length) Then

                ' After a backspace step, chars(i) is compared with the Backspace character. That
                ' normally fails and goes to the mismatch branch, where the count is undone.
                If chars(i) = e.KeyChar Then

                    ' A correct key is suppressed, so the displayed text stays the exercise text
                    ' while the colours mark progress.
                    e.Handled = True
                    If back = True Then


                        If Asc(e.KeyChar) = Keys.Back Then


                            e.Handled = True


                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)


                        Else

                            e.Handled = True

                            RichTextBox1.Select(i, 1)
                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)

                        End If

                    End If


                    ' The next character gets the cursor colour before i advances to it.
                    RichTextBox1.Select((i + 1), 1)

                    RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)

                    i = i + 1
                    ' Any crosses left by earlier wrong keys are cleared only when a correct key
                    ' arrives.
                    removecross()
                    dehighlighter()
                    nhighliter()
                    result(CStr(wrongcount))

                Else


                    ' Counted first, then taken back below if the key was Backspace, so a
                    ' backspace step leaves wrongcount unchanged.
                    wrongcount = wrongcount + 1
                    If back = True Then

                        If Asc(e.KeyChar) = Keys.Back Then
                            wrongcount = wrongcount - 1
                        Else

                            ' The missed character is painted red and the cursor still moves on;
                            ' the text is not retyped at this position.
                            RichTextBox1.Select(i, 1)

                            RichTextBox1.SelectionBackColor = Color.Red

                            RichTextBox1.Select((i + 1), 1)

                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                            i = i + 1
                            ' The cross goes on the keyboard button of the key actually pressed,
                            ' not the one expected.
                            showcross(e.KeyChar.ToString)
                            dehighlighter()
                            nhighliter()


                        End If


                    ElseIf back = False Then


                        ' Same undo as above: a Backspace that reaches this branch adds no error.
                        If Asc(e.KeyChar) = Keys.Back Then
                            wrongcount = wrongcount - 1
                        Else
                            ' With backspace disabled the wrong key is counted once, above.

                            RichTextBox1.Select(i, 1)

                            RichTextBox1.SelectionBackColor = Color.Red

                            RichTextBox1.Select((i + 1), 1)

                            RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
                            i = i + 1
                            showcross(e.KeyChar.ToString)
                            dehighlighter()
                            nhighliter()


                        End If

                    End If
                    ' Speed and accuracy are recomputed after every scored key, right or wrong.
                    result(CStr(wrongcount))
                End If

            End If
            ' Checked even when the key did not match, so a wrong key on the last character also
            ' ends the exercise.
            If (i >= chars.Length) Then

                Timer1.Stop()
                MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")

            End If

        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Function savetypedchar(ByVal key As String) As Integer
        ' ReDim Preserve with upper bound j grows the array to j + 1 and keeps earlier characters.
        ' For j = 3, the array becomes length 4 and the key lands at index 3.
        ReDim Preserve typedChar(j)
        typedChar(j) = CChar(key)
        j = j + 1
        ' The returned length equals j after the increment.
        Return typedChar.Length
    End Function
    Private Function result(ByVal key As String)

        Dim typedText As String

        Dim gross As Integer
        Dim net As Integer
        Dim accuracy As Integer
        ' typedChar holds every recorded keystroke, wrong ones included, minus those removed by
        ' Backspace.
        typedText = New String(typedChar)
        ' Below five typed characters, or before the first second, the labels keep their old
        ' values.
        If typedText.Length < 5 Or inc = 0 Then
            gross = 1
        Else
            ' Speed counts five characters as a word per minute: 60 characters in 90 seconds gives
            ' 12 / 1.5 = 8. The Double result is rounded when stored in the Integer.
            gross = (typedText.Length / 5) / (inc / 60)
            Label3.Text = CStr(gross)
            ' Wrong keystrokes are subtracted before dividing: with 6 wrong, 54 / 5 / 1.5 = 7.2,
            ' stored as 7.
            net = ((typedText.Length - wrongcount) / 5) / (inc / 60)
            ' If wrongcount exceeds the characters typed, net goes negative, and the label shows 0
            ' instead.
            If net < 0 Then
                Label5.Text = CStr(0)

            Else

                Label5.Text = CStr(net)
            End If
            ' Accuracy is net over gross speed, e.g. 24 / 25 * 100 = 96. Assigning a Double to an
            ' Integer rounds half to even rather than truncating. A gross speed of 0 counts as 1
            ' here, giving 0.
            accuracy = ((net / Math.Max(gross, 1)) * 100)
            If accuracy < 0 Then
                Label7.Text = CStr(0)

            Else

                Label7.Text = CStr(accuracy)
            End If
        End If

        ' The return value is 0 in every case; KeyPress ignores it.
        Return 0
    End Function


    Private Sub showcross(ByVal key As String)
        ' Asc gives the character code of the key, and each code marks one keyboard button. Both
        ' cases of a letter (97 and 65 mark Button29) and both characters of a shifted key (49 and
        ' 33 mark Button14) share a button. Codes not listed leave every button unchanged.
        Select Case Asc(key)

            Case 123
                Button19.Image = My.Resources.cross

            Case 91
                Button19.Image = My.Resources.cross

            Case 125
                Button18.Image = My.Resources.cross

            Case 93
                Button18.Image = My.Resources.cross

            Case 124
                Button17.Image = My.Resources.cross

            Case 92
                Button17.Image = My.Resources.cross

            Case 48
                Button9.Image = My.Resources.cross

            Case 49
                Button14.Image = My.Resources.cross

            Case 50
                Button13.Image = My.Resources.cross

            Case 51
                Button12.Image = My.Resources.cross

            Case 52
                Button11.Image = My.Resources.cross

            Case 53
                Button10.Image = My.Resources.cross

            Case 54
                Button2.Image = My.Resources.cross

            Case 55
                Button7.Image = My.Resources.cross

            Case 56
                Button4.Image = My.Resources.cross

            Case 57
                Button3.Image = My.Resources.cross

            Case 96
                Button1.Image = My.Resources.cross

            Case 126
                Button1.Image = My.Resources.cross

            Case 33
                Button14.Image = My.Resources.cross

            Case 64
                Button13.Image = My.Resources.cross

            Case 35
                Button12.Image = My.Resources.cross

            Case 36
                Button11.Image = My.Resources.cross

            Case 37
                Button10.Image = My.Resources.cross

            Case 94
                Button2.Image = My.Resources.cross

            Case 38
                Button7.Image = My.Resources.cross

            Case 42
                Button4.Image = My.Resources.cross

            Case 40
                Button3.Image = My.Resources.cross

            Case 41
                Button9.Image = My.Resources.cross

            Case 95
                Button6.Image = My.Resources.cross

            Case 43
                Button5.Image = My.Resources.cross

            Case 61
                Button5.Image = My.Resources.cross

            Case 97
                Button29.Image = My.Resources.cross

            Case 98
                Button49.Image = My.Resources.cross

            Case 99
                Button51.Image = My.Resources.cross

            Case 100
                Button31.Image = My.Resources.cross

            Case 101
                Button28.Image = My.Resources.cross

            Case 102
                Button41.Image = My.Resources.cross

            Case 103
                Button37.Image = My.Resources.cross

            Case 104
                Button34.Image = My.Resources.cross

            Case 105
                Button20.Image = My.Resources.cross

            Case 106
                Button30.Image = My.Resources.cross

            Case 107
                Button40.Image = My.Resources.cross

            Case 108
                Button33.Image = My.Resources.cross

            Case 109
                Button47.Image = My.Resources.cross

            Case 110
                Button48.Image = My.Resources.cross

            Case 111
                Button22.Image = My.Resources.cross

            Case 112
                Button21.Image = My.Resources.cross

            Case 113
                Button16.Image = My.Resources.cross

            Case 114
                Button27.Image = My.Resources.cross

            Case 115
                Button39.Image = My.Resources.cross

            Case 116
                Button26.Image = My.Resources.cross

            Case 117
                Button23.Image = My.Resources.cross

            Case 118
                Button50.Image = My.Resources.cross

            Case 119
                Button24.Image = My.Resources.cross

            Case 120
                Button52.Image = My.Resources.cross

            Case 121
                Button25.Image = My.Resources.cross

            Case 122
                Button53.Image = My.Resources.cross

            Case 32
                Button55.Image = My.Resources.cross

            Case 65
                Button29.Image = My.Resources.cross

            Case 66
                Button49.Image = My.Resources.cross

            Case 67
                Button51.Image = My.Resources.cross

            Case 68
                Button31.Image = My.Resources.cross

            Case 69
                Button28.Image = My.Resources.cross

            Case 70
                Button41.Image = My.Resources.cross

            Case 71
                Button37.Image = My.Resources.cross

            Case 72
                Button34.Image = My.Resources.cross

            Case 73
                Button20.Image = My.Resources.cross

            Case 74
                Button30.Image = My.Resources.cross

            Case 75
                Button40.Image = My.Resources.cross

            Case 76
                Button33.Image = My.Resources.cross

            Case 77
                Button47.Image = My.Resources.cross

            Case 78
                Button48.Image = My.Resources.cross

            Case 79
                Button22.Image = My.Resources.cross

            Case 80
                Button21.Image = My.Resources.cross

            Case 81
                Button16.Image = My.Resources.cross

            Case 82
                Button27.Image = My.Resources.cross

            Case 83
                Button39.Image = My.Resources.cross

            Case 84
                Button26.Image = My.Resources.cross

            Case 85
                Button23.Image = My.Resources.cross

            Case 86
                Button50.Image = My.Resources.cross

            Case 87
                Button24.Image = My.Resources.cross

            Case 88
                Button52.Image = My.Resources.cross

            Case 89
                Button25.Image = My.Resources.cross

            Case 90
                Button53.Image = My.Resources.cross

            Case 63
                Button44.Image = My.Resources.cross

            Case 62
                Button45.Image = My.Resources.cross

            Case 60
                Button46.Image = My.Resources.cross

            Case 47
                Button44.Image = My.Resources.cross

            Case 46
                Button45.Image = My.Resources.cross

            Case 44
                Button46.Image = My.Resources.cross

            Case 39
                Button35.Image = My.Resources.cross

            Case 34
                Button35.Image = My.Resources.cross

            Case 58
                Button32.Image = My.Resources.cross

            Case 59
                Button32.Image = My.Resources.cross

            Case 45
                Button6.Image = My.Resources.cross

        End Select
    End Sub

    ''' <summary>
    ''' Clears every button that showcross can mark.
    ''' </summary>
    Private Sub removecross()
        ' Crosses set by showcross stay on the buttons across several wrong keys until KeyPress
        ' calls this after a correct one.
        Me.Button19.Image = Nothing
        Me.Button18.Image = Nothing
        Me.Button17.Image = Nothing
        Me.Button14.Image = Nothing
        Me.Button13.Image = Nothing
        Me.Button12.Image = Nothing
        Me.Button11.Image = Nothing
        Me.Button10.Image = Nothing
        Me.Button2.Image = Nothing
        Me.Button7.Image = Nothing
        Me.Button4.Image = Nothing
        Me.Button3.Image = Nothing
        Me.Button1.Image = Nothing
        Me.Button9.Image = Nothing
        Me.Button6.Image = Nothing
        Me.Button5.Image = Nothing
        Me.Button29.Image = Nothing
        Me.Button49.Image = Nothing
        Me.Button51.Image = Nothing
        Me.Button31.Image = Nothing
        Me.Button28.Image = Nothing
        Me.Button41.Image = Nothing
        Me.Button37.Image = Nothing
        Me.Button34.Image = Nothing
        Me.Button20.Image = Nothing
        Me.Button30.Image = Nothing
        Me.Button40.Image = Nothing
        Me.Button33.Image = Nothing
        Me.Button47.Image = Nothing
        Me.Button48.Image = Nothing
        Me.Button22.Image = Nothing
        Me.Button21.Image = Nothing
        Me.Button16.Image = Nothing
        Me.Button27.Image = Nothing
        Me.Button39.Image = Nothing
        Me.Button26.Image = Nothing
        Me.Button23.Image = Nothing
        Me.Button50.Image = Nothing
        Me.Button24.Image = Nothing
        Me.Button52.Image = Nothing
        Me.Button25.Image = Nothing
        Me.Button53.Image = Nothing
        Me.Button55.Image = Nothing
        Me.Button44.Image = Nothing
        Me.Button45.Image = Nothing
        Me.Button46.Image = Nothing
        Me.Button32.Image = Nothing
        Me.Button35.Image = Nothing
    End Sub
End Class
