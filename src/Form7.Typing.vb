' Runs a timed typing exercise: the text to type sits in RichTextBox1, and each key press is
' compared with the character at index i, which is coloured green for a right key or red for a
' wrong one before i moves on. Keys are stored in typedChar through savetypedchar, and wrong keys
' add to wrongcount. result turns these, together with the seconds that Timer1_Tick counts in inc,
' into gross speed, net speed and accuracy labels. When backspace is enabled, a backspace steps i
' and the stored keys back by one. On load the form scales its controls from a 1280 by 1024 layout
' to the screen and fills in the exercise text, and on closing it shows Form1's tab control again.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs however the form closes, including through Button60, so the tab control on
        ' Form1's default instance comes back each time.
        Form1.TabControl1.Show()
    End Sub

    Private Sub Form7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim ctl As Control

        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height


        ' The ratios compare the screen with a 1280 by 1024 layout; on a 1920 by 1080 screen
        ' Xratio is 1.5 and Yratio is 1.0546875.
        Xratio = intX / 1280

        Yratio = intY / 1024

        ' Only the form's direct children are added here; GetTheChildren adds the nested ones and
        ' skips direct children, so no control is added twice.
        For Each ctl In Me.Controls

            CtlArray.Add(ctl)

        Next

        GetTheChildren()


        ' ResizeThem must run after both lists are filled, because it scales only what CtlArray
        ' holds.
        Call ResizeThem()

        ' With the check off, touching these controls from another thread raises no exception.
        CheckForIllegalCrossThreadCalls = False
        Me.ControlBox = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        TextBox1.Visible = False
        ' When check is True, TextBox1 already holds the exercise text; otherwise its text is
        ' taken as a resource name and replaced by the resource of that name, so the caller must
        ' set TextBox1 before the form loads.
        If (check = True) Then
            RichTextBox1.Text = TextBox1.Text
        Else
            TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)
            RichTextBox1.Text = TextBox1.Text
        End If

        highlighter()
        ' With the text in place, the character at index i gets a white background to mark where
        ' typing starts.
        RichTextBox1.Select(i, 1)
        RichTextBox1.SelectionBackColor = Color.White
        RichTextBox1.Focus()
        ' Timer1_Tick adds to this label numerically, so it has to start as a number string.
        Me.Label1.Text = "00"

        ' enable toggles back, so after load the backspace setting is the opposite of what back
        ' held before, and Button61 names the action its next click would take.
        enable()
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Adds every nested control to CtlArray, except direct children of the form and TabPage
    ''' controls whose parent is not a TabPage, so tab pages themselves are never resized; both Name
    ''' branches add the control alike.
    ''' </summary>
    Private Sub GetTheChildren()
        Dim i As Integer
        Dim ctl As Control
        Dim cControls() = GetAllControls(Me)
        For i = 0 To cControls.Length - 1
            ctl = cControls(i)

            If ctl.Parent Is Me Then
            ElseIf TypeOf ctl.Parent Is TabPage Then
                If ctl.Name = "" Then
                    CtlArray.Add(ctl)
                Else
                    CtlArray.Add(ctl)
                End If
            ElseIf Not TypeOf ctl Is TabPage Then
                If ctl.Name = "" Then
                    CtlArray.Add(ctl)
                Else
                    CtlArray.Add(ctl)
                End If
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Returns the container's descendants depth first, each parent before its children; the
    ''' container itself is not included.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim al As New ArrayList
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, al)
        Next
        Return al.ToArray(GetType(Control))
    End Function

    ''' <summary>
    ''' Adds the control and then recurses into its children, so the shared list al is filled in
    ''' pre-order.
    ''' </summary>
    Public Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)
        al.Add(container)
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, al)
        Next
    End Sub

    ''' <summary>
    ''' MenuStrips are left alone. A Panel nested in another control has only its size and place
    ''' scaled; every other control, including panels placed straight on the form, also gets its
    ''' font scaled. Example with Xratio 1.5: a width of 100 at left 20 becomes 151 at 30.
    ''' </summary>
    Private Sub ResizeThem()

        Dim j As Integer
        For j = 0 To CtlArray.Count - 1
            If (TypeOf CtlArray(j) Is MenuStrip) Then

            ElseIf (TypeOf CtlArray(j) Is Panel And CtlArray(j).parent IsNot Me) Then
                If TypeOf CtlArray(j) Is Panel Then
                    CtlArray(j).width = CtlArray(j).width * Xratio + 1
                    CtlArray(j).left = CtlArray(j).left * Xratio
                    CtlArray(j).height = CtlArray(j).height * Yratio
                    CtlArray(j).top = CtlArray(j).top * Yratio

                End If
            Else

                ' AutoSize and Dock are cleared first, so the control cannot override the scaled
                ' width and height.
                CtlArray(j).autosize = False
                CtlArray(j).dock = DockStyle.None
                CtlArray(j).width = CtlArray(j).width * Xratio + 1
                CtlArray(j).left = CtlArray(j).left * Xratio
                CtlArray(j).height = CtlArray(j).height * Yratio
                CtlArray(j).top = CtlArray(j).top * Yratio


                ' Font size follows Yratio only; a 10 point font at Yratio 1.0546875 becomes about
                ' 10.55 points.
                CtlArray(j).Font = New Font(CtlArray(j).Font.Name.ToString, CType(CtlArray(j).Font.Size * Yratio, Single))


                If TypeOf CtlArray(j) Is Button Then

                    ' Buttons then get one more point and bold, on top of the scaling.
                    CtlArray(j).Font = New Font(CtlArray(j).Font.Name.ToString, CType(CtlArray(j).Font.Size + 1, Single), FontStyle.Bold)
                End If
            End If

        Next j

    End Sub
    Private Sub clearpicture()
        ' Removes the images from both picture boxes.
        Me.PictureBox1.Image = Nothing
        Me.PictureBox2.Image = Nothing
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Appends st to the shared str field and returns everything collected so far, so each call
    ''' makes the result longer.
    ''' </summary>
    Public Function savetext(ByVal st As String)

        str = str + st

        Return str
    End Function



    ''' <summary>
    ''' back True lets backspace step back through the exercise in the key handler, and back False
    ''' leaves it ignored; the button caption names the opposite action.
    ''' </summary>
    Private Sub enable()
        RichTextBox1.Focus()
        If back = True Then
            back = False
            Button61.Text = "Enable backspace"

        ElseIf back = False Then
            back = True
            Button61.Text = "Disable backspace"
        End If

    End Sub
    ''' <summary>
    ''' Handles one key in two stages: it first stores the key or undoes the last stored one, then
    ''' compares the key with chars(i) to colour the text, move i on and update the results.
    ''' </summary>
    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress

        ' Every key starts Timer1, so timing begins at the first key; Start on a running timer
        ' leaves it running.
        Timer1.Start()

        Dim chars As Char()
        ' chars is read before this key is handled, and it is the exercise text that keys are
        ' compared against.
        chars = RichTextBox1.Text.ToCharArray()
        If back = True Then

            ' Keys.Back is 8, the same as the code of the backspace character.
            If Asc(e.KeyChar) = Keys.Back Then
                e.Handled = True                  'just to mark that we have handled the key it is not visible because e.keychar=8 is backspace key
                RichTextBox1.Select(i, 1)


                RichTextBox1.SelectionBackColor = Color.FromArgb(236, 231, 252) '''''change the preious text color to the original


                ' j is the number of stored keys; at 0 there is nothing to undo, so i and
                ' typedChar stay as they are.
                If j = 0 Then
                    MsgBox("You did not type any character")
                Else
                    ' Drops the last stored key and steps i back; with one stored key the new
                    ' upper bound is -1, which leaves an empty array.
                    ReDim Preserve Me.typedChar(Me.typedChar.GetUpperBound(0) - 1)
                    i = i - 1
                    RichTextBox1.Select(i, 1)
                    RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231) ''''''change again to the green cause it is backspace
                    j = j - 1
                End If


            Else
                ' savetypedchar grows typedChar and j together, so j stays equal to the number of
                ' stored keys.
                Me.charlength = savetypedchar(e.KeyChar.ToString)
            End If

        ElseIf Asc(e.KeyChar) = Keys.Back Then 'it will become 8 only in case of backspace leave this part else one by one character savetypedchar  will be storing the backspace pressed in string type variable name st and then result function will count the number of back space so count greater than 0 will be substracted from original turns to string
        Else
            Me.charlength = savetypedchar(e.KeyChar.ToString)

        End If

        ' i is the index of the character to check, so the last character is checked like any
        ' other. Once i is past it, every key only stops the timer and shows the completion
        ' message.
        If i < chars.Length Then


            ' A right key sets e.Handled, so the key is not inserted into the exercise text.
            If chars(i) = e.KeyChar Then                          ''''''checking for the character whether key pressed is in proper sequence or not
                e.Handled = True
                ' Crosses from earlier wrong keys are cleared only here, so several can pile up
                ' until the next right key.
                removecross()

                '''''''handling backspace
                If back = True Then


                    If Asc(e.KeyChar) = Keys.Back Then

                        e.Handled = True                  'just to mark that we have handled the key it is not visible because e.keychar=8 is backspace key
                        RichTextBox1.Select(i, 1)

                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231) '''''change the preious text color to the original
                    Else

                        e.Handled = True
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231) '''''change the preious text color to the original
                    End If

                End If
                ' The next character also gets the green background before i moves on to it.
                RichTextBox1.Select(i + 1, 1)
                RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231) '''''change the preious text color to the original
                i = i + 1       '' to detect the next character
                dehighlighter()
                nhighliter()
                ' result receives wrongcount converted to String but never reads its argument; it
                ' uses typedChar, wrongcount and inc directly.
                result(wrongcount)
            Else

                ' A backspace handled above reaches this point with i already stepped back and,
                ' unless chars(i) is itself a backspace, lands here, where the added count is
                ' taken back again below.
                wrongcount = wrongcount + 1
                ''''''''handling backspace
                If back = True Then

                    If Asc(e.KeyChar) = Keys.Back Then

                        wrongcount = wrongcount - 1

                    Else
                        ' The wrong character is marked red and kept, and i still moves on, so the
                        ' exercise only goes back to it through backspace.
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.Red
                        RichTextBox1.Select(i + 1, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)

                        i = i + 1           '' to detect the next character
                        dehighlighter()
                        nhighliter()
                    End If
                ElseIf back = False Then

                    ' With back False no backspace was stored above, yet the increment still has
                    ' to be undone here.
                    If Asc(e.KeyChar) = Keys.Back Then
                        wrongcount = wrongcount - 1
                    Else
                        ' With backspace blocked, a wrong key counts once, as with it allowed.
                        RichTextBox1.Select(i, 1)
                        RichTextBox1.SelectionBackColor = Color.Red
                        RichTextBox1.Select(i + 1, 1)
                        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)

                        i = i + 1           '' to detect the next character
                        dehighlighter()
                        nhighliter()
                    End If
                End If
                ' Runs for every wrong key, including a cancelled backspace, for which no case in
                ' showcross matches.
                Me.showcross(e.KeyChar.ToString)
                result(wrongcount)


            End If

        End If
        ' Once i reaches the end, Timer1 stops here; each later key starts it at the top and stops
        ' it again here.
        If i = chars.Length Then
            Timer1.Stop()
            MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")
        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub


    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub
    ''' <summary>
    ''' Example: with j = 3, typedChar grows to four slots, the key goes into index 3 and j becomes
    ''' 4, equal to the returned length. Only the first character of key is stored.
    ''' </summary>
    Private Function savetypedchar(ByVal key As String) As Integer
        ReDim Preserve Me.typedChar(j)         ''used to redimention array
        Me.typedChar(j) = CType(key, Char)     ''store every key pressed in array type char
        j = j + 1                             ''increment

        Return typedChar.Length
    End Function
    ''' <summary>
    ''' Example: 50 stored keys over inc = 30 seconds give gross (50 / 5) / (30 / 60) = 20; with
    ''' wrongcount 5, net is 45 / 5 / 0.5 = 18 and accuracy is 18 / 20 * 100 = 90. Each value is
    ''' rounded to Integer when assigned.
    ''' </summary>
    Private Function result(ByVal key As String)
        Dim typedText As New String(Me.typedChar)
        Dim gross As Integer
        Dim net As Integer
        Dim accuracy As Integer

        ' Below 5 typed characters no label is updated. Past that, inc and gross count as at least 1,
        ' because a division by zero gives Infinity or NaN and converting that to Integer throws.
        If typedText.Length < 5 Then
            gross = 1

        Else
            gross = (typedText.Length / 5) / (Math.Max(inc, 1) / 60)
            Label3.Text = gross
            net = (typedText.Length - wrongcount) / 5 / (Math.Max(inc, 1) / 60)

            ' net goes negative when backspace removed stored keys while wrongcount kept counting
            ' them, so wrongcount exceeds the stored length; the label then shows 0.
            If net < 0 Then
                Label5.Text = 0
            Else
                Label5.Text = net
            End If

            ' gross can round to 0 for slow typing; 5 keys over 600 seconds give 0.1, which
            ' becomes 0 and is raised to 1 here.
            accuracy = (net / Math.Max(gross, 1)) * 100
            If accuracy < 0 Then
                Label7.Text = 0
            Else
                Label7.Text = accuracy
            End If
        End If
        ' The return value is always 0 and the callers ignore it.
        Return 0
    End Function
    ''' <summary>
    ''' Puts a cross on a key button chosen by Asc(key) - 32. A lowercase letter minus 32 equals its
    ''' Keys value, so 'a' (97) gives 65 and hits Case Keys.A, while 'A' (65) gives 33 and marks the
    ''' same Button29. A space gives 0 and marks Button55, and a character with no case, such as
    ''' backspace at -24, changes nothing.
    ''' </summary>
    Private Sub showcross(ByVal key As String)
        Select Case Asc(key) - 32
            Case 91
                Button19.Image = My.Resources.cross
            Case 59
                Button19.Image = My.Resources.cross
            Case 93
                Button18.Image = My.Resources.cross
            Case 61
                Button18.Image = My.Resources.cross
            Case 92
                Button17.Image = My.Resources.cross
            Case 60
                Button17.Image = My.Resources.cross
            Case Keys.ShiftKey
                Button9.Image = My.Resources.cross
            Case Keys.ControlKey
                Button14.Image = My.Resources.cross
            Case Keys.Menu
                Button13.Image = My.Resources.cross

            Case 19
                Button12.Image = My.Resources.cross
            Case Keys.Capital
                Button11.Image = My.Resources.cross
            Case 21
                Button10.Image = My.Resources.cross
            Case 22
                Button2.Image = My.Resources.cross
            Case 23
                Button7.Image = My.Resources.cross
            Case 24
                Button4.Image = My.Resources.cross
            Case 25
                Button3.Image = My.Resources.cross
            Case 64
                Button1.Image = My.Resources.cross
            Case 94
                Button1.Image = My.Resources.cross
            Case 1
                Button14.Image = My.Resources.cross
            Case Keys.Space
                Button13.Image = My.Resources.cross
            Case 3
                Button12.Image = My.Resources.cross
            Case 4
                Button11.Image = My.Resources.cross
            Case 5
                Button10.Image = My.Resources.cross
            Case 62
                Button2.Image = My.Resources.cross
            Case 6
                Button7.Image = My.Resources.cross
            Case 10
                Button4.Image = My.Resources.cross
            Case 8
                Button3.Image = My.Resources.cross
            Case 9
                Button9.Image = My.Resources.cross
            Case 63
                Button6.Image = My.Resources.cross
            Case 11
                Button5.Image = My.Resources.cross

            Case 29
                Button5.Image = My.Resources.cross
            Case Keys.A
                Button29.Image = My.Resources.cross
            Case Keys.B
                Button49.Image = My.Resources.cross
            Case Keys.C
                Button51.Image = My.Resources.cross
            Case Keys.D
                Button31.Image = My.Resources.cross
            Case Keys.E
                Button28.Image = My.Resources.cross
            Case Keys.F
                Button41.Image = My.Resources.cross
            Case Keys.G
                Button37.Image = My.Resources.cross
            Case Keys.H
                Button34.Image = My.Resources.cross
            Case Keys.I
                Button20.Image = My.Resources.cross
            Case Keys.J
                Button30.Image = My.Resources.cross
            Case Keys.K
                Button40.Image = My.Resources.cross
            Case Keys.L
                Button33.Image = My.Resources.cross
            Case Keys.M
                Button47.Image = My.Resources.cross
            Case Keys.N
                Button48.Image = My.Resources.cross
            Case Keys.O
                Button22.Image = My.Resources.cross
            Case Keys.P
                Button21.Image = My.Resources.cross
            Case Keys.Q
                Button16.Image = My.Resources.cross
            Case Keys.R
                Button27.Image = My.Resources.cross
            Case Keys.S
                Button39.Image = My.Resources.cross
            Case Keys.T
                Button26.Image = My.Resources.cross
            Case Keys.U
                Button23.Image = My.Resources.cross
            Case Keys.V
                Button50.Image = My.Resources.cross
            Case Keys.W
                Button24.Image = My.Resources.cross
            Case Keys.X
                Button52.Image = My.Resources.cross
            Case Keys.Y
                Button25.Image = My.Resources.cross
            Case Keys.Z
                Button53.Image = My.Resources.cross
            Case 0
                Button55.Image = My.Resources.cross
            Case 33
                Button29.Image = My.Resources.cross
            Case 34
                Button49.Image = My.Resources.cross
            Case 35
                Button51.Image = My.Resources.cross
            Case 36
                Button31.Image = My.Resources.cross
            Case 37
                Button28.Image = My.Resources.cross
            Case 38
                Button41.Image = My.Resources.cross
            Case 39
                Button37.Image = My.Resources.cross
            Case 40
                Button34.Image = My.Resources.cross
            Case 41
                Button20.Image = My.Resources.cross
            Case 42
                Button30.Image = My.Resources.cross
            Case 43
                Button40.Image = My.Resources.cross
            Case 44
                Button33.Image = My.Resources.cross
            Case 45
                Button47.Image = My.Resources.cross
            Case 46
                Button48.Image = My.Resources.cross
            Case 47
                Button22.Image = My.Resources.cross
            Case 48
                Button21.Image = My.Resources.cross
            Case 49
                Button16.Image = My.Resources.cross
            Case 50
                Button27.Image = My.Resources.cross
            Case 51
                Button39.Image = My.Resources.cross
            Case 52
                Button26.Image = My.Resources.cross
            Case 53
                Button23.Image = My.Resources.cross
            Case 54
                Button50.Image = My.Resources.cross
            Case 55
                Button24.Image = My.Resources.cross
            Case 56
                Button52.Image = My.Resources.cross
            Case 57
                Button25.Image = My.Resources.cross
            Case 58
                Button53.Image = My.Resources.cross


            Case 31
                Button44.Image = My.Resources.cross
            Case 30
                Button45.Image = My.Resources.cross
            Case 28
                Button46.Image = My.Resources.cross
            Case 15
                Button44.Image = My.Resources.cross
            Case 14
                Button45.Image = My.Resources.cross
            Case 12
                Button46.Image = My.Resources.cross

            Case 7
                Button35.Image = My.Resources.cross

            Case 2
                Button35.Image = My.Resources.cross

            Case 26
                Button32.Image = My.Resources.cross
            Case 27
                Button32.Image = My.Resources.cross

            Case 13
                Button6.Image = My.Resources.cross
        End Select

    End Sub
    ''' <summary>
    ''' Clears every cross showcross can put on a key; called on each right key.
    ''' </summary>
    Private Sub removecross()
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

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' inc counts the seconds for result(). k holds the seconds within the current minute,
        ' shown in Label8, and Label1 holds the minutes as text.
        inc = inc + 1

        ' Each tick also moves the seconds shown in Label8 on by one.
        k = k + 1
        If k < 10 Then
            Label8.Text = "0" & k
        Else
            Label8.Text = k
        End If
        ' At 60 the minute rolls over: Label8 is reset to 00 before it could stay at 60, and k
        ' restarts at 0.
        If k = 60 Then
            If Label1.Text < 10 Then
                ' Label1.Text is compared and added to as a number, and the sum is worked out
                ' before the concatenation, so "00" becomes "01".
                Label1.Text = "0" & Label1.Text + 1
                Label8.Text = "00"
                k = 0
            Else
                Label1.Text = Label1.Text + 1
                Label8.Text = "00"
                k = 0
            End If
        End If

    End Sub

    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' Closing raises FormClosing, which shows Form1's tab control again.
        Me.Close()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Each click flips the backspace setting and the caption of this button.
        enable()
    End Sub

End Class
