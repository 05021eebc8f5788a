' Menu form that opens lessons and timed passages inside the MDI parent Form3. Every lesson link
' shares one handler, which puts the link's Name into form6. LinkLabel1 to LinkLabel24 each put
' the Name of a matching ch or hi link, plus the minutes chosen in ComboBox1, into Form11.
' Choosing minutes reveals Button6 and its labels, and starting a passage hides them again through
' hides(). Button6 sends an uploaded .txt file, with the same minutes, to Form9. Form3, Form9,
' Form11, form6 and Dialog3 are used through Visual Basic default instances, so values set here
' stay on those single shared instances.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hidden whenever a lesson, passage or upload opens; no code in this class shows it again, so
    ''' the opened form takes the space.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ch12 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch11 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch10 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch9 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch8 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch7 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch6 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch5 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch4 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch3 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Used only by Button6_Click; its FileName is read again after the dialog returns OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents hi1 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi2 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi3 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi4 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi5 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi6 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi7 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi8 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi9 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi10 As System.Windows.Forms.LinkLabel
    Friend WithEvents hi11 As System.Windows.Forms.LinkLabel
    Friend WithEvents h12 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Its SelectedItem is passed unchanged as timeLimit to Form9 and Form11, and changing its
    ''' selection reveals the upload controls.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' nshift2, ushift2 and bshift2 share the lesson handler, whose Replace call turns each into
    ''' its shift link's Name.
    ''' </summary>
    Friend WithEvents nshift2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ushift2 As System.Windows.Forms.LinkLabel
    Friend WithEvents bshift2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ushift As System.Windows.Forms.LinkLabel
    Friend WithEvents uper_ki_line_11 As System.Windows.Forms.LinkLabel
    Friend WithEvents uper_ki_line_k_8_aksher As System.Windows.Forms.LinkLabel
    Friend WithEvents nshift As System.Windows.Forms.LinkLabel
    Friend WithEvents niche_ki_line_k_11 As System.Windows.Forms.LinkLabel
    Friend WithEvents niche_ki_line_k_8_aksher As System.Windows.Forms.LinkLabel
    Friend WithEvents bshift As System.Windows.Forms.LinkLabel
    Friend WithEvents bich_ki_line_k_11 As System.Windows.Forms.LinkLabel
    Friend WithEvents bich_ki_line_k_8_aksher As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents s10 As System.Windows.Forms.LinkLabel
    Friend WithEvents s9 As System.Windows.Forms.LinkLabel
    Friend WithEvents s8 As System.Windows.Forms.LinkLabel
    Friend WithEvents s7 As System.Windows.Forms.LinkLabel
    Friend WithEvents s6 As System.Windows.Forms.LinkLabel
    Friend WithEvents s5 As System.Windows.Forms.LinkLabel
    Friend WithEvents s4 As System.Windows.Forms.LinkLabel
    Friend WithEvents s3 As System.Windows.Forms.LinkLabel
    Friend WithEvents s2 As System.Windows.Forms.LinkLabel
    Friend WithEvents s1 As System.Windows.Forms.LinkLabel
    Friend WithEvents v5 As System.Windows.Forms.LinkLabel
    Friend WithEvents v4 As System.Windows.Forms.LinkLabel
    Friend WithEvents v3 As System.Windows.Forms.LinkLabel
    Friend WithEvents v2 As System.Windows.Forms.LinkLabel
    Friend WithEvents v1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ch1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button6 is visible only between a ComboBox1 selection and the next passage start, because
    ''' ComboBox1_SelectedIndexChanged shows it and hides() hides it.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Handles clauses below take effect only once InitializeComponent has assigned the
    ''' WithEvents fields, so it must run before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its handle even if disposing the component
        ' container throws.
        Try
            ' components is Nothing when no designer components were registered, and on the
            ' finalizer path (disposing False) managed objects are not touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' LinkLabel13 to LinkLabel24 map to ch links in reverse, LinkLabel n giving ch(25 - n): here
    ''' 25 - 23 = 2, so ch2.
    ''' </summary>
    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        ' Each passage handler follows the same order: hide the tab control, attach Form11 to
        ' Form3, fill its inputs, hide the upload controls, then show it.
        Me.TabControl1.Hide()
        ' Assigning MdiParent before Show opens Form11 inside Form3; Windows Forms throws if Form3
        ' is not an MDI container.
        Form11.MdiParent = Form3
        ' Only the link's Name string is passed, not its text, so renaming a ch link changes what
        ' Form11 receives.
        Form11.TextBox1.Text = ch2.Name
        ' SelectedItem is Nothing when no minutes have been chosen, and that Nothing is what
        ' Form11 gets as timeLimit.
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        ' Called before Form11.Show so the upload controls are already hidden once the passage is
        ' visible.
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch3.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch4.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' Worked case: LinkLabel20 gives 25 - 20 = 5, so ch5.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch5.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch6.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel18_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch7.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch8.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch9.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch10.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch11.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' LinkLabel13 is the lowest number in the ch range: 25 - 13 = 12, ch12.
    ''' </summary>
    Private Sub LinkLabel13_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch12.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' LinkLabel1 to LinkLabel12 map to hi links in reverse, LinkLabel n giving hi(13 - n):
    ''' LinkLabel12 gives hi1.
    ''' </summary>
    Private Sub LinkLabel12_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi1.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel11_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi2.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel10_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi3.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' Worked case: LinkLabel9 gives 13 - 9 = 4, so hi4.
    ''' </summary>
    Private Sub LinkLabel9_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi4.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi5.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi6.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi7.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi8.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi9.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi10.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = hi11.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' LinkLabel1 gives 13 - 1 = 12, but the twelfth control is named h12 rather than hi12, so
    ''' Form11 receives "h12".
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = h12.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' Only files ending in .txt reach readfile1; any other choice brings up an error box and
    ''' leaves every form as it was.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' The dialog is modal with this form as owner; Cancel or closing it returns a result other
        ' than OK, and then nothing happens.
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' GetExtension includes the leading dot, so "notes.txt" yields ".txt", which is what
            ' the comparison expects.
            Dim filetype As String = System.IO.Path.GetExtension(OpenFileDialog1.FileName)

            ' The extension is compared in lower case, so ".TXT" is accepted as well. A file with
            ' no extension yields an empty string and is rejected.
            If filetype.ToLower() = ".txt" Then
                ' The Object returned by readfile1 is ignored here.
                readfile1(OpenFileDialog1.FileName)
            Else
                MsgBox("Please upload .txt file", MsgBoxStyle.Critical)

            End If

        End If

    End Sub
''' <summary>
''' Shows the file's text in a message box, then opens Form9 inside Form3 with that text, the chosen
''' minutes and check set True. The return value is always 0.
''' </summary>
Public Function readfile1(ByVal path As String)
    ' The tab control is hidden before the file is read, so it is already out of sight while the
    ' message box is open.
    Me.TabControl1.Hide()
        ' The True argument lets the reader detect the encoding from a byte order mark.
        Dim read As New System.IO.StreamReader(path, True)
        ' ReadToEnd returns the whole file, and MsgBox blocks until the user dismisses it, so
        ' Form9 appears only afterwards.
        MsgBox(read.ReadToEnd)
        read.Close()
        Form9.MdiParent = Form3
        ' The file is read a second time, separately from the closed reader, and ReadAllText also
        ' honors a byte order mark, so Form9 gets the same text that was shown.
        Form9.TextBox1.Text = System.IO.File.ReadAllText(path)
        ' Form9 receives the same ComboBox1 value as Form11 passages, including Nothing if no
        ' minutes were chosen.
        Form9.timeLimit = Me.ComboBox1.SelectedItem
        ' This class sets check only here, so Form9 can tell an uploaded text from other callers.
        Form9.check = True
        ' Form9's inputs are all assigned before Show, so its load logic can read them.
        Form9.Show()
        Return 0

    End Function
    ''' <summary>
    ''' An exam passage is starting: the exam tab's upload, which the chosen time showed, is hidden
    ''' again until a time is chosen anew.
    ''' </summary>
    Private Sub hides()
        ' These are exactly the three controls ComboBox1_SelectedIndexChanged shows, so the two
        ' methods toggle the upload as a pair.
        Button6.Hide()
        Label7.Hide()
        Label8.Hide()
    End Sub
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Dialog3 opens modeless, so this form stays usable while help is open, and repeated
        ' clicks reuse the one default instance.
        Dialog3.Show()
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form3's controls are shown and RadioButton1 (English) is preselected before this form closes.
        Form3.Panel1.Show()
        Form3.Button1.Show()
        Form3.Label2.Show()
        Form3.RadioButton2.Show()
        Form3.RadioButton1.Show()
        Form3.Label3.Show()
        Form3.RadioButton1.Checked = True
        ' Closing a form that was shown modeless also disposes it, so the next use of the Form4
        ' default instance builds a fresh form with ComboBox1 unselected and the upload hidden.
        Me.Close()
    End Sub
    ''' <summary>
    ''' LinkLabel24 is the top of the ch range: 25 - 24 = 1, ch1.
    ''' </summary>
    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        Me.TabControl1.Hide()
        Form11.MdiParent = Form3
        Form11.TextBox1.Text = ch1.Name
        Form11.timeLimit = Me.ComboBox1.SelectedItem
        hides()
        Form11.Show()
    End Sub
    ''' <summary>
    ''' A lesson link opens form6 on the lesson its Name names; a shift lesson's number label
    ''' (bshift2, nshift2, ushift2) is the same item as its shift link.
    ''' </summary>
    Private Sub lesson_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
            bich_ki_line_k_8_aksher.LinkClicked, bich_ki_line_k_11.LinkClicked, bshift.LinkClicked, _
            bshift2.LinkClicked, niche_ki_line_k_8_aksher.LinkClicked, niche_ki_line_k_11.LinkClicked, _
            nshift.LinkClicked, nshift2.LinkClicked, uper_ki_line_k_8_aksher.LinkClicked, _
            uper_ki_line_11.LinkClicked, ushift.LinkClicked, ushift2.LinkClicked, v1.LinkClicked, _
            v2.LinkClicked, v3.LinkClicked, v4.LinkClicked, v5.LinkClicked, s1.LinkClicked, s2.LinkClicked, _
            s3.LinkClicked, s4.LinkClicked, s5.LinkClicked, s6.LinkClicked, s7.LinkClicked, s8.LinkClicked, _
            s9.LinkClicked, s10.LinkClicked, ch1.LinkClicked, ch2.LinkClicked, ch3.LinkClicked, _
            ch4.LinkClicked, ch5.LinkClicked, ch6.LinkClicked, ch7.LinkClicked, ch8.LinkClicked, _
            ch9.LinkClicked, ch10.LinkClicked, ch11.LinkClicked, ch12.LinkClicked, hi1.LinkClicked, _
            hi2.LinkClicked, hi3.LinkClicked, hi4.LinkClicked, hi5.LinkClicked, hi6.LinkClicked, _
            hi7.LinkClicked, hi8.LinkClicked, hi9.LinkClicked, hi10.LinkClicked, hi11.LinkClicked, _
            h12.LinkClicked
        ' Lesson links, unlike passage links, do not call hides(), so an upload revealed by
        ' ComboBox1 stays visible.
        Me.TabControl1.Hide()
        ' Form3 must be an MDI container for this assignment, as with Form11 and Form9.
        form6.MdiParent = Form3
        ' sender is typed Object, so Name is resolved late bound at run time. The Replace only
        ' changes the shift2 names, for example "bshift2" becomes "bshift". Names such as "v1",
        ' "s10", "ch3" and "hi7" contain no "shift2" and pass through unchanged.
        form6.TextBox1.Text = sender.Name.Replace("shift2", "shift")
        ' form6 gets no time limit; only the lesson Name is set before it is shown.
        form6.Show()
    End Sub
    ''' <summary>
    ''' Choosing the minutes shows the exam tab's upload, as Form1's Exam Mode does.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The event also fires when the index changes from code, and each new choice shows the
        ' controls again even after a passage has hidden them.
        Button6.Show()
        Label7.Show()
        Label8.Show()
    End Sub

End Class
