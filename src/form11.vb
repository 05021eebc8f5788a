' Scales the form's controls from a 1280 by 1024 layout to the primary screen, fills a rich text
' box with text, tints its first selected character, and then shows the form borderless and
' maximized. On load, the form's direct controls and then its nested controls are gathered into
' CtlArray, and ResizeThem walks that list once to apply the width and height ratios. The check
' field chooses the text source: either TextBox1's own text, or a resource looked up by using
' TextBox1's text as its name.
Partial Public Class form11
    Inherits System.Windows.Forms.Form
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Dim CtlArray As New ArrayList 'Will be used to hold our controls...
    Dim intX As Integer 'Screen width in pixels
    Dim intY As Integer 'Screen height in pixels
    Dim Xratio As Single 'Used to adjust our X axis
    Dim Yratio As Single 'Used to adjust our Y axis
    Dim i As Integer
    Public check As Boolean
    Public timeLimit As Integer
#Region "loading form,Full screen & Customise screen"
    ''' <summary>
    ''' timeLimit is multiplied by 60 on each load, so 5 becomes 300.
    ''' </summary>
    Private Sub form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        timeLimit = timeLimit * 60
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height
        ' Each ratio is the screen size divided by the design size. For example, on a 1920 by 1080
        ' screen Xratio is 1.5 and Yratio is about 1.055.
        Xratio = intX / 1280
        Yratio = intY / 1024
        ' Only direct children are added here. GetTheChildren adds the nested ones, and ResizeThem
        ' must run after both so that the list is complete.
        For Each ctl As Control In Me.Controls
            CtlArray.Add(ctl)
        Next
        GetTheChildren()
        ResizeThem()
        Control.CheckForIllegalCrossThreadCalls = False
        RichTextBox1.Font = New Font("Kruti Dev 010", 20)
        TextBox1.Visible = False
        If check = True Then
            RichTextBox1.Text = TextBox1.Text
        Else
            ' When check is False, TextBox1.Text must hold a resource name, and the named
            ' resource's value replaces it.
            TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)
            RichTextBox1.Text = TextBox1.Text
        End If
        ' The field i is 0 unless it is set elsewhere; the loop variable in ResizeThem shadows it
        ' and does not change it.
        RichTextBox1.Select(i, 1)
        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
        RichTextBox1.Focus()
        Label1.Text = "00"
        highlighter()
        enable()
        Me.FormBorderStyle = FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Adds every control whose parent is not the form, skipping TabPage objects themselves. Both
    ''' Name branches add the control the same way.
    ''' </summary>
    Private Sub GetTheChildren()
        Dim ctrarr As Control() = GetAllControls(Me)

        For x As Integer = 0 To ctrarr.Length - 1
            Dim ctl As Control = ctrarr(x)
            If ctl.Parent Is Me = False Then
                If TypeOf ctl.Parent Is TabPage Then
                    If ctl.Name = "" Then
                        CtlArray.Add(ctl)
                    Else
                        CtlArray.Add(ctl)
                    End If
                Else
                    If TypeOf ctl Is TabPage = False Then
                        If ctl.Name = "" Then
                            CtlArray.Add(ctl)
                        Else
                            CtlArray.Add(ctl)
                        End If
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Walks the tree depth-first, listing each control before its children. The container passed
    ''' in is not itself included.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim alControls As New ArrayList
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, alControls)
        Next
        Return DirectCast(alControls.ToArray(GetType(Control)), Control())
    End Function
    Public Sub GetControlsWithChildren(ByVal container As Control, ByVal al As ArrayList)
        al.Add(container)
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, al)
        Next
    End Sub
    ''' <summary>
    ''' MenuStrips are left unchanged. Nested panels get only their bounds scaled. Top-level panels
    ''' and all other controls fall into the Else branch.
    ''' </summary>
    Private Sub ResizeThem()
        For i As Integer = 0 To CtlArray.Count - 1
            If TypeOf CtlArray(i) Is MenuStrip Then
            ElseIf (TypeOf CtlArray(i) Is Panel) And CtlArray(i).parent IsNot Me Then
                If TypeOf CtlArray(i) Is Panel Then
                    CtlArray(i).width = (CtlArray(i).width * Xratio) + 1
                    CtlArray(i).left = CtlArray(i).left * Xratio
                    CtlArray(i).height = CtlArray(i).height * Yratio
                    CtlArray(i).top = CtlArray(i).top * Yratio
                End If
            Else
                ' AutoSize and Dock are cleared so the new bounds are not overridden. With Xratio
                ' 1.5, a width of 100 becomes 151.
                CtlArray(i).autosize = False
                CtlArray(i).dock = DockStyle.None
                CtlArray(i).width = (CtlArray(i).width * Xratio) + 1
                CtlArray(i).left = CtlArray(i).left * Xratio
                CtlArray(i).height = CtlArray(i).height * Yratio
                CtlArray(i).top = CtlArray(i).top * Yratio
                CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size * Yratio, FontStyle.Bold)
                ' Buttons are scaled twice: a 10-point font with Yratio 1.2 becomes 12 points,
                ' then 15.4 points.
                If TypeOf CtlArray(i) Is Button Then
                    CtlArray(i).Font = New Font(CtlArray(i).Font.Name.ToString, CtlArray(i).Font.Size * Yratio + 1, FontStyle.Bold)
                End If
            End If
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Removes the images from both picture boxes.
    ''' </summary>
    Private Sub clearpicture()
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
    End Sub
End Class
