' Runs a timed typing screen that scales its layout to the primary monitor, counts down the test
' and scores what was typed. Load builds CtlArray from the top-level controls and then, through
' GetTheChildren and GetAllControls, from the nested ones, and ResizeThem scales them all against
' a 1280×1024 design size. Timer1_Tick drives two shared counters, count for seconds and time1 for
' minutes, and raises inc on every tick. result reads inc together with typedChar, which
' savetypedchar fills, to work out speeds and accuracy. showcross marks the on-screen key for a
' character with a cross image, and removecross clears those marks.
Imports System.Windows.Forms.Control


Imports System.Drawing.Text

Imports System.Runtime.InteropServices


Imports Microsoft.Win32




Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When this screen closes, the tab control on the Form1 default instance is shown again, so
    ''' the main form's content returns.
    ''' </summary>
    Private Sub Form8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Form1.TabControl1.Show()

    End Sub

    Private Sub Form8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height

        ' On a 1920×1080 screen Xratio is 1.5 and Yratio is 1.0546875. A control 100 pixels wide
        ' becomes 151 wide, and a top of 200 becomes about 211.
        Xratio = intX / 1280
        Yratio = intY / 1024


        ' Only direct children are added here. GetTheChildren then adds the nested ones, skipping
        ' any whose parent is the form, so those are not added twice.
        For Each ctl As Control In Me.Controls

            CtlArray.Add(ctl)
        Next

        ' Resizing must follow collection so that ResizeThem sees every control. Nested controls
        ' keep parent-relative positions, and because their parents are scaled as well,
        ' proportions hold.
        GetTheChildren()
        ResizeThem()


        ' time1 counts the whole minutes left after the running one, and Timer1_Tick ends the test
        ' when it drops to -1. TargetDT is set timeLimit minutes from now.
        time1 = timeLimit - 1

        TargetDT = DateTime.Now.Add(TimeSpan.FromMinutes(timeLimit))

        ' This property is Shared, so turning the check off applies to every control in the
        ' process, not only this form.
        Control.CheckForIllegalCrossThreadCalls = False

        ' With no control box or border, and maximized at the end of Load, the screen fills the
        ' monitor.
        ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.None


        TextBox1.Visible = False

        ' When check is True, TextBox1 already holds the passage. Otherwise its text is a resource
        ' name and is replaced by that resource, and ResourceManager.GetObject returns Nothing for
        ' an unknown name, which leaves the box empty.
        If check = True Then

            RichTextBox1.Text = TextBox1.Text

        Else

            TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)

            RichTextBox1.Text = TextBox1.Text
        End If

        highlighter()

        ' Label1 shows minutes starting one below timeLimit, because the running minute is shown
        ' as seconds in Label8.
        Label1.Text = timeLimit - 1

        Label8.Text = count

        ' enable toggles back rather than setting it, so this call flips whatever value back held
        ' before Load. It focuses RichTextBox1, so the typing box takes the focus after it.
        enable()

        RichTextBox2.Focus()

        Me.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Adds every nested control to CtlArray. Controls inside a TabPage are always added, while
    ''' TabPage controls elsewhere are left out, so tab pages keep the size their TabControl gives
    ''' them. Both Name branches add the control the same way.
    ''' </summary>
    Private Sub GetTheChildren()


        For Each ctl As Control In GetAllControls(Me)


            ' Controls placed directly on the form were already added by Load's own loop.
            If ctl.Parent IsNot Me Then


                If TypeOf ctl.Parent Is TabPage Then


                    If ctl.Name = "" Then

                        CtlArray.Add(ctl)

                    Else

                        CtlArray.Add(ctl)

                    End If
                Else

                    If Not TypeOf ctl Is TabPage Then


                        If ctl.Name = "" Then
                            CtlArray.Add(ctl)

                        Else

                            CtlArray.Add(ctl)
                        End If
                    End If
                End If

            End If


        Next ctl

    End Sub
    ''' <summary>
    ''' Returns the controls under container in depth-first order, each parent before its children,
    ''' without container itself. For a form holding a Panel with two Buttons the result is Panel,
    ''' Button, Button.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim alControls As New ArrayList
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, alControls)
        Next ctl
        Return alControls.ToArray(GetType(Control))
    End Function

    ''' <summary>
    ''' Adds container, then recurses into each child, so the whole subtree is appended to al.
    ''' </summary>
    Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)

        al.Add(container)

        For Each ctl As Control In container.Controls

            GetControlsWithChildren(ctl, al)

        Next ctl

    End Sub

    ''' <summary>
    ''' Scales every collected control by the screen ratios, and MenuStrips are left untouched.
    ''' Panels inside another control get scaled size and position but keep their font, AutoSize and
    ''' Dock. All other controls, including panels placed directly on the form, first lose AutoSize
    ''' and Dock, since either would override the new bounds. They then get scaled bounds and a font
    ''' scaled by Yratio.
    ''' </summary>
    Private Sub ResizeThem()

        For i As Integer = 0 To CtlArray.Count - 1

            If TypeOf CtlArray(i) Is MenuStrip Then   ' (... it messes up layout when resized)

            ElseIf TypeOf CtlArray(i) Is Panel And CtlArray(i).parent IsNot Me Then
                If TypeOf CtlArray(i) Is Panel Then
                    CtlArray(i).width = CtlArray(i).width * Xratio + 1
                    CtlArray(i).left = CtlArray(i).left * Xratio
                    CtlArray(i).height = CtlArray(i).height * Yratio
                    CtlArray(i).top = CtlArray(i).top * Yratio

                End If
            Else

                CtlArray(i).autosize = False
                CtlArray(i).dock = DockStyle.None
                ' Assigning the Double products to integer properties rounds them. With Xratio 1.5
                ' a width of 75 gives 113.5 and becomes 114.
                CtlArray(i).width = CtlArray(i).width * Xratio + 1
                CtlArray(i).left = CtlArray(i).left * Xratio
                CtlArray(i).height = CtlArray(i).height * Yratio
                CtlArray(i).top = CtlArray(i).top * Yratio
                CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size * Yratio)

                ' Buttons are scaled a second time from the already scaled size, plus one point,
                ' in bold. With Yratio 1.0546875 a 10-point button font becomes 10.55 points and
                ' then about 12.12.
                If TypeOf CtlArray(i) Is Button Then
                    CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size * Yratio + 1, FontStyle.Bold)

                End If

            End If
        Next
    End Sub
    Private Sub clearpicture()
        PictureBox1.Image = Nothing

        PictureBox2.Image = Nothing

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    ''' <summary>
    ''' Appends st to the str field and returns the whole accumulated text. str is not cleared here,
    ''' so each call adds to what earlier calls left. Without an As clause the return type is
    ''' Object.
    ''' </summary>
    Function savetext(ByVal st As String)
        str = str + st

        Return Me.str


    End Function


    ''' <summary>
    ''' Flips back and sets Button61's caption to the action the next press would take: after
    ''' backspace is switched off it reads "Enable backspace".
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


    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub
    ''' <summary>
    ''' Grows typedChar by one slot with ReDim Preserve, which copies the array on each call, stores
    ''' the character at index j and advances j. The return value is the new length, equal to j
    ''' afterwards, so the first call with j at 0 returns 1. Assigning a String to a Char element
    ''' keeps its first character.
    ''' </summary>
    Private Function savetypedchar(ByVal key As String) As Integer

        ReDim Preserve typedChar(j)


        typedChar(j) = key

        j = j + 1

        Return typedChar.Length
    End Function

    ''' <summary>
    ''' Works out gross and net words per minute and accuracy, counting five characters as a word,
    ''' from the characters in typedChar and inc taken as elapsed seconds. key is the error count,
    ''' and each error removes one word from the net figure. The result reaches only the labels, and
    ''' the function returns 0. Assigning the Double quotients to Integer rounds them.
    ''' </summary>
    Private Function result(ByVal key As Integer)

        Dim typedText As String
        Dim gross As Integer
        Dim net As Integer
        Dim accuracy As Integer

        typedText = New String(typedChar)

        ' Under five characters, or before the first second, no speed is worked out and the
        ' labels keep their old values.
        If typedText.Length < 5 Or inc = 0 Then
            gross = 1

        Else

            ' For 300 characters in 120 s, gross is 300 / 5 / 2 = 30.
            gross = typedText.Length / 5 / (inc / 60)
            Label3.Text = gross
            ' With 300 characters, 2 errors and 120 s this gives (300 - 10) / 5 / 2 = 29 net,
            ' against 30 gross.
            net = ((typedText.Length - key * 5) / 5) / (inc / 60)

            ' Net goes negative when five times the errors exceeds the characters typed. Label5
            ' then shows 0, while Label3 shows gross as computed.
            If net < 0 Then
                Label5.Text = 0

            Else
                Label5.Text = net
            End If


            ' Accuracy is net over gross. 28 / 30 * 100 = 93.3 is shown as 93. A gross speed of 0
            ' counts as 1 here, giving 0.
            accuracy = (net / Math.Max(gross, 1)) * 100

            ' With the 29 and 30 above, accuracy is 96.7 and is stored as 97. A negative net gives
            ' a negative accuracy, which is shown as 0.
            If accuracy < 0 Then
                Label7.Text = 0

            Else


                Label7.Text = accuracy
            End If

        End If

        Return 0

    End Function

    ''' <summary>
    ''' Takes the first character of key, finds its on-screen key and sets that button's image to
    ''' the cross resource. Shifted and unshifted symbols share one key, so "1" and "!" both mark
    ''' Button14. Asc raises an error for an empty string. A character not listed here leaves every
    ''' image as it is.
    ''' </summary>
    Private Sub showcross(ByVal key As String)

        Select Case Asc(key)

            Case Asc("{")
                Me.Button19.Image = My.Resources.cross

            Case Asc("[")
                Me.Button19.Image = My.Resources.cross

            Case Asc("}")
                Me.Button18.Image = My.Resources.cross

            Case Asc("]")
                Me.Button18.Image = My.Resources.cross

            Case Asc("|")
                Me.Button17.Image = My.Resources.cross

            Case Asc("\")
                Me.Button17.Image = My.Resources.cross

            Case Asc("0")
                Me.Button9.Image = My.Resources.cross

            Case Asc("1")
                Me.Button14.Image = My.Resources.cross

            Case Asc("2")
                Me.Button13.Image = My.Resources.cross

            Case Asc("3")
                Me.Button12.Image = My.Resources.cross

            Case Asc("4")
                Me.Button11.Image = My.Resources.cross

            Case Asc("5")
                Me.Button10.Image = My.Resources.cross

            Case Asc("6")
                Me.Button2.Image = My.Resources.cross

            Case Asc("7")
                Me.Button7.Image = My.Resources.cross

            Case Asc("8")
                Me.Button4.Image = My.Resources.cross

            Case Asc("9")
                Me.Button3.Image = My.Resources.cross

            Case Asc("`")
                Me.Button1.Image = My.Resources.cross

            Case Asc("~")
                Me.Button1.Image = My.Resources.cross

            Case Asc("!")
                Me.Button14.Image = My.Resources.cross

            Case Asc("@")
                Me.Button13.Image = My.Resources.cross

            Case Asc("#")
                Me.Button12.Image = My.Resources.cross

            Case Asc("$")
                Me.Button11.Image = My.Resources.cross

            Case Asc("%")
                Me.Button10.Image = My.Resources.cross


            Case Asc("^")
                Me.Button2.Image = My.Resources.cross

            Case Asc("&")
                Me.Button7.Image = My.Resources.cross

            Case Asc("*")
                Me.Button4.Image = My.Resources.cross

            Case Asc("(")
                Me.Button3.Image = My.Resources.cross

            Case Asc(")")
                Me.Button9.Image = My.Resources.cross

            Case Asc("_")
                Me.Button6.Image = My.Resources.cross

            Case Asc("+")
                Me.Button5.Image = My.Resources.cross

            Case Asc("=")
                Me.Button5.Image = My.Resources.cross


            Case Asc("a")
                Me.Button29.Image = My.Resources.cross

            Case Asc("b")
                Me.Button49.Image = My.Resources.cross

            Case Asc("c")
                Me.Button51.Image = My.Resources.cross

            Case Asc("d")
                Me.Button31.Image = My.Resources.cross

            Case Asc("e")
                Me.Button28.Image = My.Resources.cross

            Case Asc("f")
                Me.Button41.Image = My.Resources.cross

            Case Asc("g")
                Me.Button37.Image = My.Resources.cross

            Case Asc("h")
                Me.Button34.Image = My.Resources.cross

            Case Asc("i")
                Me.Button20.Image = My.Resources.cross

            Case Asc("j")
                Me.Button30.Image = My.Resources.cross

            Case Asc("k")
                Me.Button40.Image = My.Resources.cross

            Case Asc("l")
                Me.Button33.Image = My.Resources.cross

            Case Asc("m")
                Me.Button47.Image = My.Resources.cross

            Case Asc("n")
                Me.Button48.Image = My.Resources.cross

            Case Asc("o")
                Me.Button22.Image = My.Resources.cross

            Case Asc("p")
                Me.Button21.Image = My.Resources.cross

            Case Asc("q")
                Me.Button16.Image = My.Resources.cross

            Case Asc("r")
                Me.Button27.Image = My.Resources.cross

            Case Asc("s")
                Me.Button39.Image = My.Resources.cross

            Case Asc("t")
                Me.Button26.Image = My.Resources.cross

            Case Asc("u")
                Me.Button23.Image = My.Resources.cross

            Case Asc("v")
                Me.Button50.Image = My.Resources.cross

            Case Asc("w")
                Me.Button24.Image = My.Resources.cross

            Case Asc("x")
                Me.Button52.Image = My.Resources.cross

            Case Asc("y")
                Me.Button25.Image = My.Resources.cross

            Case Asc("z")
                Me.Button53.Image = My.Resources.cross

            Case Asc(" ")
                Me.Button55.Image = My.Resources.cross

            ' Keys.A to Keys.Z have values 65 to 90, the same as Asc of "A" to "Z". These cases
            ' therefore send capital letters to the same buttons as the lowercase cases above.
            Case Keys.A
                Me.Button29.Image = My.Resources.cross

            Case Keys.B
                Me.Button49.Image = My.Resources.cross

            Case Keys.C
                Me.Button51.Image = My.Resources.cross

            Case Keys.D
                Me.Button31.Image = My.Resources.cross

            Case Keys.E
                Me.Button28.Image = My.Resources.cross

            Case Keys.F
                Me.Button41.Image = My.Resources.cross

            Case Keys.G
                Me.Button37.Image = My.Resources.cross

            Case Keys.H
                Me.Button34.Image = My.Resources.cross

            Case Keys.I
                Me.Button20.Image = My.Resources.cross

            Case Keys.J
                Me.Button30.Image = My.Resources.cross

            Case Keys.K
                Me.Button40.Image = My.Resources.cross

            Case Keys.L
                Me.Button33.Image = My.Resources.cross

            Case Keys.M
                Me.Button47.Image = My.Resources.cross

            Case Keys.N
                Me.Button48.Image = My.Resources.cross

            Case Keys.O
                Me.Button22.Image = My.Resources.cross

            Case Keys.P
                Me.Button21.Image = My.Resources.cross

            Case Keys.Q
                Me.Button16.Image = My.Resources.cross

            Case Keys.R
                Me.Button27.Image = My.Resources.cross

            Case Keys.S
                Me.Button39.Image = My.Resources.cross

            Case Keys.T
                Me.Button26.Image = My.Resources.cross

            Case Keys.U
                Me.Button23.Image = My.Resources.cross

            Case Keys.V
                Me.Button50.Image = My.Resources.cross

            Case Keys.W
                Me.Button24.Image = My.Resources.cross

            Case Keys.X
                Me.Button52.Image = My.Resources.cross

            Case Keys.Y
                Me.Button25.Image = My.Resources.cross

            Case Keys.Z
                Me.Button53.Image = My.Resources.cross

            Case Asc("?")
                Me.Button44.Image = My.Resources.cross

            Case Asc(">")
                Me.Button45.Image = My.Resources.cross

            Case Asc("<")
                Me.Button46.Image = My.Resources.cross

            Case Asc("/")
                Me.Button44.Image = My.Resources.cross

            Case Asc(".")
                Me.Button45.Image = My.Resources.cross

            Case Asc(",")
                Me.Button46.Image = My.Resources.cross

            Case Asc("'")
                Me.Button35.Image = My.Resources.cross

            Case Asc("""")
                Me.Button35.Image = My.Resources.cross

            Case Asc(":")
                Me.Button32.Image = My.Resources.cross

            Case Asc(";")
                Me.Button32.Image = My.Resources.cross

            Case Asc("-")
                Me.Button6.Image = My.Resources.cross


        End Select
    End Sub

    ''' <summary>
    ''' Clears the image of every button that showcross can mark, so calling it before showcross
    ''' leaves at most one cross showing.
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

    ''' <summary>
    ''' On most ticks count drops by one second. When count is 1, a minute boundary is handled
    ''' instead: time1 drops, and at -1 the test ends; otherwise Label1 loses a minute and count
    ''' restarts at 60. With timeLimit 2, time1 starts at 1, the first boundary takes it to 0, and
    ''' the next, 60 ticks later, ends the test. inc rises on every tick, including the last, and
    ''' serves as result's elapsed time.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If (count = 1) Then

            time1 -= 1

            If (time1 = -1 And count = 1) Then

                ' The timer is stopped and RichTextBox2 disabled before the modal message box, so
                ' no ticks or typing occur while it is open, and difficulty runs only after the
                ' box is dismissed.
                Timer1.Stop()

                Label1.Text = "00"

                Label8.Text = "00"

                RichTextBox2.Enabled = False

                MsgBox("Time up...!")


                difficulty()

            Else

                ' Label1.Text is a string, and subtracting 1 relies on VB converting it to a
                ' number, so the label must hold digits.
                Label1.Text = Label1.Text - 1

                count = 60

                Label8.Text = count

            End If

        Else

            count -= 1

            Label8.Text = count

        End If

        inc = inc + 1

    End Sub

End Class
