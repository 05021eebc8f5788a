' Runs a timed typing test on a full-screen form: at load it scales controls from a 1280 by 1024
' layout to the primary screen, puts the passage into RichTextBox1, and sets the minute and second
' labels from timeLimit and count. Timer1_Tick counts elapsed ticks in inc and drives the
' countdown, ending the test by disabling RichTextBox2 and calling difficulty. result turns the
' keys gathered by savetypedchar and an error count into gross speed, net speed and accuracy
' labels. showcross puts a cross image on the on-screen key for a character and removecross clears
' them. Shared state lives in fields such as CtlArray, typedChar, j, inc, count, time1 and back.
Imports System.Collections
Imports System.Drawing
Imports System.Windows.Forms
Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing this form shows TabControl1 on Form4's default instance again.
    ''' </summary>
    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Form4.TabControl1.Show()

    End Sub

    Private Sub Form9_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)

    End Sub

    ''' <summary>
    ''' Order matters: top-level controls go into CtlArray first, GetTheChildren adds the nested
    ''' ones, and only then does ResizeThem scale the list once; running either step again would
    ''' scale the same controls a second time.
    ''' </summary>
    Private Sub Form9_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim controlz As Control
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height
        ' The ratios compare the primary screen to a 1280 by 1024 design size; on a 1920 by 1080
        ' screen Xratio is 1.5 and Yratio is about 1.055.
        Xratio = CSng(intX / 1280)
        Yratio = CSng(intY / 1024)
        For Each controlz In Me.Controls

            CtlArray.Add(controlz)
        Next

        GetTheChildren()
        ResizeThem()

        ' timeLimit is in minutes; the labels start one minute below it because the seconds label
        ' counts down to the next minute.
        time1 = timeLimit - 1
        ' TargetDT is the absolute deadline, timeLimit minutes after the form loads.
        TargetDT = DateTime.Now.Add(TimeSpan.FromMinutes(timeLimit))


        ' This shared flag turns off, for the whole application, the exception normally raised
        ' when a control is touched from a thread other than its own.
        Control.CheckForIllegalCrossThreadCalls = False

        ' With no control box or border, and the window maximized at the end of this method, the
        ' test fills the screen with no caption bar.
        ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.None
        TextBox1.Visible = False

        ' When check is set, TextBox1 already holds the passage; otherwise its text is used as a
        ' resource name and replaced by that resource's string before being copied into
        ' RichTextBox1.
        If check Then

            RichTextBox1.Text = TextBox1.Text
        Else
            TextBox1.Text = CStr(My.Resources.ResourceManager.GetObject(TextBox1.Text))
            RichTextBox1.Text = TextBox1.Text
        End If
        ' highlighter runs only after RichTextBox1 has its final text.
        highlighter()
        RichTextBox2.Focus()
        ' Label1 starts at the same value as time1, and Label8 shows the starting value of count.
        Label1.Text = timeLimit - 1
        Label8.Text = count
        ' enable flips back, so the backspace state after loading is the opposite of whatever back
        ' held before the form opened.
        enable()
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Adds every nested control that is not directly on the form, since those were already added
    ''' in Form9_Load. TabPage objects themselves are skipped, so they are not rescaled, but their
    ''' contents are. Both branches of each name test add the control, so unnamed controls are
    ''' included as well.
    ''' </summary>
    Private Sub GetTheChildren()
        Dim controlz As Control
        ' GetAllControls lists the tree depth first, each parent before its children.
        Dim controlz1() As Control = GetAllControls(Me)
        For count As Integer = 0 To controlz1.Length - 1
            controlz = controlz1(count)
            If controlz.Parent Is Me Then
                'Do nothing, this is already on the collection
            ElseIf TypeOf controlz.Parent Is TabPage Then
                If controlz.Name = "" Then
                    CtlArray.Add(controlz)
                Else
                    CtlArray.Add(controlz)
                End If
            ElseIf Not TypeOf controlz Is TabPage Then
                If controlz.Name = "" Then
                    CtlArray.Add(controlz)
                Else
                    CtlArray.Add(controlz)
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Walks the whole control tree below container, without container itself, and returns it as a
    ''' typed array; a container with no children gives an empty array.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim controls As New ArrayList()
        For Each ctrl As Control In container.Controls
            GetControlsWithChildren(ctrl, controls)
        Next
        Return DirectCast(controls.ToArray(GetType(Control)), Control())
    End Function

    ''' <summary>
    ''' Adds container and then recurses into each child, so a control always comes before its
    ''' descendants in al.
    ''' </summary>
    Public Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)

        al.Add(container)

        For Each ctrl As Control In container.Controls
            GetControlsWithChildren(ctrl, al)
        Next
    End Sub

    ''' <summary>
    ''' Each control's design-time numbers are multiplied exactly once. For example, width 100 at
    ''' left 40 with Xratio 1.5 becomes width 151 (150 plus one) and left 60.
    ''' </summary>
    Private Sub ResizeThem()
        For i As Integer = 0 To CtlArray.Count - 1
            ' MenuStrips keep their design size and font.
            If TypeOf CtlArray(i) Is MenuStrip Then

            ElseIf TypeOf CtlArray(i) Is Panel And Not (CtlArray(i).parent Is Me) Then

                If TypeOf CtlArray(i) Is Panel Then
                    CtlArray(i).width = CtlArray(i).width * Xratio + 1
                    CtlArray(i).left = CtlArray(i).left * Xratio
                    CtlArray(i).height = CtlArray(i).height * Yratio
                    CtlArray(i).top = CtlArray(i).top * Yratio

                End If

            Else
                ' AutoSize and Dock are switched off first, so the new bounds set below are not
                ' overridden by content size or docking.
                CtlArray(i).autosize = False
                CtlArray(i).dock = DockStyle.None

                CtlArray(i).width = CtlArray(i).width * Xratio + 1
                CtlArray(i).left = CtlArray(i).left * Xratio
                CtlArray(i).height = CtlArray(i).height * Yratio
                CtlArray(i).top = CtlArray(i).top * Yratio
                ' Font size follows the vertical ratio only; the family is kept and the style
                ' becomes regular.
                CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString(), CtlArray(i).Font.Size * Yratio)
                If (TypeOf CtlArray(i) Is Button) Then

                    ' The bold font is built from the already scaled size plus one point.
                    ' Example: 10 pt with Yratio 1.2 becomes 12, then 13.
                    CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString(), CtlArray(i).Font.Size + 1, FontStyle.Bold)

                End If

            End If


        Next i



    End Sub
    ''' <summary>
    ''' Removes the images from both picture boxes.
    ''' </summary>
    Private Sub clearpicture()


        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Appends st to the shared str and returns the whole accumulated text; with no declared return
    ''' type the result is an Object.
    ''' </summary>
    Function savetext(ByVal st As String)
        str = str + st
        Return str
    End Function
    ''' <summary>
    ''' Flips back and sets Button61's caption to the action the next toggle would take, so when
    ''' back ends up True the caption reads "Disable backspace".
    ''' </summary>
    Private Sub enable()

        RichTextBox2.Focus()
        If (back = True) Then
            back = False
            Button61.Text = "Enable backspace"
        ElseIf (back = False) Then
            back = True
            Button61.Text = "Disable backspace"
        End If

    End Sub
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' Grows typedChar to reach index j, keeps the earlier entries, stores key there and advances
    ''' j. Example: from j = 0, the first call makes a one-element array and returns 1.
    ''' </summary>
    Private Function savetypedchar(ByVal key As String) As Integer
        ReDim Preserve typedChar(j)
        typedChar(j) = key
        j = j + 1
        Return typedChar.Length
    End Function
    ''' <summary>
    ''' key is the error count as text; it is converted to a number in the net formula, where each
    ''' error takes away five characters, one word. The return value is always 0, and the real
    ''' output is the labels.
    ''' </summary>
    Private Function result(ByVal key As String)
        Dim gross, net, accuracy As Integer
        ' The typed text is rebuilt from every key stored so far by savetypedchar.
        Dim typedText As New String(typedChar)
        ' Under five characters no labels are updated and the previous values stay on screen.
        ' Before the first tick (inc = 0) there is no elapsed time to divide by, so the labels
        ' wait too.
        If typedText.Length < 5 Or inc = 0 Then
            gross = 1
        Else
            ' inc counts timer ticks and is read as seconds, so inc / 60 is minutes.
            gross = typedText.Length / 5 / (inc / 60)
            Label3.Text = gross
            ' With key "3" and the same numbers this is (150 - 15) / 5 / 1 = 27.
            net = ((typedText.Length - key * 5) / 5) / (inc / 60)
            If (net < 0) Then
                Label5.Text = 0
            Else
                Label5.Text = net
            End If
            ' net keeps its negative value even when Label5 shows 0, so accuracy can come out
            ' negative here and is clamped to 0 below. With the numbers above, 24 / 25 * 100 = 96.
            ' A gross speed rounded to 0 counts as 1 here, giving 0.
            accuracy = (net / Math.Max(gross, 1)) * 100
            ' For the 30 and 27 example, accuracy is 27 / 30 * 100 = 90.
            If (accuracy < 0) Then
                Label7.Text = 0
            Else
                Label7.Text = accuracy
            End If
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Cases are standard character codes, and shifted and unshifted characters printed on the same
    ''' key share a button: 97 'a' and 65 'A' both mark Button29, and 49 '1' and 33 '!' both mark
    ''' Button14. A character with no case leaves every image unchanged, and Asc raises an exception
    ''' on an empty string. Crosses build up until removecross runs.
    ''' </summary>
    Private Sub showcross(ByVal key As String)


        Select Case Asc(key)

            'symbols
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
                Button28.Image = My.Resources.cross 'e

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
                Button40.Image = My.Resources.cross 'k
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

            ' Code 32, the space character, marks the space bar button.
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
            ' The hyphen shares Button6 with the underscore, code 95.
            Case 45
                Button6.Image = My.Resources.cross



        End Select


    End Sub
    ''' <summary>
    ''' Clears the cross from every button that showcross can mark; Button29, Button49 and Button51
    ''' are cleared twice, and the second clearing changes nothing.
    ''' </summary>
    Private Sub removecross()
        Button19.Image = Nothing
        Button18.Image = Nothing
        Button17.Image = Nothing

        Button14.Image = Nothing
        Button13.Image = Nothing
        Button12.Image = Nothing
        Button11.Image = Nothing
        Button10.Image = Nothing
        Button2.Image = Nothing
        Button7.Image = Nothing
        Button4.Image = Nothing
        Button3.Image = Nothing

        Button1.Image = Nothing
        Button9.Image = Nothing
        Button6.Image = Nothing

        Button5.Image = Nothing

        Button29.Image = Nothing
        Button49.Image = Nothing

        Button51.Image = Nothing
        Button31.Image = Nothing
        Button28.Image = Nothing

        Button41.Image = Nothing
        Button37.Image = Nothing
        Button34.Image = Nothing

        Button20.Image = Nothing

        Button30.Image = Nothing

        Button40.Image = Nothing
        Button33.Image = Nothing
        Button47.Image = Nothing

        Button48.Image = Nothing
        Button22.Image = Nothing
        Button21.Image = Nothing
        Button16.Image = Nothing
        Button27.Image = Nothing
        Button39.Image = Nothing
        Button26.Image = Nothing
        Button23.Image = Nothing
        Button50.Image = Nothing
        Button24.Image = Nothing
        Button52.Image = Nothing
        Button25.Image = Nothing
        Button53.Image = Nothing

        Button55.Image = Nothing
        Button29.Image = Nothing
        Button49.Image = Nothing
        Button51.Image = Nothing

        Button44.Image = Nothing
        Button45.Image = Nothing
        Button46.Image = Nothing

        Button32.Image = Nothing

        Button35.Image = Nothing


    End Sub


    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Each tick adds one to inc, the elapsed count that result divides by. count is the seconds
    ''' value shown in Label8, and only a tick that finds it at 1 handles the minute: after a reset
    ''' to 60, fifty-nine ticks bring it down to 1 and the sixtieth does the rollover.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        inc = inc + 1
        If (count = 1) Then
            time1 = time1 - 1
            ' time1 starts one below timeLimit, so time is up on the rollover where time1 drops from 0
            ' to -1. With timeLimit 2 that is the second rollover.
            If (time1 = -1 And count = 1) Then
                ' On time up the timer stops, both labels read 00 and RichTextBox2 is disabled
                ' before the modal message box, so no typing is taken while it is open; difficulty
                ' runs only after the box is dismissed.
                Timer1.Stop()
                Label1.Text = "00"
                Label8.Text = "00"
                RichTextBox2.Enabled = False
                MsgBox("Time up...!")
                difficulty()
            Else
                ' Label1's text is converted to a number, decremented and written back, so it
                ' keeps matching time1.
                Label1.Text = Label1.Text - 1
                count = 60
                Label8.Text = count
            End If
        Else
            count = count - 1
            Label8.Text = count

        End If


    End Sub
End Class
