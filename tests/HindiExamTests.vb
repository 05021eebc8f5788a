''' <summary>The Hindi exam, Form4's exam links open form11 for the minutes chosen.</summary>
Public Class HindiExamTests

    ''' <summary>
    ''' Kept as the packed ARGB integer so a key counts as lit by its channel values alone; a Color
    ''' built by FromArgb can compare unequal to a named colour of the same shade.
    ''' </summary>
    Private ReadOnly Lit As Integer = Color.FromArgb(130, 244, 107).ToArgb()

    ''' <summary>Start -> Hindi -> Start Typing -> exam tab -> minutes -> "speed test 2".</summary>
    Private Function OpenExam(ByVal minutes As Integer) As ixralin.form11
        Dim f = Start()
        f.RadioButton2.Checked = True
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form4
        menu.TabControl1.SelectedTab = menu.TabPage6
        ' Index minutes - 1 is taken as the item for that many minutes; the time-up test bears
        ' this out for index 0, which runs out after 60 ticks.
        menu.ComboBox1.SelectedIndex = minutes - 1
        ClickLink(menu.LinkLabel23)
        Return Program.form11
    End Function

    Private Function IsLit(ByVal key As Button) As Boolean
        Return key.BackColor.ToArgb() = Lit
    End Function

    <Fact>
    Sub SpeedTest2LinkOpensTheExamOnPassage2ScoresKeysReportsAndGoesBack()
        Dim exam = OpenExam(1)
        Assert.True(exam.Visible)
        Assert.Same(Program.Form3, exam.MdiParent)
        Assert.False(Program.Form4.TabControl1.Visible)
        Assert.StartsWith("fdlku [ksr", exam.RichTextBox1.Text)
        Assert.True(IsLit(exam.Button41))          ' f
        Press(exam.RichTextBox1, "f"c)
        Assert.False(IsLit(exam.Button41))
        Assert.True(IsLit(exam.Button31))          ' d
        Press(exam.RichTextBox1, "x"c)             ' wrong: crossed, and the exam moves on
        Assert.NotNull(exam.Button52.Image)
        Assert.False(IsLit(exam.Button31))
        Assert.True(IsLit(exam.Button33))          ' l
        ' One tick stands for one elapsed second, which the speed figures are divided by.
        Tick(exam.Timer1)
        Assert.Equal("01", exam.Label8.Text)
        Type(exam.RichTextBox1, "lku")
        Assert.Null(exam.Button52.Image)
        ' Five keys in one second, one of them wrong: gross 5 / 5 * 60 = 60, net (5 - 1) / 5 * 60
        ' = 48, accuracy 48 / 60 * 100 = 80.
        Assert.Equal({"60", "48", "80"}, {exam.Label3.Text, exam.Label5.Text, exam.Label7.Text})
        exam.Button60.Focus()
        exam.Button1.PerformClick()                ' the ` key gives the focus back to the typing box
        Assert.True(exam.RichTextBox1.Focused)
        exam.Button61.PerformClick()
        Pump()
        Assert.True(Program.Dialog2.Visible)
        ' The report lists the d missed above even though the exam moved past it.
        Assert.Contains("d & 25", Program.Dialog2.RichTextBox1.Text)
        exam.Button60.PerformClick()
        Pump()
        Assert.False(exam.Visible)
        Assert.True(Program.Form4.TabControl1.Visible)
    End Sub

    <Fact>
    Sub AfterTheChosenMinutesTheClockStopsAndKeysAreNoLongerScored()
        Dim exam = OpenExam(1)
        Press(exam.RichTextBox1, "f"c)
        For n As Integer = 1 To 59
            Tick(exam.Timer1)
        Next
        ' After 59 ticks the minute is not yet up, so the clock still runs.
        Assert.True(exam.Timer1.Enabled)
        Type(exam.RichTextBox1, "dlku")
        ' Five keys over 59 seconds: 5 / 5 / (59 / 60) is about 1.02, shown as 1.
        Assert.Equal("1", exam.Label3.Text)
        Assert.True(IsLit(exam.Button55))          ' space is next
        Tick(exam.Timer1)
        ' The sixtieth tick ends the chosen minute and stops the timer.
        Assert.False(exam.Timer1.Enabled)
        Assert.Equal("01:00", exam.Label1.Text & ":" & exam.Label8.Text)
        ' Keys typed after time-up are not scored: the figures, the clock and the hint all stay
        ' where they were.
        Type(exam.RichTextBox1, " [ksr esa")
        Assert.False(exam.Timer1.Enabled)
        Assert.Equal("1", exam.Label3.Text)
        Assert.True(IsLit(exam.Button55))
        Assert.False(IsLit(exam.Button19))
    End Sub

    <Fact>
    Sub FiguresNeitherOverflowBeforeTheFirstSecondNorAtAGrossSpeedOfZero()
        Dim exam = OpenExam(10)
        ' Five keys with no tick yet means no elapsed time, and the gross speed reads 0 instead of
        ' dividing by it.
        Type(exam.RichTextBox1, "fdlku")
        Assert.Equal("0", exam.Label3.Text)
        For n As Integer = 1 To 150
            Tick(exam.Timer1)
        Next
        ' The sixth key after 150 seconds: 6 / 5 / 2.5 = 0.48 rounds to a gross of 0, and
        ' accuracy, which divides by gross, reads 0 too.
        Press(exam.RichTextBox1, " "c)
        Assert.Equal({"0", "0", "0"}, {exam.Label3.Text, exam.Label5.Text, exam.Label7.Text})
    End Sub

    <Fact>
    Sub BackspaceStepsTheHintBackIsNoErrorAndTheReportKeepsLetterCasesApart()
        Dim exam = OpenExam(1)
        Type(exam.RichTextBox1, "fx")
        ' ChrW(8) is Backspace; it takes back the wrong x and steps the hint back, and is not
        ' counted as a mistake itself.
        Press(exam.RichTextBox1, ChrW(8))
        Assert.True(IsLit(exam.Button31))          ' d again
        Assert.False(IsLit(exam.Button33))
        Type(exam.RichTextBox1, "dlku [k~r esa dke djrk g~")  ' wrong on s and on S
        exam.Button61.PerformClick()
        Pump()
        Dim report = Program.Dialog2.RichTextBox1.Text
        Assert.Contains("d & 25", report)
        ' Lower and upper case of one letter get separate report lines, each with its own
        ' percentage.
        Assert.Contains("s & 33", report)
        Assert.Contains("S & 20", report)
    End Sub

    <Fact>
    Sub WithBackspaceOffAWrongKeyCountsOnceCapitalBTakesTheRightShiftAndTheLastKeyIsScored()
        Dim exam = OpenExam(1)
        ' Button63 toggles backspace; while off, a wrong key can't be taken back.
        exam.Button63.PerformClick()               ' backspace off
        Dim text = exam.RichTextBox1.Text
        Dim b = text.IndexOf("B"c)
        Press(exam.RichTextBox1, "f"c)
        Tick(exam.Timer1)
        ' With backspace off the x stays a single error among five keys, giving the same 60, 48
        ' and 80 as above.
        Type(exam.RichTextBox1, "xlku")            ' one wrong key of five counts once
        Assert.Equal({"60", "48", "80"}, {exam.Label3.Text, exam.Label5.Text, exam.Label7.Text})
        ' Types the passage up to, not including, the first B.
        Type(exam.RichTextBox1, text.Substring(5, b - 5))
        Assert.True(IsLit(exam.Button43))          ' B is a left-hand capital: the right Shift
        Assert.False(IsLit(exam.Button54))
        Press(exam.RichTextBox1, "B"c)
        Assert.False(IsLit(exam.Button43))
        ' Types on to the second-last character, leaving only the final A due.
        Type(exam.RichTextBox1, text.Substring(b + 1, text.Length - b - 2))
        ' The last key ends the exercise even when wrong, and it is still crossed.
        Dim texts = Answering(Sub() Press(exam.RichTextBox1, "x"c))   ' wrong on the last "A"
        Assert.Equal({"Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."}, texts)
        Assert.NotNull(exam.Button52.Image)
        exam.Button63.PerformClick()               ' backspace on: back to the last "A", no message
        ' Backspace after completion steps back to the final A without repeating the completion
        ' message.
        Assert.Empty(Answering(Sub() Press(exam.RichTextBox1, ChrW(8))))
        Assert.True(IsLit(exam.Button29))
        exam.Button61.PerformClick()
        Pump()
        ' The miss on the final A stays in the report after being stepped back over.
        Assert.Contains("A & 50", Program.Dialog2.RichTextBox1.Text)
    End Sub
End Class
