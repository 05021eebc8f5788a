''' <summary>Form1's Test Typing Speed links open Form7, where a passage is typed against the clock.</summary>
Public Class Form7Tests

    Private Shared ReadOnly Lit As Integer = Color.FromArgb(130, 244, 107).ToArgb()
    Private Shared ReadOnly AtRest As Integer = Color.FromArgb(186, 208, 246).ToArgb()

    ''' <summary>Start -> Start Typing -> Test Typing Speed -> "1. The two hospital patients".</summary>
    Private Function OpenFirstStory() As ixralin.Form7
        Dim f = Start()
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form1
        menu.TabControl1.SelectedTab = menu.Lession4
        ClickLink(menu._1The_Californians_Tale)
        Return Program.Form7
    End Function

    <Fact>
    Sub StoryLinkOpensThePassageWithItsFirstKeyLitAndBackReturnsToTheTabs()
        Dim story = OpenFirstStory()
        Dim menu = Program.Form1
        Assert.False(menu.TabControl1.Visible)
        Assert.Same(Program.Form3, story.MdiParent)
        Assert.True(story.Visible)
        Assert.StartsWith("Two patients shared a small hospital room.", story.RichTextBox1.Text)
        ' "T" is lit on its key and on Shift, with the left index finger shown.
        Assert.Equal(Lit, story.Button26.BackColor.ToArgb())
        Assert.Equal(Lit, story.Button43.BackColor.ToArgb())
        Assert.NotNull(story.PictureBox1.Image)
        Assert.Equal("00", story.Label1.Text)
        Assert.Equal("Disable backspace", story.Button61.Text)
        story.Button60.PerformClick()
        Pump()
        Assert.True(story.IsDisposed)
        Assert.True(menu.TabControl1.Visible)
    End Sub

    <Fact>
    Sub RightKeyMovesMarkAndHintWrongKeyIsCrossedAndCountedFromTheFirstSecond()
        Dim story = OpenFirstStory()
        Dim box = story.RichTextBox1
        Assert.True(Press(box, "T"c).Handled)
        Assert.True(story.Timer1.Enabled)
        Assert.Equal(1, box.SelectionStart)
        Assert.Equal(AtRest, story.Button26.BackColor.ToArgb())
        Assert.Equal(AtRest, story.Button43.BackColor.ToArgb())
        Assert.Equal(Lit, story.Button24.BackColor.ToArgb())
        ' A wrong key for "w" crosses the key pressed and moves on to "o".
        Press(box, "x"c)
        Assert.NotNull(story.Button52.Image)
        Assert.Equal(2, box.SelectionStart)
        Assert.Equal(AtRest, story.Button24.BackColor.ToArgb())
        Assert.Equal(Lit, story.Button22.BackColor.ToArgb())
        ' The next right key clears the cross.
        Press(box, "o"c)
        Assert.Null(story.Button52.Image)
        Assert.Equal(Lit, story.Button55.BackColor.ToArgb())
        ' Five keys before the first tick give figures, no overflow: one of five was wrong.
        Type(box, " p")
        Assert.Equal("60", story.Label3.Text)
        Assert.Equal("48", story.Label5.Text)
        Assert.Equal("80", story.Label7.Text)
    End Sub

    <Fact>
    Sub BackspaceStepsBackWhenOnAndIsIgnoredWhenOff()
        Dim story = OpenFirstStory()
        Dim box = story.RichTextBox1
        Assert.Equal({"You did not type any character"}, Answering(Sub() Press(box, ChrW(8))))
        Type(box, "Tx")
        Press(box, ChrW(8))
        Assert.Equal(1, box.SelectionStart)
        ' The mistake stays counted: five keys kept, one wrong.
        Type(box, "wo p")
        Assert.Equal(5, box.SelectionStart)
        Assert.Equal("48", story.Label5.Text)
        story.Button61.PerformClick()
        Assert.Equal("Enable backspace", story.Button61.Text)
        Press(box, ChrW(8))
        Assert.Equal(5, box.SelectionStart)
        ' With backspace off a wrong key counts once, too: six keys, two wrong.
        Press(box, "z"c)
        Assert.Equal("72", story.Label3.Text)
        Assert.Equal("48", story.Label5.Text)
        Assert.Equal("67", story.Label7.Text)
        story.Button61.PerformClick()
        Assert.Equal("Disable backspace", story.Button61.Text)
    End Sub

    <Fact>
    Sub TimeCountsUpFiguresHoldAfterALongPauseAndTheLastKeyStopsTheClock()
        Dim story = OpenFirstStory()
        Dim box = story.RichTextBox1
        For n As Integer = 1 To 200
            Tick(story.Timer1)
        Next
        Assert.Equal("03", story.Label1.Text)
        Assert.Equal("20", story.Label8.Text)
        ' After 200 seconds the gross speed rounds to 0.
        Type(box, "Two p")
        Assert.Equal("0", story.Label3.Text)
        Assert.Equal("0", story.Label7.Text)
        Dim text = box.Text
        Type(box, text.Substring(5, text.Length - 6))
        Dim done = "Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."
        ' A wrong last key is crossed like any other before the passage is done.
        Assert.Equal({done}, Answering(Sub() Press(box, "x"c)))
        Assert.NotNull(story.Button52.Image)
        ' Stepped back, the right last key finishes it.
        Press(box, ChrW(8))
        Dim texts = Answering(Sub() Press(box, text.Last()))
        Assert.Equal({done}, texts)
        Assert.False(story.Timer1.Enabled)
    End Sub
End Class
