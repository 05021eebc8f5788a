''' <summary>The English exam, Form10 on a stored passage and Form8 on an uploaded .txt.</summary>
Public Class EnglishExamTests
    Private Shared ReadOnly Lit As Color = Color.FromArgb(130, 244, 107)
    Private Shared ReadOnly Rest As Color = Color.FromArgb(186, 208, 246)
    Private Const Done As String = "Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."

    ''' <summary>Start -> Start Typing -> Exam Mode; with minutes given, chooses them.</summary>
    Private Function ExamMode(ByVal minutes As Integer) As ixralin.Form1
        Dim f = Start()
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form1
        menu.TabControl1.SelectedTab = menu.TabPage1
        Pump()
        If minutes > 0 Then menu.ComboBox1.SelectedIndex = minutes - 1
        Return menu
    End Function

    ''' <summary>Answers the file dialog the action opens with the path; returns the message boxes' texts.</summary>
    Private Function Uploading(ByVal dialog As FileDialog, ByVal path As String, ByVal action As Action) As List(Of String)
        Return Answering(Sub() Choosing(dialog, path, action))
    End Function

    Private Function TempFile(ByVal name As String, ByVal text As String) As String
        Dim folder = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "english-exam-" & Guid.NewGuid().ToString("N"))
        System.IO.Directory.CreateDirectory(folder)
        Dim path = System.IO.Path.Combine(folder, name)
        System.IO.File.WriteAllText(path, text)
        Return path
    End Function

    <Fact>
    Sub ExamLinkOpensForm10OnItsPassageAndTheHintFollowsTheKeys()
        Dim menu = ExamMode(0)
        Assert.False(menu.Panel2.Enabled)
        Assert.False(menu.Button5.Enabled)
        menu.ComboBox1.SelectedIndex = 0
        Assert.True(menu.Panel2.Enabled)
        Assert.True(menu.Button5.Enabled And menu.Button5.Visible)

        ClickLink(menu.LinkLabel23)
        Dim exam = Program.Form10
        Assert.True(exam.Visible)
        Assert.Same(Program.Form3, exam.MdiParent)
        Assert.False(menu.TabControl1.Visible)
        Assert.Equal(ixralin.My.Resources._2The_Childs_Story, exam.RichTextBox1.Text)
        Assert.Equal("Disable backspace", exam.Button61.Text)
        ' Laid out for the screen (ResizeThem), not scaled again by the font: the seconds are on it.
        Assert.True(exam.Label8.Right <= Screen.PrimaryScreen.Bounds.Width)

        ' "Long ago": L right, x for o wrong (crossed, the position moves on), then n g right.
        Type(exam.RichTextBox1, "L")
        Assert.Equal(Lit, exam.Button22.BackColor)
        Assert.Equal(Rest, exam.Button33.BackColor)
        Type(exam.RichTextBox1, "x")
        Assert.NotNull(exam.Button52.Image)
        Assert.Equal(Lit, exam.Button48.BackColor)
        Assert.Equal(Rest, exam.Button22.BackColor)
        ' Five keys inside the first second: the speeds wait for a tick instead of overflowing.
        Type(exam.RichTextBox1, "ng ")
        Assert.Null(exam.Button52.Image)
        Assert.Equal(Lit, exam.Button29.BackColor)
        Assert.Equal("0", exam.Label3.Text)
        Tick(exam.Timer1)
        Type(exam.RichTextBox1, "a")
        Assert.NotEqual("0", exam.Label3.Text)

        exam.Button61.PerformClick()
        Assert.Equal("Enable backspace", exam.Button61.Text)
        ' z for g is one mistake, as with backspace on: 7 keys with 2 mistakes in one second give
        ' (7 - 2) / 5 * 60 = 60.
        Type(exam.RichTextBox1, "z")
        Assert.Equal("60", exam.Label5.Text)
        ' The rest of the passage, then x for its last character: that key is scored (crossed) like
        ' any other, and then the exercise ends.
        Dim passage = exam.RichTextBox1.Text
        Type(exam.RichTextBox1, passage.Substring(7, passage.Length - 8))
        Assert.Null(exam.Button52.Image)
        Dim texts = Answering(Sub() Type(exam.RichTextBox1, "x"))
        Assert.Equal({Done}, texts)
        Assert.NotNull(exam.Button52.Image)
        Assert.Equal(Rest, exam.Button45.BackColor)
        Assert.Equal(passage, exam.RichTextBox1.Text)
        exam.Button60.PerformClick()
        Pump()
        Assert.False(exam.Visible)
        Assert.True(menu.TabControl1.Visible)
    End Sub

    <Fact>
    Sub Form10CountsTheTimeAndStopsScoringAtTheLimit()
        Dim menu = ExamMode(10)
        ClickLink(menu.LinkLabel23)
        Dim exam = Program.Form10
        Type(exam.RichTextBox1, "Long")
        Assert.True(exam.Timer1.Enabled)
        For n As Integer = 1 To 599
            Tick(exam.Timer1)
        Next
        Assert.Equal("09", exam.Label1.Text)
        Assert.Equal("59", exam.Label8.Text)
        ' Five keys in almost ten minutes: a gross speed of 0, and an accuracy of 0, not an overflow.
        Type(exam.RichTextBox1, " ")
        Assert.Equal("0", exam.Label3.Text)
        Assert.Equal("0", exam.Label7.Text)
        Tick(exam.Timer1)
        Assert.Equal("10", exam.Label1.Text)
        Assert.Equal("00", exam.Label8.Text)
        Assert.False(exam.Timer1.Enabled)
        ' After the limit the key is not scored: the hint stays on the a of "ago".
        Assert.False(Press(exam.RichTextBox1, "a"c).Handled)
        Assert.Equal(Lit, exam.Button29.BackColor)
        Assert.Equal(Rest, exam.Button37.BackColor)
    End Sub

    <Fact>
    Sub UploadedTxtOpensForm8WhichCountsDownToTimeUpAndTheReport()
        Dim menu = ExamMode(1)
        Dim path = TempFile("mine.txt", "abc def ghi jkl")
        Dim texts = Uploading(menu.OpenFileDialog1, path, Sub() menu.Button5.PerformClick())
        Assert.Empty(texts)
        Dim exam = Program.Form8
        Assert.True(exam.Visible)
        Assert.Same(Program.Form3, exam.MdiParent)
        Assert.Equal("abc def ghi jkl", exam.RichTextBox1.Text)
        Assert.Equal("0", exam.Label1.Text)
        Assert.Equal("60", exam.Label8.Text)
        Assert.Equal(Lit, exam.Button29.BackColor)
        Assert.Same(exam.RichTextBox2, exam.ActiveControl)
        Assert.True(exam.Label8.Right <= Screen.PrimaryScreen.Bounds.Width)

        ' a b right, x for c wrong, a backspace (no mistake of its own), then c space d right:
        ' five keys kept before the first tick.
        Type(exam.RichTextBox2, "abx" & vbBack & "c d")
        Assert.Equal("abc d", exam.RichTextBox2.Text)
        Assert.Null(exam.Button52.Image)
        Assert.Equal(Lit, exam.Button28.BackColor)
        Assert.Equal(Rest, exam.Button29.BackColor)
        Assert.Equal("0", exam.Label3.Text)

        ' Backspace off: y for e is one mistake, as with backspace on. 14 keys with 2 mistakes in
        ' one second: (14 - 2 * 5) / 5 * 60 = 48.
        exam.Button61.PerformClick()
        Assert.Equal("Enable backspace", exam.Button61.Text)
        Tick(exam.Timer1)
        Type(exam.RichTextBox2, "yf ghi jk")
        Assert.Equal("48", exam.Label5.Text)

        For n As Integer = 1 To 58
            Tick(exam.Timer1)
        Next
        Assert.Equal("0", exam.Label1.Text)
        Assert.Equal("1", exam.Label8.Text)
        texts = Answering(Sub() Tick(exam.Timer1))
        Assert.Equal("Time up...!", texts(0))
        Assert.Contains("characters:- ce", texts(1))
        Assert.Contains("c=100%", texts(2))
        Assert.Contains("e=100%", texts(2))
        Assert.False(exam.RichTextBox2.Enabled)
        Assert.Equal("00", exam.Label1.Text)
    End Sub

    <Fact>
    Sub Form8ScoresTheLastKeyThenEnds()
        Dim menu = ExamMode(3)
        Uploading(menu.OpenFileDialog1, TempFile("short.txt", "abcdef"), Sub() menu.Button5.PerformClick())
        Dim exam = Program.Form8
        ' Five keys in two and a half minutes: a gross speed of 0 and an accuracy of 0, not an overflow.
        Type(exam.RichTextBox2, "abcd")
        For n As Integer = 1 To 150
            Tick(exam.Timer1)
        Next
        Type(exam.RichTextBox2, "e")
        Assert.Equal("0", exam.Label3.Text)
        Assert.Equal("0", exam.Label7.Text)
        ' The last key is compared and taken like any other, then the exercise ends.
        Dim texts = Answering(Sub() Type(exam.RichTextBox2, "f"))
        Assert.Equal({Done}, texts)
        Assert.Equal("abcdef", exam.RichTextBox2.Text)
        Assert.Equal(Rest, exam.Button41.BackColor)
    End Sub

    <Fact>
    Sub UploadRefusesAFileThatIsNotTxt()
        Dim menu = ExamMode(1)
        Dim path = TempFile("picture.png", "not a text")
        Dim texts = Uploading(menu.OpenFileDialog1, path, Sub() menu.Button5.PerformClick())
        Assert.Equal({"Please upload .txt file"}, texts)
        Assert.Empty(Program.Form3.MdiChildren.OfType(Of ixralin.Form8)())
        Assert.True(menu.TabControl1.Visible)
    End Sub
End Class
