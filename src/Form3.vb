Imports System.Management
Imports Microsoft.Win32


''' <summary>
''' Start screen and MDI parent. Controls are scaled from a 1280x1024 layout to the primary screen.
''' </summary>
Public Class Form3
    Private CtlArray As ArrayList = New ArrayList()
    Private intX As Integer
    ' used to store the original form width
    Private intY As Integer
    ' used to store the original form height
    Private Xratio As Single
    ' used to store the ratio of the current window width to the original form width
    Private Yratio As Single
    ' used to store the ratio of the current window height to the original form height

    Private Sub Form3_AutoSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.AutoSizeChanged

    End Sub
    ''' <summary>
    ''' Closing this form ends the whole application, including any open lesson forms.
    ''' </summary>
    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Application.Exit()
    End Sub
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Application.Exit()
    End Sub


    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Ratios compare the primary screen, not the form, to 1280x1024. For example, 1920x1080
        ' gives Xratio 1.5 and Yratio 1.0546875.
        intX = Screen.PrimaryScreen.Bounds.Width
        ' stores original form width
        intY = Screen.PrimaryScreen.Bounds.Height
        ' stores original form height

        Xratio = intX / 1280
        ' finds ratio of current screen resolution to screen resolution at time of design
        Yratio = intY / 1024

        Dim ctl As Control
        ' Top-level controls go in first. GetTheChildren adds the nested ones.
        For Each ctl In Me.Controls

            CtlArray.Add(ctl)
        Next


        ' CtlArray must be complete before ResizeThem runs.
        GetTheChildren()
        ResizeThem()

        ' This runs after scaling, so the MdiClient it adds is never resized.
        Me.IsMdiContainer = True
        RadioButton1.Checked = True


        ' Only the MdiClient survives the cast; the others throw and are skipped. This makes the
        ' MDI area match the form colour.
        For Each ctl In Me.Controls
            Try
                Dim mdi As MdiClient = DirectCast(ctl, MdiClient)
                mdi.BackColor = Me.BackColor

            Catch ex As InvalidCastException
            End Try
        Next

        Me.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Direct children of the form are skipped because Load already added them. TabPages themselves
    ''' are also left out.
    ''' </summary>
    Private Sub GetTheChildren()

        For Each ChildControl As Control In Me.GetAllControls(Me)

            If ChildControl.Parent Is Me Then
            ElseIf TypeOf ChildControl.Parent Is TabPage Then
                If ChildControl.Name = "" Then
                    CtlArray.Add(ChildControl)
                Else
                    CtlArray.Add(ChildControl)
                End If
            ElseIf TypeOf ChildControl Is TabPage = False Then
                If ChildControl.Name = "" Then
                    CtlArray.Add(ChildControl)
                Else
                    CtlArray.Add(ChildControl)
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' Returns every descendant in depth-first order, excluding container itself.
    ''' </summary>
    Public Function GetAllControls(ByVal container As Control) As Control()

        Dim all As New ArrayList

        For Each c As Control In container.Controls
            GetControlsWithChildren(c, all)
        Next

        ' Return the results array.
        Return all.ToArray(GetType(Control))

    End Function
    Public Sub GetControlsWithChildren(ByVal container As Control, _
            ByVal al As ArrayList)

        ' Add the current control to the results array.
        al.Add(container)

        ' Recurse through all the child controls.
        Dim c As Control
        For Each c In container.Controls
            GetControlsWithChildren(c, al)
        Next

    End Sub
    ''' <summary>
    ''' Uses late binding through Object. MenuStrips are not scaled, and nor are Panels nested in
    ''' other controls, although their children are. Example at Xratio 1.5: width 124 becomes 187
    ''' and left 214 becomes 321.
    ''' </summary>
    Private Sub ResizeThem()

        For I As Integer = 0 To CtlArray.Count - 1

            If TypeOf CtlArray(I) Is MenuStrip Then
            ElseIf TypeOf CtlArray(I) Is Panel And CtlArray(I).parent IsNot Me Then
            Else
                CtlArray(I).autosize = False
                CtlArray(I).dock = DockStyle.None

                CtlArray(I).Font = New Font(CtlArray(I).Font.Name.ToString, CtlArray(I).Font.Size * Yratio)
                CtlArray(I).width = (CtlArray(I).width * Xratio) + 1
                CtlArray(I).left = CtlArray(I).left * Xratio
                CtlArray(I).height = CtlArray(I).height * Yratio
                CtlArray(I).top = CtlArray(I).top * Yratio
            End If
            
        Next

    End Sub
 
    Private Sub ShowErrorMessage(ByVal e As Exception)
        MessageBox.Show(e.Message)
    End Sub
    ''' <summary>
    ''' Success disables Start. If the key cannot be opened, it is created with the value set.
    ''' </summary>
    Private Sub readregistry()

        Dim pers As New System.Security.Permissions.RegistryPermission(System.Security.Permissions.RegistryPermissionAccess.AllAccess, "HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Detector")
        Dim result
        Try
            result = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Detector", True).GetValue("Windows_Secured1")
            Button1.Enabled = False
        Catch ex As Exception
            result = Nothing


        End Try



        If result Is Nothing Then
            result = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Detector")
            result.SetValue("Windows_Secured1", "")
        End If

    End Sub

    ''' <summary>
    ''' Hindi opens Form4 and anything else opens Form1, both as MDI children of this form.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Panel1.Hide()
        Button1.Hide()
        RadioButton1.Hide()
        RadioButton2.Hide()
        Label2.Hide()
        Label3.Hide()

        If RadioButton2.Checked = True Then
            Form4.MdiParent = Me
            Form4.Show()
        Else
            Form1.MdiParent = Me
            Form1.Show()
        End If


    End Sub
    ''' <summary>
    ''' Start is enabled only when the stored value equals the key generated from the serial. A
    ''' missing key or value throws and is reported, and Button1 keeps its current state.
    ''' </summary>
    Private Sub counttrial()
        Dim regvalue As Long
        Dim objreg As New SecurityManager()
        regvalue = objreg.GetSerial()

        Using oregkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Detector", RegistryKeyPermissionCheck.ReadWriteSubTree)

            Dim cc As New KeyGenerator
            Dim key As Int64 = cc.GenerateKey(regvalue)
            Try

                If oregkey.GetValue("Windows_Secured1").ToString = key.ToString Then

                    Button1.Enabled = True


                Else

                    Dialog1.Show(Me)
                    Button1.Enabled = False

                End If
            Catch ex As Exception
                ShowErrorMessage(ex)

            End Try
        End Using
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dialog1.Show(Me)
    End Sub


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.ixralin.com")
    End Sub

    Private Sub Form3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub
End Class
