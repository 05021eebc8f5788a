''' <summary>The Hindi exam on one's own .txt, Form4's upload opening Form9.</summary>
Public Class HindiUploadTests
    ''' <summary>
    ''' The passage holds two k's, so one miss on k is reported as 50%.
    ''' </summary>
    Private Const Passage As String = "jke us ,d fdrkc i<+h"
    Private Shared ReadOnly Rest As Color = Color.FromArgb(186, 208, 246)
    Private Shared ReadOnly Lit As Color = Color.FromArgb(130, 244, 107)

    ''' <summary>Hindi, exam tab, 1 minute, then Upload answered with a file holding text.</summary>
    Private Function Upload(ByVal extension As String) As List(Of String)
        Dim f = Start()
        f.RadioButton2.Checked = True
        f.Button1.PerformClick()
        Pump()
        Dim menu = Program.Form4
        menu.TabControl1.SelectedTab = menu.TabPage6
        menu.ComboBox1.SelectedIndex = 0
        Assert.True(menu.Button6.Visible)
        ' A new folder under the temp path, named by a fresh GUID, holds only this call's file.
        Dim path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "upload" & extension)
        IO.File.WriteAllText(path, Passage)
        ' Collects the texts of the message boxes raised while Button6 opens the file dialog,
        ' which is answered with the new file.
        Return Answering(Sub() Choosing(menu.OpenFileDialog1, path, Sub() menu.Button6.PerformClick()))
    End Function

    ''' <summary>
    ''' Fills Form9's text box and fields directly and shows it, skipping the file dialog.
    ''' </summary>
    Private Function Exam(ByVal minutes As Integer, Optional ByVal text As String = Passage) As ixralin.Form9
        Start()
        Dim t = Program.Form9
        t.TextBox1.Text = text
        t.check = True
        t.timeLimit = minutes
        t.Show()
        Pump()
        Return t
    End Function

    <Fact>
    Sub UploadShowsTheTextOnceThenForm9IsScoredAndCountsDownToTimeUpAndTheReport()
        Assert.Equal({Passage}, Upload(".txt"))
        Dim t = Program.Form9
        Assert.True(t.Visible)
        Assert.Same(Program.Form3, t.MdiParent)
        Assert.False(Program.Form4.TabControl1.Visible)
        Assert.Equal(Passage, t.RichTextBox1.Text)
        ' Before the first key the clock reads 0 minutes and 60 seconds and is stopped.
        Assert.Equal({"0", "60"}, {t.Label1.Text, t.Label8.Text})
        Assert.False(t.Timer1.Enabled)
        Assert.True(t.RichTextBox2.Focused)
        ' The first key starts the clock; the wrong x is not added to the typed text.
        Type(t.RichTextBox2, "jx")
        Assert.True(t.Timer1.Enabled)
        Assert.Equal("j", t.RichTextBox2.Text)
        Dim texts = Answering(Sub()
                                  For n As Integer = 1 To 60
                                      Tick(t.Timer1)
                                  Next
                              End Sub)
        ' Time-up raises three boxes: the notice, the characters missed, and each one's share,
        ' where one miss of two k's gives 50%.
        Assert.Equal({"Time up...!", "You have problem in typing with these characters:- k",
                      "You have typing problem in " & vbNewLine & "k=50% " & vbNewLine}, texts)
        ' The countdown ends at 00:00 with the clock stopped and the typing box disabled.
        Assert.Equal({"00", "00"}, {t.Label1.Text, t.Label8.Text})
        Assert.False(t.Timer1.Enabled)
        Assert.False(t.RichTextBox2.Enabled)
        t.Button60.PerformClick()
        Pump()
        Assert.True(Program.Form4.TabControl1.Visible)
    End Sub

    <Fact>
    Sub AFileThatIsNotTxtIsRefused()
        ' A file not ending in .txt gets one refusal message, and the menu's tabs stay visible.
        Assert.Equal({"Please upload .txt file"}, Upload(".doc"))
        Assert.True(Program.Form4.TabControl1.Visible)
    End Sub

    <Fact>
    Sub RightKeyMovesTheHintWrongKeyIsCrossedAndBackspaceTakesItBack()
        Dim t = Exam(1)
        Assert.Equal(Lit, t.Button30.BackColor)
        ' Press returns the event args so Handled can be checked: true for a right key.
        Dim e = Press(t.RichTextBox2, "j"c)
        Assert.True(e.Handled)
        Assert.Equal("j", t.RichTextBox2.Text)
        Assert.Equal({Rest, Lit}, {t.Button30.BackColor, t.Button40.BackColor})
        ' x where k is due: crossed on X, and the hint goes on to e.
        Assert.False(Press(t.RichTextBox2, "x"c).Handled)
        Assert.NotNull(t.Button52.Image)
        Assert.Equal({Rest, Lit}, {t.Button40.BackColor, t.Button28.BackColor})
        ' Backspace (on) takes the x back: k is due again.
        Assert.True(Press(t.RichTextBox2, ChrW(8)).Handled)
        Assert.Equal({Lit, Rest}, {t.Button40.BackColor, t.Button28.BackColor})
        Press(t.RichTextBox2, "k"c)
        Assert.Equal("jk", t.RichTextBox2.Text)
        Assert.Null(t.Button52.Image)
        ' A click on a key gives the focus back to the typing box.
        t.RichTextBox1.Focus()
        t.Button14.PerformClick()
        Assert.True(t.RichTextBox2.Focused)
        ' Backspace off: the key changes nothing.
        t.Button61.PerformClick()
        Assert.Equal("Enable backspace", t.Button61.Text)
        ' Backspace stays handled while off, so it neither deletes the k nor moves the hint, and e
        ' is next.
        Assert.True(Press(t.RichTextBox2, ChrW(8)).Handled)
        Press(t.RichTextBox2, "e"c)
        Assert.Equal("jke", t.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub PercentAndCapitalGLightTheRightShiftAndTheLastKeyIsScoredOnceWithBackspaceOff()
        ' % and G are left-hand keys: the right Shift is lit for them, and put back once typed.
        Dim t = Exam(1, "%5")
        Assert.Equal({Lit, Lit, Rest}, {t.Button10.BackColor, t.Button43.BackColor, t.Button54.BackColor})
        ' Exam goes through Start, which disposes the forms, so this is a fresh Form9 on the new
        ' text.
        t = Exam(1, "Gk " & Passage)
        Assert.Equal({Lit, Lit, Rest}, {t.Button37.BackColor, t.Button43.BackColor, t.Button54.BackColor})
        Press(t.RichTextBox2, "G"c)
        ' After G the hint moves on to k.
        Assert.Equal({Rest, Lit}, {t.Button43.BackColor, t.Button40.BackColor})
        t.Button61.PerformClick()
        Tick(t.Timer1)
        ' Together with G this types 22 keys, leaving only the passage's final h due.
        Type(t.RichTextBox2, "k " & Passage.Substring(0, Passage.Length - 1))
        ' A wrong last key is crossed and counted once (one tick: net = (23 - 5) / 5 * 60).
        Assert.Equal({"Congrates!! You had comleted the exercise. Go back and Practice Next Excercise."},
                     Answering(Sub() Press(t.RichTextBox2, "x"c)))
        Assert.NotNull(t.Button52.Image)
        Assert.Equal("216", t.Label5.Text)
    End Sub

    <Fact>
    Sub SpeedsBeforeTheFirstTickOrAtAGrossOfZeroDoNotOverflow()
        Dim t = Exam(5)
        ' Six keys with no tick: gross 0 rather than a division by zero.
        Type(t.RichTextBox2, "jke us")
        Assert.Equal("0", t.Label3.Text)
        For n As Integer = 1 To 200
            Tick(t.Timer1)
        Next
        ' The seventh key after 200 seconds: 7 / 5 / (200 / 60) = 0.42, rounding to a gross of 0.
        Type(t.RichTextBox2, ",")
        Assert.Equal({"0", "0", "0"}, {t.Label3.Text, t.Label5.Text, t.Label7.Text})
    End Sub
End Class
