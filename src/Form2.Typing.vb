' Runs a typing exercise on a full-screen form: the exercise text is loaded from an application
' resource into RichTextBox1, and each key pressed there is compared with the character at the
' current position. On load, every control, including controls nested in containers, is gathered
' into CtlArray and rescaled from a 1280×1024 layout to the primary screen. A correct key advances
' the highlighted position. A wrong key is logged and marks its key button with a cross image,
' which stays until the next correct key clears it. Timer1, started by the first key, drives the
' minute and second labels and the elapsed count that result turns into gross speed, net speed and
' accuracy.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing this form shows TabControl1 on the default Form1 instance again.
        Form1.TabControl1.Show()

    End Sub
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ratios scale a layout designed for 1280×1024 to the primary screen: at 1920×1080,
        ' Xratio is 1.5 and Yratio is about 1.055.
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height
        Xratio = intX / 1280
        Yratio = intY / 1024
        Dim ctl As Control
        ' Only the form's direct children are added here. GetTheChildren then adds the deeper
        ' controls and skips those whose parent is the form, so no control is listed twice.
        For Each ctl In Me.Controls

            CtlArray.Add(ctl)

        Next ctl
        GetTheChildren()

        ' Scaling uses the screen size, not the window size, so it does not depend on the maximize
        ' that follows.
        ResizeThem()
        Me.WindowState = FormWindowState.Maximized
        Me.ControlBox = False
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None

        TextBox1.Visible = False
        ' At design time TextBox1.Text holds the name of a resource, and GetObject replaces it
        ' with that resource's content, which becomes the exercise text in RichTextBox1. If no
        ' resource has that name, GetObject returns Nothing.
        TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)
        RichTextBox1.Text = TextBox1.Text

        highlighter()

        RichTextBox1.Select(i, 1)
        ' The back and fore colors are the same light green, so the selected character's glyph
        ' blends into its highlight.
        RichTextBox1.SelectionBackColor = Color.FromArgb(218, 252, 166)
        RichTextBox1.SelectionColor = Color.FromArgb(218, 252, 166)
        RichTextBox1.Focus()
        Label1.Text = "00"

        showcontrol()
    End Sub
    Private Sub GetTheChildren()

        ' Every descendant of the form comes back, each parent listed before its children.
        Dim ctls() As Control = GetAllControls(Me)

        Dim k As Integer
        For k = 0 To ctls.Length - 1
            ' Direct children are skipped because Form2_Load already added them. Controls inside a
            ' TabPage are added, and TabPages themselves fall through every branch and are never
            ' added. Both name branches add the control, so an empty name changes nothing.
            If ctls(k).Parent Is Me Then
            ElseIf TypeOf ctls(k).Parent Is TabPage Then
                If ctls(k).Name = "" Then
                    CtlArray.Add(ctls(k))

                Else
                    CtlArray.Add(ctls(k))


                End If

            ElseIf Not TypeOf ctls(k) Is TabPage Then

                If ctls(k).Name = "" Then
                    CtlArray.Add(ctls(k))
                Else
                    CtlArray.Add(ctls(k))
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' The container itself is not returned, only its descendants in pre-order: a form holding a
    ''' TabControl with one TabPage and a Button on that page gives TabControl, TabPage, Button.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim alReturn As New ArrayList()

        Dim ctl As Control
        For Each ctl In container.Controls
            GetControlsWithChildren(ctl, alReturn)
        Next ctl

        Return alReturn.ToArray(GetType(Control))
    End Function
    ''' <summary>
    ''' Each control is added before the recursion into its children, and a control with no children
    ''' ends that branch of the recursion.
    ''' </summary>
    Public Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)
        al.Add(container)
        Dim ctl As Control
        For Each ctl In container.Controls
            GetControlsWithChildren(ctl, al)
        Next ctl

    End Sub
    Private Sub ResizeThem()
        ' The loop declares its own i, so the i used by Form2_Load and RichTextBox1_KeyPress keeps
        ' its value.
        For i As Integer = 0 To CtlArray.Count - 1

            ' MenuStrips keep their design size and position.
            If TypeOf CtlArray(i) Is MenuStrip Then

            ElseIf TypeOf CtlArray(i) Is Panel And CtlArray(i).parent IsNot Me Then


                ' Panels nested inside another control get only their bounds scaled, and their
                ' font and AutoSize stay as designed. A Panel placed directly on the form takes
                ' the Else branch instead.
                If TypeOf CtlArray(i) Is Panel Then
                    ' Each product is converted back to Integer with rounding, and one pixel is
                    ' added to the width: 100 px at Xratio 1.5 becomes 151.
                    CtlArray(i).width = CtlArray(i).width * Xratio + 1
                    CtlArray(i).left = CtlArray(i).left * Xratio
                    CtlArray(i).height = CtlArray(i).height * Yratio
                    CtlArray(i).top = CtlArray(i).top * Yratio
                End If

            Else

                ' AutoSize and Dock are turned off first, so the control keeps the bounds set
                ' below instead of sizing or docking itself.
                CtlArray(i).autosize = False
                CtlArray(i).dock = DockStyle.None

                CtlArray(i).width = CtlArray(i).width * Xratio + 1
                CtlArray(i).left = CtlArray(i).left * Xratio
                CtlArray(i).height = CtlArray(i).height * Yratio
                CtlArray(i).top = CtlArray(i).top * Yratio
                ' Font size follows the vertical ratio only: 12 pt on a 768-pixel-high screen
                ' (Yratio 0.75) becomes 9 pt. The new Font has regular style, whatever style the
                ' old one had.
                CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size * Yratio)

                If TypeOf CtlArray(i) Is System.Windows.Forms.Button Then

                    ' Buttons are rebuilt from the font already scaled above, one point larger
                    ' and bold: 10 pt at Yratio 1.05 gives 10.5, then 11.5.
                    CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size + 1, FontStyle.Bold)

                End If


            End If
        Next i

    End Sub
    Private Sub clearpicture()
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
    End Sub


    Private Sub RichTextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        Timer1.Start()

        ' The key is stored before it is checked. The returned count includes this key, so the
        ' branch below runs while that count is at most the exercise length: the last character
        ' is checked like any other. Once i is past it, the exercise is complete.
        Dim typedLength As Integer = Me.savetypedchar(e.KeyChar.ToString)
        Dim typeexample() As Char = RichTextBox1.Text.ToCharArray
        If typedLength <= typeexample.Length Then
            ' The comparison is exact per character, so case matters: 'a' does not match an
            ' expected 'A'. Marking the key handled keeps it out of RichTextBox1, so a correct key
            ' leaves the exercise text unchanged.
            If typeexample(i) = e.KeyChar Then

                'kill the event

                e.Handled = True
                ' A correct key clears every cross left by earlier wrong keys.
                removecross()

                ' The character after the one just matched gets the same green highlight before
                ' the position advances.
                RichTextBox1.Select(i + 1, 1)

                RichTextBox1.SelectionBackColor = Color.FromArgb(218, 252, 166)
                RichTextBox1.SelectionColor = Color.FromArgb(218, 252, 166)
                i = i + 1
                dehighlighter()

                nhighliter()


                ' result ignores its argument and reads typedChar, wrongcount and inc itself; the
                ' Integer is converted to its String parameter.
                result(wrongcount)
            Else


                ' The expected character, not the typed one, is recorded in wrongchar, which grows
                ' by one slot at index p.
                ReDim Preserve wrongchar(p)
                wrongchar(p) = typeexample(i)

                p = p + 1
                wrongcount = wrongcount + 1
                ' Dropping the last slot removes the wrong key that savetypedchar just stored, and
                ' j steps back with it, so typedChar keeps correct keys only: three entries with
                ' the wrong one last shrink to two. If the wrong key was the only entry, the array
                ' becomes empty.
                ReDim Preserve typedChar(typedChar.GetUpperBound(0) - 1)


                j = j - 1

                ' The cross goes on the button of the key actually pressed.
                Me.showcross(e.KeyChar.ToString)



                result(wrongcount)
            End If
        End If
        ' Stopping the timer freezes the clock labels and inc at the completion time.
        If i = typeexample.Length Then

            'congrates
            Timer1.Stop()
            view()
            MsgBox("Congrates!! You had comleted the exercise. Go back and Practice Next Excercise.")

        End If


    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click


    End Sub
    ''' <summary>
    ''' Grows typedChar to j + 1 entries, stores the key at index j and returns the new length, so
    ''' with j at 0 the first key returns 1. For a wrong key, RichTextBox1_KeyPress takes back both
    ''' the slot and the step of j.
    ''' </summary>
    Private Function savetypedchar(ByVal key As String) As Integer

        ReDim Preserve typedChar(j)

        typedChar(j) = key
        j = j + 1
        Return typedChar.Length
    End Function
    Private Function result(ByVal key As String) As Object

        ' typedText.Length equals the number of entries in typedChar, and that count holds correct
        ' keys only, because RichTextBox1_KeyPress removes the wrong ones.
        Dim typedText As String = typedChar
        Dim gross As Integer
        Dim net As Integer
        Dim accuracy As Integer

        ' With fewer than five stored keys, none of the labels is updated, so they keep their
        ' previous values.
        If typedText.Length < 5 Then


            gross = 1
        Else
            ' Characters are counted as five-letter words and inc is read as elapsed seconds, at
            ' least 1 so that keys inside the first second do not divide by 0: 150 correct
            ' characters after 60 seconds give (150 / 5) / (60 / 60) = 30.
            gross = (typedText.Length / 5) / (Math.Max(inc, 1) / 60)
            Label3.Text = gross


            ' Wrong keys are already out of typedChar, so net subtracts wrongcount from the count
            ' of correct keys: 150 correct and 10 wrong after 60 seconds give 140 / 5 = 28. Many
            ' early errors make net negative, and it is then shown as 0.
            net = ((typedText.Length - wrongcount) / 5) / (Math.Max(inc, 1) / 60)

            If net < 0 Then
                Label5.Text = 0
            Else

                Label5.Text = net
            End If
            ' Net as a share of gross, rounded when assigned to Integer: 28 / 30 * 100 = 93.33,
            ' stored as 93. A gross that rounds to 0 counts as 1.
            accuracy = (net / Math.Max(gross, 1)) * 100

            ' Accuracy is negative only when net is, and it is then shown as 0.
            If accuracy < 0 Then
                Label7.Text = 0
            Else

                Label7.Text = accuracy
            End If



        End If

        ' Both calls in RichTextBox1_KeyPress ignore this value.
        Return 0

    End Function
    ''' <summary>
    ''' The key's character code minus 32 selects the on-screen key button to mark, so the unshifted
    ''' and shifted characters of one key reach the same button. For example, 'a' (97) gives 65 and
    ''' 'A' (65) gives 33, both Button29, and a space (32) gives 0, which is Button55. Control
    ''' characters such as Backspace give negative values and fall to Case Else, so nothing is
    ''' marked.
    ''' </summary>
    Private Sub showcross(ByVal key As String)
        Select Case Asc(key) - 32

            Case Is = 91
                Me.Button19.Image = My.Resources.cross
            Case Is = 59
                Me.Button19.Image = My.Resources.cross
            Case Is = 93
                Me.Button18.Image = My.Resources.cross
            Case Is = 61
                Me.Button18.Image = My.Resources.cross
            Case Is = 92
                Me.Button17.Image = My.Resources.cross
            Case Is = 60
                Me.Button17.Image = My.Resources.cross

            Case Is = 16
                Me.Button9.Image = My.Resources.cross
            Case Is = 17
                Me.Button14.Image = My.Resources.cross
            Case Is = 18
                Me.Button13.Image = My.Resources.cross
            Case Is = 19
                Me.Button12.Image = My.Resources.cross
            Case Is = 20
                Me.Button11.Image = My.Resources.cross
            Case Is = 21
                Me.Button10.Image = My.Resources.cross
            Case Is = 22
                Me.Button2.Image = My.Resources.cross
            Case Is = 23
                Me.Button7.Image = My.Resources.cross
            Case Is = 24
                Me.Button4.Image = My.Resources.cross
            Case Is = 25
                Me.Button3.Image = My.Resources.cross
            Case Is = 64
                Me.Button1.Image = My.Resources.cross
            Case Is = 94
                Me.Button1.Image = My.Resources.cross


            Case Is = 1
                Me.Button14.Image = My.Resources.cross
            Case Is = 32
                Me.Button13.Image = My.Resources.cross
            Case Is = 3
                Me.Button12.Image = My.Resources.cross
            Case Is = 4
                Me.Button11.Image = My.Resources.cross
            Case Is = 5
                Me.Button10.Image = My.Resources.cross
            Case Is = 62
                Me.Button2.Image = My.Resources.cross
            Case Is = 6
                Me.Button7.Image = My.Resources.cross
            Case Is = 10
                Me.Button4.Image = My.Resources.cross
            Case Is = 8
                Me.Button3.Image = My.Resources.cross
            Case Is = 9
                Me.Button9.Image = My.Resources.cross
            Case Is = 63
                Me.Button6.Image = My.Resources.cross
            Case Is = 11
                Me.Button5.Image = My.Resources.cross



            Case Is = 29
                Me.Button5.Image = My.Resources.cross

            Case 65
                Me.Button29.Image = My.Resources.cross
            Case 66
                Me.Button49.Image = My.Resources.cross
            Case 67
                Me.Button51.Image = My.Resources.cross
            Case 68
                Me.Button31.Image = My.Resources.cross
            Case 69
                Me.Button28.Image = My.Resources.cross
            Case 70
                Me.Button41.Image = My.Resources.cross
            Case 71
                Me.Button37.Image = My.Resources.cross
            Case 72
                Me.Button34.Image = My.Resources.cross
            Case 73
                Me.Button20.Image = My.Resources.cross
            Case 74
                Me.Button30.Image = My.Resources.cross
            Case 75
                Me.Button40.Image = My.Resources.cross
            Case 76
                Me.Button33.Image = My.Resources.cross
            Case 77
                Me.Button47.Image = My.Resources.cross
            Case 78
                Me.Button48.Image = My.Resources.cross
            Case 79
                Me.Button22.Image = My.Resources.cross
            Case 80
                Me.Button21.Image = My.Resources.cross
            Case 81
                Me.Button16.Image = My.Resources.cross
            Case 82
                Me.Button27.Image = My.Resources.cross
            Case 83
                Me.Button39.Image = My.Resources.cross
            Case 84
                Me.Button26.Image = My.Resources.cross
            Case 85
                Me.Button23.Image = My.Resources.cross
            Case 86
                Me.Button50.Image = My.Resources.cross
            Case 87
                Me.Button24.Image = My.Resources.cross
            Case 88
                Me.Button52.Image = My.Resources.cross
            Case 89
                Me.Button25.Image = My.Resources.cross
            Case 90
                Me.Button53.Image = My.Resources.cross

            Case Is = 0
                Me.Button55.Image = My.Resources.cross

            Case Is = 33
                Me.Button29.Image = My.Resources.cross
            Case Is = 34
                Me.Button49.Image = My.Resources.cross
            Case Is = 35
                Me.Button51.Image = My.Resources.cross
            Case Is = 36
                Me.Button31.Image = My.Resources.cross
            Case Is = 37
                Me.Button28.Image = My.Resources.cross
            Case Is = 38
                Me.Button41.Image = My.Resources.cross
            Case Is = 39
                Me.Button37.Image = My.Resources.cross
            Case Is = 40
                Me.Button34.Image = My.Resources.cross
            Case Is = 41
                Me.Button20.Image = My.Resources.cross
            Case Is = 42
                Me.Button30.Image = My.Resources.cross
            Case Is = 43
                Me.Button40.Image = My.Resources.cross
            Case Is = 44
                Me.Button33.Image = My.Resources.cross
            Case Is = 45
                Me.Button47.Image = My.Resources.cross
            Case Is = 46
                Me.Button48.Image = My.Resources.cross
            Case Is = 47
                Me.Button22.Image = My.Resources.cross
            Case Is = 48
                Me.Button21.Image = My.Resources.cross
            Case Is = 49
                Me.Button16.Image = My.Resources.cross
            Case Is = 50
                Me.Button27.Image = My.Resources.cross
            Case Is = 51
                Me.Button39.Image = My.Resources.cross
            Case Is = 52
                Me.Button26.Image = My.Resources.cross
            Case Is = 53
                Me.Button23.Image = My.Resources.cross
            Case Is = 54
                Me.Button50.Image = My.Resources.cross
            Case Is = 55
                Me.Button24.Image = My.Resources.cross
            Case Is = 56
                Me.Button52.Image = My.Resources.cross
            Case Is = 57
                Me.Button25.Image = My.Resources.cross
            Case Is = 58
                Me.Button53.Image = My.Resources.cross

            Case Is = 31
                Me.Button44.Image = My.Resources.cross
            Case Is = 30
                Me.Button45.Image = My.Resources.cross
            Case Is = 28
                Me.Button46.Image = My.Resources.cross

            Case Is = 15
                Me.Button44.Image = My.Resources.cross
            Case Is = 14
                Me.Button45.Image = My.Resources.cross
            Case Is = 12
                Me.Button46.Image = My.Resources.cross

            Case Is = 7
                Me.Button35.Image = My.Resources.cross
            Case Is = 2
                Me.Button35.Image = My.Resources.cross
            Case Is = 26
                Me.Button32.Image = My.Resources.cross
            Case Is = 27
                Me.Button32.Image = My.Resources.cross
            Case Is = 13
                Me.Button6.Image = My.Resources.cross

            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Clears the image on every button that showcross can mark. A few buttons are cleared twice,
    ''' which has no further effect.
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


        Me.Button29.Image = Nothing

        Me.Button49.Image = Nothing
        Me.Button51.Image = Nothing

        Me.Button44.Image = Nothing

        Me.Button45.Image = Nothing

        Me.Button46.Image = Nothing

        Me.Button32.Image = Nothing

        Me.Button35.Image = Nothing

    End Sub
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' inc counts every tick for result, while k drives the seconds shown in Label8, padded to
        ' two digits, so 7 shows as "07".
        inc = inc + 1
        k = k + 1
        If k < 10 Then
            Label8.Text = ("0" & k)
        Else
            Label8.Text = k
        End If

        ' When k passes 59, Label1 gains one. With late binding, its text is added to 1 as a
        ' number and then padded again, so "04" becomes "05".
        If k > 59 Then 'work for second number
            If Label1.Text < 10 Then
                Label1.Text = "0" & Label1.Text + 1
                k = l

            Else
                Label1.Text = Label1.Text + 1
                k = l
            End If

        End If

    End Sub
End Class
