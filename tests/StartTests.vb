<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The start screen, both menus, the slides, switching, help.</summary>
Public Class StartTests

    ''' <summary>
    ''' Sets both radio buttons, so the chosen language doesn't rest on the screen's default.
    ''' </summary>
    Private Function StartTyping(ByVal hindi As Boolean) As ixralin.Form3
        Dim f = Start()
        f.RadioButton2.Checked = hindi
        f.RadioButton1.Checked = Not hindi
        f.Button1.PerformClick()
        Pump()
        Return f
    End Function

    <Fact>
    Sub StartScreenShowsTheWelcomePanelAndHostsTheMenus()
        Dim f = Start()
        ' Form3 hosts the menus and exercise forms as MDI children.
        Assert.True(f.IsMdiContainer)
        Assert.True(f.Panel1.Visible)
        ' English is chosen by default.
        Assert.True(f.RadioButton1.Checked)
        Assert.Equal("Start Typing", f.Button1.Text)
    End Sub

    <Fact>
    Sub StartTypingOpensTheEnglishMenuWithItsTabCaptionsDrawn()
        Dim f = StartTyping(False)
        Dim menu = Program.Form1
        Assert.Same(f, menu.MdiParent)
        Assert.True(menu.Visible)
        Assert.False(f.Panel1.Visible)
        Assert.Equal(TabDrawMode.OwnerDrawFixed, menu.TabControl1.DrawMode)
        ' A link is scaled from its designed size once, like any label: at 1280 x 1024 it only
        ' gains the one pixel of width.
        Using designed As New ixralin.Form1()
            Dim link = designed._1the_home_row_keys
            ' For example, on a 1920-wide screen a 100-pixel link becomes CInt(100 * 1.5) + 1 =
            ' 151.
            Assert.Equal(CInt(link.Width * CSng(Screen.PrimaryScreen.Bounds.Width / 1280) + 1), menu._1the_home_row_keys.Width)
            ' The font grows by the height ratio alone, with nothing added.
            Assert.Equal(link.Font.Size * CSng(Screen.PrimaryScreen.Bounds.Height / 1024), menu._1the_home_row_keys.Font.Size)
        End Using
        ' The caption of a tab is drawn in its page's colour.
        Using picture As New Bitmap(200, 40), g = Graphics.FromImage(picture)
            g.Clear(Color.White)
            Dim e As New DrawItemEventArgs(g, menu.TabControl1.Font, New Rectangle(0, 0, 200, 40), 0, DrawItemState.None)
            ' OnDrawItem is protected, so it is called by reflection to draw tab 0 onto the
            ' bitmap.
            menu.TabControl1.GetType().GetMethod("OnDrawItem", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(menu.TabControl1, {e})
            Dim ink = menu.TabControl1.TabPages(0).ForeColor
            Dim inked As Boolean = False
            For x As Integer = 0 To 199
                For y As Integer = 0 To 39
                    Dim p = picture.GetPixel(x, y)
                    ' A pixel within a summed channel difference of 40 counts as ink, which allows
                    ' for smoothed edges; one such pixel is enough.
                    If Math.Abs(p.R - ink.R) + Math.Abs(p.G - ink.G) + Math.Abs(p.B - ink.B) < 40 Then inked = True
                Next
            Next
            Assert.True(inked)
        End Using
    End Sub

    <Fact>
    Sub StartTypingWithHindiChosenOpensTheHindiMenu()
        Dim f = StartTyping(True)
        Assert.Same(f, Program.Form4.MdiParent)
        Assert.True(Program.Form4.Visible)
    End Sub

    <Fact>
    Sub InstructionSlidesStepForwardAndBackClampedAtBothEnds()
        StartTyping(False)
        Dim menu = Program.Form1
        ' The first tick shows the first slide.
        Tick(menu.Timer1)
        Assert.Equal("Basic Tips", menu.Label1.Text)
        Dim seen As New List(Of String)
        ' Five forward clicks over four remaining slides: the last click stays on the fifth, whose
        ' text starts with "5. ".
        For n As Integer = 1 To 5
            menu.Button2.PerformClick()
            Tick(menu.Timer1)
            seen.Add(menu.Label1.Text)
            Assert.True(menu.Panel1.Controls.OfType(Of RichTextBox).Single().Text.StartsWith((Math.Min(n, 4) + 1) & ". "))
        Next
        Assert.Equal({"Finger Position", "Pressing Buttons", "Learning Tips", "Ready To Start", "Ready To Start"}, seen)
        ' Six back clicks from the last slide end on the first and go no further.
        For n As Integer = 1 To 6
            menu.Button1.PerformClick()
            Tick(menu.Timer1)
        Next
        Assert.Equal("Basic Tips", menu.Label1.Text)
        ' One forward click after clamping lands on the second slide, so the index was held at the
        ' first.
        menu.Button2.PerformClick()
        Tick(menu.Timer1)
        Assert.Equal("Finger Position", menu.Label1.Text)
    End Sub

    <Fact>
    Sub SwitchingLanguageBringsBackTheStartScreenWithTheOtherLanguage()
        Dim f = StartTyping(False)
        Program.Form1.TabControl1.SelectedTab = Program.Form1.lession6
        ' Button3 brings back the start screen with the other language chosen.
        Program.Form1.Button3.PerformClick()
        Pump()
        Assert.True(f.Panel1.Visible)
        Assert.True(f.RadioButton2.Checked)
        f.Button1.PerformClick()
        Pump()
        Assert.True(Program.Form4.Visible)
        ' The same from the Hindi menu leads back with English chosen.
        Program.Form4.TabControl1.SelectedTab = Program.Form4.TabPage5
        Program.Form4.Button3.PerformClick()
        Pump()
        Assert.True(f.Panel1.Visible)
        Assert.True(f.RadioButton1.Checked)
    End Sub

    <Fact>
    Sub HelpMenuShowsTheHelpDialog()
        StartTyping(True)
        Program.Form4.HelpToolStripMenuItem.PerformClick()
        Pump()
        Assert.True(Program.Dialog3.Visible)
    End Sub
End Class
