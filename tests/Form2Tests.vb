''' <summary>Form1's lesson links open Form2, where the lesson is typed key by key.</summary>
Public Class Form2Tests

    Private Shared ReadOnly Lit As Integer = Color.FromArgb(130, 244, 107).ToArgb()
    Private Shared ReadOnly AtRest As Integer = Color.FromArgb(186, 208, 246).ToArgb()

    ''' <summary>Start -> Start Typing -> Beginner -> "1. The Home Row Key", as a user goes.</summary>
    Private Function OpenHomeRowLesson() As ixralin.Form2
        Dim f = Start()
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form1
        menu.TabControl1.SelectedTab = menu.lession1
        ClickLink(menu._1the_home_row_keys)
        Return Program.Form2
    End Function

    <Fact>
    Sub LessonLinkOpensTheLessonMarkedAndLitAndBackReturnsToTheTabs()
        Dim lesson = OpenHomeRowLesson()
        Dim menu = Program.Form1
        Assert.False(menu.TabControl1.Visible)
        Assert.Same(Program.Form3, lesson.MdiParent)
        Assert.True(lesson.Visible)
        Assert.StartsWith("asdf jkl; asdf jkl;", lesson.RichTextBox1.Text)
        Assert.Equal(0, lesson.RichTextBox1.SelectionStart)
        Assert.Equal(1, lesson.RichTextBox1.SelectionLength)
        Assert.Equal(Lit, lesson.Button29.BackColor.ToArgb())
        Assert.NotNull(lesson.PictureBox2.Image)
        ' The screen opens with the keyboard hidden; the button shows and hides it.
        Assert.False(lesson.Panel1.Visible)
        lesson.Button61.PerformClick()
        Assert.True(lesson.Panel1.Visible)
        Assert.True(lesson.PictureBox2.Visible)
        Assert.Equal("Hide Keyboard", lesson.Button61.Text)
        lesson.Button61.PerformClick()
        Assert.False(lesson.Panel1.Visible)
        Assert.Equal("Show Keyboard", lesson.Button61.Text)
        lesson.Button60.PerformClick()
        Pump()
        Assert.True(lesson.IsDisposed)
        Assert.True(menu.TabControl1.Visible)
    End Sub

    <Fact>
    Sub RightKeyMovesOnAndWrongKeyIsCrossedAndCountedInTheReport()
        Dim lesson = OpenHomeRowLesson()
        Dim box = lesson.RichTextBox1
        Assert.True(Press(box, "a"c).Handled)
        Assert.True(lesson.Timer1.Enabled)
        Assert.Equal(1, box.SelectionStart)
        Assert.Equal(AtRest, lesson.Button29.BackColor.ToArgb())
        Assert.Equal(Lit, lesson.Button39.BackColor.ToArgb())
        ' A wrong key keeps the mark and the lit key, and crosses the key pressed.
        Assert.False(Press(box, "x"c).Handled)
        Assert.Equal(1, box.SelectionStart)
        Assert.Equal(Lit, lesson.Button39.BackColor.ToArgb())
        Assert.NotNull(lesson.Button52.Image)
        ' The next right key clears the cross.
        Press(box, "s"c)
        Assert.Null(lesson.Button52.Image)
        Assert.Equal(Lit, lesson.Button31.BackColor.ToArgb())
        ' The report names the character that was missed, against its count in the lesson.
        Dim times = box.Text.Count(Function(ch) ch = "s"c)
        Dim texts = Answering(Sub() lesson.Button62.PerformClick())
        Assert.Equal({"You have typing problem in " & vbCrLf & "s=" & CInt(100 / times) & "% " & vbCrLf}, texts)
        Assert.False(lesson.Timer1.Enabled)
    End Sub

    <Fact>
    Sub TimeAndFiguresChangeEvenInsideTheFirstSecondAndAfterALongPause()
        Dim lesson = OpenHomeRowLesson()
        Dim box = lesson.RichTextBox1
        ' Five right keys before the first tick (no second has passed) give figures, no overflow.
        Type(box, "asdf ")
        Assert.Equal("60", lesson.Label3.Text)
        Assert.Equal("60", lesson.Label5.Text)
        Assert.Equal("100", lesson.Label7.Text)
        Press(box, "q"c)
        Assert.Equal("60", lesson.Label3.Text)
        Assert.Equal("48", lesson.Label5.Text)
        Assert.Equal("80", lesson.Label7.Text)
        For n As Integer = 1 To 200
            Tick(lesson.Timer1)
        Next
        Assert.Equal("03", lesson.Label1.Text)
        Assert.Equal("20", lesson.Label8.Text)
        ' After 200 seconds the gross speed rounds to 0.
        Press(box, "j"c)
        Assert.Equal("0", lesson.Label3.Text)
        Assert.Equal("0", lesson.Label7.Text)
    End Sub

    <Fact>
    Sub FinishingTheLessonStopsTheClockAndCongratulates()
        Dim lesson = OpenHomeRowLesson()
        Dim box = lesson.RichTextBox1
        Type(box, box.Text.Substring(0, box.Text.Length - 1))
        Assert.Empty(Answering(Sub() lesson.Button59.PerformClick()))
        ' A wrong last key is crossed and counted like any other; the lesson goes on.
        Assert.Empty(Answering(Sub() Press(box, "x"c)))
        Assert.NotNull(lesson.Button52.Image)
        Assert.True(lesson.Timer1.Enabled)
        Dim times = box.Text.Count(Function(ch) ch = ";"c)
        Dim texts = Answering(Sub() Press(box, ";"c))
        Assert.Equal({"You have typing problem in " & vbCrLf & ";=" & CInt(100 / times) & "% " & vbCrLf, "Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."}, texts)
        Assert.False(lesson.Timer1.Enabled)
    End Sub
End Class
