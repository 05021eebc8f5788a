''' <summary>Form4's lesson links open form6; keys, mistakes, the Alt-code hint, the report.</summary>
Public Class HindiLessonTests

    ''' <summary>
    ''' Lit marks the key due next; Rest is the back colour of the keys that are not.
    ''' </summary>
    Private Shared ReadOnly Lit As Color = Color.FromArgb(130, 244, 107)
    Private Shared ReadOnly Rest As Color = Color.FromArgb(186, 208, 246)

    ''' <summary>
    ''' Finds the link by control name anywhere under TabControl1, selects its parent as the tab
    ''' page and clicks it; an unknown name throws on the (0) index.
    ''' </summary>
    Private Function OpenLesson(ByVal link As String) As ixralin.form6
        Dim f = Start()
        f.RadioButton2.Checked = True
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form4
        Dim target = menu.TabControl1.Controls.Find(link, True)(0)
        menu.TabControl1.SelectedTab = target.Parent
        ClickLink(target)
        Return Program.form6
    End Function

    <Fact>
    Sub LessonLinkOpensTheLessonAndRightKeysMoveTheMarkAndHint()
        Dim lesson = OpenLesson("bich_ki_line_k_8_aksher")
        Assert.True(lesson.Visible)
        Assert.Same(Program.Form3, lesson.MdiParent)
        Assert.False(Program.Form4.TabControl1.Visible)
        Assert.StartsWith("asdf jkl;", lesson.RichTextBox1.Text)
        Assert.Equal(Lit, lesson.Button29.BackColor)
        ' Five keys before the first tick: no figures yet, and no OverflowException.
        Type(lesson.RichTextBox1, "asdf ")
        ' Each right key moves the caret one place, so five keys leave it at 5.
        Assert.Equal(5, lesson.RichTextBox1.SelectionStart)
        Assert.Equal(Rest, lesson.Button29.BackColor)
        Assert.Equal(Rest, lesson.Button55.BackColor)
        Assert.Equal(Lit, lesson.Button30.BackColor)
        Assert.Equal("0", lesson.Label3.Text)
        Tick(lesson.Timer1)
        Type(lesson.RichTextBox1, "jkl; ")
        Assert.Equal("01", lesson.Label8.Text)
        ' Ten right keys in one second: gross and net 10 / 5 * 60 = 120, accuracy 120 / 120 * 100
        ' = 100.
        Assert.Equal({"120", "120", "100"}, {lesson.Label3.Text, lesson.Label5.Text, lesson.Label7.Text})
        ' Button59 toggles Panel1: the first click hides it, the second shows it again.
        lesson.Button59.PerformClick()
        Assert.False(lesson.Panel1.Visible)
        lesson.Button59.PerformClick()
        Assert.True(lesson.Panel1.Visible)
        ' Button60 closes the lesson and brings back the menu's tabs.
        lesson.Button60.PerformClick()
        Pump()
        Assert.False(lesson.Visible)
        Assert.True(Program.Form4.TabControl1.Visible)
    End Sub

    <Fact>
    Sub WrongKeyIsCrossedMarkedAndCountedAndASlowSpeedDoesNotOverflow()
        Dim lesson = OpenLesson("bich_ki_line_k_8_aksher")
        ' A wrong key still advances: the caret goes to 1 and the hint passes from a to s, with
        ' the crossed image on Button52.
        Press(lesson.RichTextBox1, "x"c)
        Assert.NotNull(lesson.Button52.Image)
        Assert.Equal(1, lesson.RichTextBox1.SelectionStart)
        Assert.Equal(Rest, lesson.Button29.BackColor)
        Assert.Equal(Lit, lesson.Button39.BackColor)
        Tick(lesson.Timer1)
        ' The right key clears the cross.
        Press(lesson.RichTextBox1, "s"c)
        Assert.Null(lesson.Button52.Image)
        Type(lesson.RichTextBox1, "df ")
        ' Five keys in one second, one wrong: gross 60, net (5 - 1) / 5 * 60 = 48, accuracy 80.
        Assert.Equal({"60", "48", "80"}, {lesson.Label3.Text, lesson.Label5.Text, lesson.Label7.Text})
        ' A gross speed that rounds to 0 gives accuracy 0 instead of an OverflowException.
        For n As Integer = 1 To 700
            Tick(lesson.Timer1)
        Next
        ' The sixth key after 701 seconds: 6 / 5 / (701 / 60) is about 0.1, which rounds to 0.
        Press(lesson.RichTextBox1, "j"c)
        Assert.Equal({"0", "0", "0"}, {lesson.Label3.Text, lesson.Label5.Text, lesson.Label7.Text})
        ' The ` key takes the focus when clicked and gives it back to the typing box.
        lesson.Button1.Select()
        lesson.Button1.PerformClick()
        Assert.Same(lesson.RichTextBox1, lesson.ActiveControl)
    End Sub

    <Fact>
    Sub CapitalGLightsTheRightShiftAndTheLastKeyIsScoredOnceWithBackspaceOff()
        Dim lesson = OpenLesson("bshift")
        Dim text = lesson.RichTextBox1.Text
        Dim g = text.IndexOf("G"c)
        ' Button63 turns backspace off, and its caption changes to offer turning it on again.
        lesson.Button63.PerformClick()
        Assert.Equal("Enable backspace", lesson.Button63.Text)
        Type(lesson.RichTextBox1, text.Substring(0, g))
        ' G is a left-hand key: the right Shift is lit, and put back once G is typed.
        Assert.Equal({Lit, Lit, Rest}, {lesson.Button37.BackColor, lesson.Button43.BackColor, lesson.Button54.BackColor})
        Press(lesson.RichTextBox1, "G"c)
        Assert.Equal({Rest, Lit}, {lesson.Button43.BackColor, lesson.Button54.BackColor})
        Tick(lesson.Timer1)
        ' Types up to the second-last character, so only the final key is left.
        Type(lesson.RichTextBox1, text.Substring(g + 1, text.Length - g - 2))
        ' A wrong last key is crossed and counted once (one tick: net = (keys - 1) / 5 * 60).
        Assert.Equal({"Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."},
                     Answering(Sub() Press(lesson.RichTextBox1, "x"c)))
        Assert.NotNull(lesson.Button52.Image)
        ' For example, a text of 41 characters gives (41 - 1) * 12 = 480.
        Assert.Equal(((text.Length - 1) * 12).ToString, lesson.Label5.Text)
    End Sub

    <Fact>
    Sub AltCodeCharacterShowsItsHintOnTheAltKey()
        Dim lesson = OpenLesson("v4")
        Dim text = lesson.RichTextBox1.Text
        Dim at = text.IndexOf("Å"c)
        ' Types all but the character just before Å, so the hint is not yet on it.
        Type(lesson.RichTextBox1, text.Substring(0, at - 1))
        Assert.Equal("", lesson.Label17.Text)
        ' Once the character before Å is typed, Å is due: its Alt code is shown and the Alt key is
        ' lit.
        Press(lesson.RichTextBox1, text(at - 1))
        Assert.Equal("To type this character press Alt + 0197", lesson.Label17.Text)
        Assert.Equal(Lit, lesson.Button58.BackColor)
        ' Typing Å clears the hint and puts the Alt key back.
        Press(lesson.RichTextBox1, "Å"c)
        Assert.Equal("", lesson.Label17.Text)
        Assert.Equal(Rest, lesson.Button58.BackColor)
    End Sub

    <Fact>
    Sub ReportListsEachMistypedCharacterOnceByCaseInDialog2()
        Dim lesson = OpenLesson("bshift")
        Dim text = lesson.RichTextBox1.Text
        ' The test counts on the first K coming before the first k.
        Dim upperK = text.IndexOf("K"c), lowerK = text.IndexOf("k"c)
        Type(lesson.RichTextBox1, text.Substring(0, upperK))
        ' Wrong, backspace, right: the backspace itself is no mistake.
        Type(lesson.RichTextBox1, "x" & ChrW(8) & "K")
        ' Types from after that K up to the first k, which is then due.
        Type(lesson.RichTextBox1, text.Substring(upperK + 1, lowerK - upperK - 1))
        ' j where k is due is the second mistake.
        Press(lesson.RichTextBox1, "j"c)
        lesson.Button61.PerformClick()
        Pump()
        Dim report = Program.Dialog2
        Assert.True(report.Visible)
        ' Splits on either line ending and drops blanks, so only the report's own lines are
        ' compared.
        Dim lines = report.RichTextBox1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' One miss as a percentage of that character's count in the text, rounded by CInt: a
        ' letter found three times gives 33.
        Dim share = Function(ch As Char) CInt((1 / text.Count(Function(x) x = ch)) * 100).ToString
        ' The first line is skipped; then one line for K and one for k in that order, though K was
        ' mistyped, taken back and retyped.
        Assert.Equal({"K & " & share("K"c) & " izfr'kr", "k & " & share("k"c) & " izfr'kr"}, lines.Skip(1).ToArray())
        report.OK_Button.PerformClick()
        Pump()
        Assert.False(report.Visible)
    End Sub
End Class
