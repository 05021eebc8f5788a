' Runs the typing course's instruction screen and its links to the lesson, speed-test, exam and
' upload forms. On load, the screen size is compared with 1280x1024, the form's controls are
' gathered into CtlArray (top-level first, then nested ones), and ResizeThem scales them by those
' ratios. Button1 and Button2 move slider and start Timer1; the next tick clamps slider to 0..4,
' draws the matching slide through showSlide and stops the timer. Each link handler hides
' TabControl1 and opens another form as an MDI child of Form3, passing the link's Name or a file's
' text through that form's TextBox1, plus ComboBox1's minutes for exams and uploads.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub basicsTips()
        ' No pictures are passed, so the ParamArray is empty and showSlide adds only the text box.
        showSlide("1. Basic Tips For Touch Typing " & vbCrLf & "Touch typing is a technique for typing quicker and more accurately with all ten fingers without ever having to look at the keyboard." & vbCrLf & "After completing the typing course  you will know how to:-" & vbCrLf & "1. Type faster with all ten fingers ." & vbCrLf & "2. Type without errors." & vbCrLf & "3. Type without looking at the keyboard." & vbCrLf & "4. Improve your computing habits for better  ergonomics." & vbCrLf & "This mean you will be able to type your documents and emails much faster  with  fewer" & vbCrLf & " errors-- saving you lots of time and  making typing much more enjoyble.")
    End Sub
    ''' <summary>
    ''' Shows one instruction slide in Panel1, with its pictures on the right. Disposes and clears the
    ''' last slide's controls first so that only one lesson's content is on screen at a time.
    ''' </summary>
    Private Sub showSlide(ByVal text As String, ByVal ParamArray pictures() As Image)
        ' The controls are copied into a new list first because disposing a control removes it
        ' from Panel1.Controls, which would change the collection while it is being enumerated.
        For Each old As Control In New ArrayList(Panel1.Controls)
            old.Dispose()
        Next
        Panel1.Controls.Clear()
        Dim slide As New RichTextBox
        slide.Height = 400
        slide.Width = 800
        slide.ReadOnly = True
        slide.Font = New Font("Verdana", 13)
        slide.ForeColor = Color.FromArgb(125, 89, 223)
        slide.Location = New Point(30, 10)
        slide.Text = text
        slide.BorderStyle = BorderStyle.None
        slide.BackColor = Color.FromArgb(218, 252, 166)
        Panel1.Controls.Add(slide)
        ' Each picture goes in a column on the right of the panel. With an empty ParamArray,
        ' pictures.Length is 0 and this loop adds nothing.
        For n As Integer = 0 To pictures.Length - 1
            Dim picture As New PictureBox
            picture.Image = pictures(n)
            picture.SizeMode = PictureBoxSizeMode.Zoom
            picture.Size = New Size(220, 190)
            ' Each picture is 190 high and placed 200 apart, leaving a 10 pixel gap between
            ' pictures. With Panel1 1000 wide, picture 0 sits at (760, 10) and picture 1 at (760,
            ' 210), 20 pixels in from the right edge.
            picture.Location = New Point(Panel1.Width - 240, 10 + n * 200)
            ' The Right anchor keeps that 20 pixel margin if Panel1 is later resized, for example
            ' by the resize call in Timer1_Tick.
            picture.Anchor = AnchorStyles.Top Or AnchorStyles.Right
            Panel1.Controls.Add(picture)
        Next
    End Sub
    Private Sub fingerPosition()
        ' Both images appear in the right column, stacked in the order they are passed.
        showSlide("2. Finger Position" & vbCrLf & "Rest your fingers on the middle row of letters, the home row." & vbCrLf & "Left hand: little finger on A, ring finger on S, middle finger on D, index finger on F." & vbCrLf & "Right hand: index finger on J, middle finger on K, ring finger on L, little finger on ;." & vbCrLf & "Both thumbs rest on the space bar." & vbCrLf & "Feel the small bumps on F and J: they let you find the home row without looking.", My.Resources.fingerposition, My.Resources.fingerposition2)
    End Sub
    Private Sub pressingButtons()
        showSlide("3. Pressing Buttons" & vbCrLf & "Each finger presses only the keys of its own column, above and below its home key." & vbCrLf & "Strike a key lightly with the tip of the finger, then let the finger go back to its home key." & vbCrLf & "Press Shift with the little finger of the other hand: Shift on the right for a capital A, Shift on the left for a capital J." & vbCrLf & "Press the space bar with your thumb." & vbCrLf & "On the typing screens the key to press next is lit, and the finger that presses it is shown.", My.Resources.nextfinger, My.Resources.nextfinger2)
    End Sub
    Private Sub learningTips()
        showSlide("4. Learning Tips" & vbCrLf & "1. Keep your eyes on the text, not on the keyboard." & vbCrLf & "2. Type slowly and correctly first; speed comes with practice." & vbCrLf & "3. Keep a steady rhythm, with the same time between keys." & vbCrLf & "4. Sit up straight, with your feet flat and your wrists level." & vbCrLf & "5. Practise a little every day and take a short break when your hands feel tired.")
    End Sub
    Private Sub readytoStart()
        showSlide("5. Ready To Start" & vbCrLf & "Open the Beginner tab and start with lesson 1, The Home Row Keys." & vbCrLf & "Type the text shown on the screen; the marked character is the one to type next." & vbCrLf & "A wrong key is counted and crossed on the keyboard." & vbCrLf & "Your time, gross speed, net speed and accuracy are shown as you type." & vbCrLf & "When the lessons are done, test your speed in the Test Typing Speed and Exam Mode tabs.")
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The ratios compare the primary screen with a 1280x1024 layout. On a 1600x900 screen,
        ' Xratio is 1.25 and Yratio is 0.87890625. ResizeThem multiplies positions, sizes and font
        ' sizes by them.
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height
        Xratio = intX / 1280
        Yratio = intY / 1024

        Dim objchildcontrol As Control

        ' Only the form's direct children are added here. GetTheChildren skips any control whose
        ' parent is the form, so these are not added twice.
        For Each objchildcontrol In Me.Controls

            CtlArray.Add(objchildcontrol)

        Next

        ' CtlArray must be complete before ResizeThem runs, because ResizeThem scales only what
        ' the list holds.
        Call GetTheChildren()
        Call ResizeThem()
        ' Panel2 and Button5 stay disabled until ComboBox1_SelectedIndexChanged runs, so the exam
        ' and upload paths always have minutes to read from ComboBox1.SelectedItem.
        Panel2.Enabled = False
        Button5.Enabled = False
        ' Owner drawing makes TabControl1_DrawItem paint every caption in its page's ForeColor,
        ' which is why the page colours are set next.
        TabControl1.DrawMode = TabDrawMode.OwnerDrawFixed
        lession5.ForeColor = Color.FromArgb(112, 75, 215)
        Lession4.ForeColor = Color.FromArgb(112, 75, 215)
        Lession3.ForeColor = Color.FromArgb(112, 75, 215)
        Lession2.ForeColor = Color.FromArgb(112, 75, 215)
        lession6.ForeColor = Color.FromArgb(112, 75, 215)
        lession1.ForeColor = Color.FromArgb(112, 75, 215)
        TabPage1.ForeColor = Color.FromArgb(112, 75, 215)
        Me.ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.None
        Timer1.Start()

        ' The form is maximized only after the controls have been scaled by the screen ratios.
        Me.WindowState = FormWindowState.Maximized



    End Sub



    Private Sub GetTheChildren()
        Dim ctls() As Control
        Dim index As Integer

        ' GetAllControls returns every descendant at any depth, so children of panels and tab
        ' pages are included.
        ctls = GetAllControls(Me)

        For index = 0 To ctls.Length - 1

            ' Direct children were already added in Form1_Load. Children of tab pages are added
            ' next, and any other control is added unless it is itself a TabPage, so tab pages are
            ' never scaled.
            If ctls(index).Parent Is Me Then

                'this gets the children of all tabpages
            ElseIf TypeOf ctls(index).Parent Is TabPage Then
                If ctls(index).Name = "" Then
                    CtlArray.Add(ctls(index))
                Else
                    CtlArray.Add(ctls(index))
                End If
            ElseIf Not TypeOf ctls(index) Is TabPage Then
                ' Both branches add the control, so whether it has a name does not change the
                ' result.
                If ctls(index).Name = "" Then

                    CtlArray.Add(ctls(index))
                Else
                    CtlArray.Add(ctls(index))
                End If
            End If
        Next index
    End Sub
    ''' <summary>
    ''' Walks the tree depth first through GetControlsWithChildren. Each control comes before its
    ''' own children, and siblings keep their Controls order.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim alControls As New ArrayList
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, alControls)
        Next
        ' ToArray with the Control type gives a typed array that DirectCast can convert to
        ' Control().
        Return DirectCast(alControls.ToArray(GetType(Control)), Control())
    End Function
    ''' <summary>
    ''' Adds the control itself and then recurses into its children. A control with no children adds
    ''' only itself.
    ''' </summary>
    Public Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)
        al.Add(container)
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, al)
        Next
    End Sub
    ''' <summary>
    ''' Scales the controls in CtlArray by type. Each control's Left and Width are multiplied by
    ''' Xratio, and its Top, Height and font size by Yratio.
    ''' </summary>
    Private Sub ResizeThem()

        Dim count As Integer

        For count = 0 To CtlArray.Count - 1

            ' A MenuStrip, and any Panel that is not a direct child of the form, are left
            ' unchanged here.
            If TypeOf CtlArray(count) Is MenuStrip Then

            ElseIf TypeOf CtlArray(count) Is Panel And (CtlArray(count).parent Is Me) = False Then

            Else

                ' AutoSize and Dock are turned off first, so the new Width and Height are not
                ' overridden by the control's own sizing or by docking.
                If TypeOf CtlArray(count) Is TabControl Then

                    CtlArray(count).autosize = False

                    CtlArray(count).dock = DockStyle.None


                    ' The new font keeps the font's name and scales its size. A 10 point font with
                    ' Yratio 0.87890625 becomes about 8.79 points.
                    CtlArray(count).Font = New Font(CtlArray(count).Font.Name.ToString, CtlArray(count).Font.Size * Yratio)

                    ' Tab controls get 50 extra pixels of width. At Xratio 1.25, a width of 600
                    ' becomes 800.
                    CtlArray(count).width = CtlArray(count).width * Xratio + 50

                    CtlArray(count).left = CtlArray(count).left * Xratio

                    CtlArray(count).height = CtlArray(count).height * Yratio


                    CtlArray(count).top = CtlArray(count).top * Yratio

                End If

                ' A LinkLabel is also a Label: it is scaled in this block only, and the Label
                ' block below leaves it out, so it is not scaled twice.
                If TypeOf CtlArray(count) Is LinkLabel Then

                    ' The same steps as for the tab control, but with 1 extra pixel of width. At
                    ' Xratio 1.25, a width of 80 becomes 101.
                    CtlArray(count).autosize = False

                    CtlArray(count).dock = DockStyle.None


                    CtlArray(count).Font = New Font(CtlArray(count).Font.Name.ToString, CtlArray(count).Font.Size * Yratio)

                    CtlArray(count).width = CtlArray(count).width * Xratio + 1


                    CtlArray(count).left = CtlArray(count).left * Xratio

                    CtlArray(count).height = CtlArray(count).height * Yratio


                    CtlArray(count).top = CtlArray(count).top * Yratio

                End If

                If TypeOf CtlArray(count) Is Button Then

                    CtlArray(count).autosize = False

                    CtlArray(count).dock = DockStyle.None


                    CtlArray(count).Font = New Font(CtlArray(count).Font.Name.ToString, CtlArray(count).Font.Size * Yratio)

                    CtlArray(count).width = CtlArray(count).width * Xratio + 1


                    CtlArray(count).left = CtlArray(count).left * Xratio

                    CtlArray(count).height = CtlArray(count).height * Yratio


                    CtlArray(count).top = CtlArray(count).top * Yratio

                End If

                ' A LinkLabel has already been scaled in its own block above.
                If TypeOf CtlArray(count) Is Label And Not TypeOf CtlArray(count) Is LinkLabel Then

                    CtlArray(count).autosize = False

                    CtlArray(count).dock = DockStyle.None

                    CtlArray(count).Font = New Font(CtlArray(count).Font.Name.ToString, CtlArray(count).Font.Size * Yratio)

                    CtlArray(count).width = CtlArray(count).width * Xratio + 1


                    CtlArray(count).left = CtlArray(count).left * Xratio

                    CtlArray(count).height = CtlArray(count).height * Yratio


                    CtlArray(count).top = CtlArray(count).top * Yratio

                End If

                ' ComboBox1 is scaled here like the labels and buttons.
                If TypeOf CtlArray(count) Is ComboBox Then

                    CtlArray(count).autosize = False

                    CtlArray(count).dock = DockStyle.None

                    CtlArray(count).Font = New Font(CtlArray(count).Font.Name.ToString, CtlArray(count).Font.Size * Yratio)

                    CtlArray(count).width = CtlArray(count).width * Xratio + 1


                    CtlArray(count).left = CtlArray(count).left * Xratio

                    CtlArray(count).height = CtlArray(count).height * Yratio


                    CtlArray(count).top = CtlArray(count).top * Yratio

                End If

            End If

        Next count

    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The slide is not changed here. Timer1's next tick clamps slider and shows the slide for
        ' it.
        slider = slider + 1
        Timer1.Start()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Going below 0 is allowed here, because the next tick sets slider back to 0 and shows the
        ' first slide again.
        slider = slider - 1
        Timer1.Start()
        ' Moves Button2 to the front of its parent's z-order, so it is drawn above any sibling it
        ' overlaps.
        Button2.BringToFront()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Clamping keeps extra clicks from going past the ends. Pressing Next on slide 4 makes
        ' slider 5, which becomes 4 here, and slide 4 is shown again.
        If slider > 4 Then
            slider = 4
        ElseIf slider < 0 Then
            slider = 0
        End If
        ' Every case stops Timer1, so each start from Load or a button shows one slide on the next
        ' tick and then stops.
        Select Case slider
            Case 0
                Label1.Text = "Basic Tips"
                Label1.ForeColor = Color.FromArgb(125, 89, 223)
                basicsTips()
                ' The form is resized after showSlide, so the newly created text box and pictures
                ' are included in this resize.
                ResizeFormClass.SubResize(Me, 75.7, 68.1)
                Timer1.Stop()

            Case 1

                Label1.Text = "Finger Position"
                Label1.ForeColor = Color.FromArgb(125, 89, 223)
                fingerPosition()

                ResizeFormClass.SubResize(Me, 75.7, 68.1)
                Timer1.Stop()

            Case 2
                Label1.Text = "Pressing Buttons"
                Label1.ForeColor = Color.FromArgb(125, 89, 223)

                pressingButtons()
                ResizeFormClass.SubResize(Me, 75.7, 68.1)
                Timer1.Stop()


            Case 3
                Label1.Text = "Learning Tips"
                Label1.ForeColor = Color.FromArgb(125, 89, 223)
                learningTips()
                ResizeFormClass.SubResize(Me, 75.7, 68.1)
                Timer1.Stop()

            Case 4
                Label1.Text = "Ready To Start"
                Label1.ForeColor = Color.FromArgb(125, 89, 223)
                readytoStart()
                ResizeFormClass.SubResize(Me, 75.7, 68.1)
                Timer1.Stop()

        End Select

    End Sub

    ''' <summary>
    ''' Load sets owner drawing, so each tab caption is drawn here in its page's ForeColor.
    ''' </summary>
    Private Sub TabControl1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles TabControl1.DrawItem
        ' e.Index is the position of the tab being painted in TabPages.
        Dim page As TabPage = TabControl1.TabPages(e.Index)
        ' The caption is drawn with the event's font, inside the tab's bounds.
        TextRenderer.DrawText(e.Graphics, page.Text, e.Font, e.Bounds, page.ForeColor)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows these controls on Form3 and selects RadioButton2, then closes this form.
        Form3.Panel1.Show()
        Form3.Button1.Show()
        Form3.Label2.Show()
        Form3.RadioButton2.Show()
        Form3.RadioButton1.Show()
        Form3.Label3.Show()
        Form3.RadioButton2.Checked = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' A lesson link opens Form2 on the lesson its Name names, as Form4's links open form11.
    ''' </summary>
    Private Sub lesson_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
            _1the_home_row_keys.LinkClicked, _2the_top_row_keys.LinkClicked, _
            _3the_bottom_row_key.LinkClicked, _4home_row_and_beyond.LinkClicked, _
            _5venturing_out.LinkClicked, _6easy_home__row_words.LinkClicked, _
            _7easy_top_row_words.LinkClicked, _8easy_bottom_row_words.LinkClicked, _
            _9begineer_wrap_up.LinkClicked, _1alphabet_soup_A_M_.LinkClicked, _
            _2alphabet_soup_N_Z_.LinkClicked, _3learn_to_burst_a_capital_letter.LinkClicked, _
            _4learn_to_burst_capital_word.LinkClicked, _5basic_punctuation.LinkClicked, _
            _6most_common_english_word.LinkClicked, _7numbers_letters_numbers.LinkClicked, _
            _8speed_drills.LinkClicked, _9intermediate_wrap_up.LinkClicked, _
            _1keyboard_quaderents.LinkClicked, _2skil_builder.LinkClicked, _
            _3symbol_and_advance_punctuation.LinkClicked, _4accuracy_drills.LinkClicked, _
            _5advance_wrap_up.LinkClicked
        ' Hiding TabControl1 takes the lesson lists out of view while Form2 is open.
        Me.TabControl1.Hide()
        Form2.MdiParent = Form3
        ' sender is typed Object, so .Name is resolved at run time on the clicked LinkLabel. A
        ' link named _1the_home_row_keys passes that exact text to Form2.
        Form2.TextBox1.Text = sender.Name
        Form2.Show()
    End Sub
    ''' <summary>
    ''' A Test Typing Speed link opens Form7 on the passage its Name names.
    ''' </summary>
    Private Sub story_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
            _1The_Californians_Tale.LinkClicked, _2The_Childs_Story.LinkClicked, _
            _3Babes_in_the_Jungle.LinkClicked, _4The_Devil_in_the_Belfry.LinkClicked, _
            _5Romeo___Juliet_Act_1__Scene_1.LinkClicked, _6.LinkClicked, _7.LinkClicked, _8.LinkClicked, _
            _9.LinkClicked, _10.LinkClicked, _11.LinkClicked, _12.LinkClicked, ch13.LinkClicked, _
            ch14.LinkClicked, ch15.LinkClicked, ch16.LinkClicked, ch17.LinkClicked, ch18.LinkClicked, _
            ch19.LinkClicked, ch20.LinkClicked, ch21.LinkClicked, ch22.LinkClicked, ch23.LinkClicked, _
            ch24.LinkClicked
        Me.TabControl1.Hide()
        Form7.MdiParent = Form3
        ' Form7 gets the link's Name as text, such as _3Babes_in_the_Jungle, or ch13 for the later
        ' links.
        Form7.TextBox1.Text = sender.Name
        Form7.Show()
    End Sub
    ''' <summary>
    ''' Choosing the minutes enables the exam links and shows the upload.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Panel2.Enabled = True
        Button5.Enabled = True
        Button5.Show()
        Label6.Show()
        Label8.Show()
    End Sub
    ''' <summary>
    ''' An exam link is captioned like one Test Typing Speed story: Form10 opens on that story's
    ''' passage for the chosen minutes.
    ''' </summary>
    Private Sub exam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
            LinkLabel1.LinkClicked, LinkLabel2.LinkClicked, LinkLabel3.LinkClicked, LinkLabel4.LinkClicked, _
            LinkLabel5.LinkClicked, LinkLabel6.LinkClicked, LinkLabel7.LinkClicked, LinkLabel8.LinkClicked, _
            LinkLabel9.LinkClicked, LinkLabel10.LinkClicked, LinkLabel11.LinkClicked, _
            LinkLabel12.LinkClicked, LinkLabel13.LinkClicked, LinkLabel14.LinkClicked, _
            LinkLabel15.LinkClicked, LinkLabel16.LinkClicked, LinkLabel17.LinkClicked, _
            LinkLabel18.LinkClicked, LinkLabel19.LinkClicked, LinkLabel20.LinkClicked, _
            LinkLabel21.LinkClicked, LinkLabel22.LinkClicked, LinkLabel23.LinkClicked, _
            LinkLabel24.LinkClicked
        ' Looks for the link on Lession4 whose caption matches the clicked exam link, and hands
        ' its Name to Form10. If no caption matches, nothing opens. If several match, each match
        ' runs the block and the last one's Name stays in TextBox1.
        For Each story As Control In Lession4.Controls
            If TypeOf story Is LinkLabel AndAlso story.Text = sender.Text Then
                Me.TabControl1.Hide()
                Form10.MdiParent = Form3
                Form10.TextBox1.Text = story.Name
                ' SelectedItem is the ComboBox1 entry chosen in ComboBox1_SelectedIndexChanged,
                ' which had to run before the exam links were enabled.
                Form10.timeLimit = Me.ComboBox1.SelectedItem
                Form10.Show()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Upload: a .txt file opens Form8 on its text for the chosen minutes, as Form4's upload opens
    ''' Form9; any other file is refused.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' If the dialog is cancelled, nothing happens and TabControl1 stays visible.
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The extension is lowercased before the check, so notes.TXT is accepted. A file
            ' without an extension gets an empty extension and is refused.
            If System.IO.Path.GetExtension(OpenFileDialog1.FileName).ToLower() = ".txt" Then
                Me.TabControl1.Hide()
                Form8.MdiParent = Form3
                ' The whole file is read into Form8's TextBox1 in one call before the form is
                ' shown.
                Form8.TextBox1.Text = System.IO.File.ReadAllText(OpenFileDialog1.FileName)
                Form8.timeLimit = Me.ComboBox1.SelectedItem
                ' check and timeLimit are set on Form8 before Show, so both are in place when the
                ' form opens.
                Form8.check = True
                Form8.Show()
            Else
                MsgBox("Please upload .txt file", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
End Class
