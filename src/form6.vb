' Rescales every control from a 1280x1024 design layout to the primary screen, then shows a text
' in a rich text box and highlights its first character. Load first gathers the form's direct
' children, then their nested descendants, into one list. ResizeThem scales that list before the
' text is loaded. The text comes either from TextBox1 as it stands or from a resource looked up by
' TextBox1's text. The form then becomes borderless and maximized.
Imports System.Resources
Imports System.Threading
Partial Public Class form6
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

    ''' <summary>
    ''' Every control to rescale, filled by Load and GetTheChildren, each control once.
    ''' </summary>
    Dim CtlArray As New ArrayList
    Dim intX As Integer
    Dim intY As Integer
    Dim Xratio As Single
    Dim Yratio As Single
    Dim i As Integer
    ''' <summary>
    ''' When True, TextBox1 already holds the text to show; otherwise its text is a resource key.
    ''' </summary>
    Public check As Boolean

    Private Sub form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        intX = Screen.PrimaryScreen.Bounds.Width
        intY = Screen.PrimaryScreen.Bounds.Height
        ' Example: on a 1920x1080 screen, Xratio is 1.5 and Yratio is about 1.055.
        Xratio = intX / 1280 'default development resolution
        Yratio = intY / 1024
        Dim Ctl As Control
        ' Only direct children go in here; GetTheChildren skips these, so nothing is added twice.
        For Each Ctl In Me.Controls
            CtlArray.Add(Ctl)
        Next

        GetTheChildren()
        ResizeThem()

        Control.CheckForIllegalCrossThreadCalls = False

        RichTextBox1.Font = New Font("Kruti Dev 010", 20)
        TextBox1.Visible = False
        If check = True Then
            RichTextBox1.Text = TextBox1.Text
        Else
            ' The resource found under the key replaces the key in TextBox1.
            TextBox1.Text = My.Resources.ResourceManager.GetObject(TextBox1.Text)
            RichTextBox1.Text = TextBox1.Text
        End If

        ' i is never set here, so it stays 0 and the first character is tinted.
        RichTextBox1.Select(i, 1)
        RichTextBox1.SelectionBackColor = Color.FromArgb(246, 251, 231)
        RichTextBox1.Focus()
        Label1.Text = "00"
        highlighter()
        enable()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' Adds descendants not directly on the form; TabPages themselves are left out unless a TabPage
    ''' is their parent.
    ''' </summary>
    Private Sub GetTheChildren()
        For Each C As Control In GetAllControls(Me)
            If Not C.Parent Is Me Then
                If TypeOf C.Parent Is TabPage Then
                    If C.Name = "" Then
                        CtlArray.Add(C)
                    Else
                        CtlArray.Add(C)
                    End If
                ElseIf Not TypeOf C Is TabPage Then
                    If C.Name = "" Then
                        CtlArray.Add(C)
                    Else
                        CtlArray.Add(C)
                    End If
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Depth-first walk: each control precedes its children, and the container itself is excluded.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()
        Dim LstOfActlControls As New ArrayList
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, LstOfActlControls)
        Next 'ctl
        Return LstOfActlControls.ToArray(GetType(Control))
    End Function
    Public Sub GetControlsWithChildren(ByVal container As Control,
      ByVal al As ArrayList)
        al.Add(container)
        For Each ctl As Control In container.Controls
            GetControlsWithChildren(ctl, al)
        Next 'ctl
    End Sub

    ''' <summary>
    ''' MenuStrips stay as they are. Nested panels only move and resize. Every other control loses
    ''' AutoSize and docking, then scales and gets a bold font sized by Yratio, one point larger on
    ''' buttons.
    ''' </summary>
    Private Sub ResizeThem()
        For CtlNdx As Integer = 0 To CtlArray.Count - 1
            If TypeOf CtlArray(CtlNdx) Is MenuStrip Then
            ElseIf TypeOf CtlArray(CtlNdx) Is Panel And CtlArray(CtlNdx).parent IsNot Me Then
                If TypeOf CtlArray(CtlNdx) Is Panel Then
                    ' Example: width 100 at Xratio 1.5 becomes 151.
                    CtlArray(CtlNdx).width = CtlArray(CtlNdx).width * Xratio + 1
                    CtlArray(CtlNdx).left = CtlArray(CtlNdx).left * Xratio
                    CtlArray(CtlNdx).height = CtlArray(CtlNdx).height * Yratio
                    CtlArray(CtlNdx).top = CtlArray(CtlNdx).top * Yratio
                End If
            Else
                CtlArray(CtlNdx).autosize = False
                CtlArray(CtlNdx).dock = DockStyle.None
                CtlArray(CtlNdx).width = CtlArray(CtlNdx).width * Xratio + 1
                CtlArray(CtlNdx).left = CtlArray(CtlNdx).left * Xratio
                CtlArray(CtlNdx).height = CtlArray(CtlNdx).height * Yratio
                CtlArray(CtlNdx).top = CtlArray(CtlNdx).top * Yratio
                CtlArray(CtlNdx).Font = New Font(CtlArray(CtlNdx).Font.Name.ToString, CtlArray(CtlNdx).Font.Size * Yratio, FontStyle.Bold)
                If TypeOf CtlArray(CtlNdx) Is Button Then
                    CtlArray(CtlNdx).Font = New Font(CtlArray(CtlNdx).Font.Name.ToString, CtlArray(CtlNdx).Font.Size + 1, FontStyle.Bold)
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Drops the images from both picture boxes.
    ''' </summary>
    Private Sub clearpicture()
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
    End Sub
End Class
