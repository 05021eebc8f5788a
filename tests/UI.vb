''' <summary>
''' Drives the program as a user would: through the default form instances the program itself
''' uses, clicks, key presses and timer ticks, with message boxes answered as they open.
''' </summary>
Module UI
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function Program() As ixralin.My.MyProject.MyForms
        Return ixralin.My.MyProject.Forms
    End Function

    ''' <summary>Opens the start screen, as the program's start does.</summary>
    Function Start() As ixralin.Form3
        Reset()
        Dim f As ixralin.Form3 = Program.Form3
        f.Show()
        Pump()
        Return f
    End Function

    Sub Pump()
        For n As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Disposes every form the last test left open, so each test starts anew.</summary>
    Sub Reset()
        For Each field As FieldInfo In GetType(ixralin.My.MyProject.MyForms).GetFields(Hidden)
            If field.Name.StartsWith("m_") AndAlso GetType(Form).IsAssignableFrom(field.FieldType) Then
                Dim f As Form = field.GetValue(Program)
                If f IsNot Nothing Then
                    f.Dispose()
                    field.SetValue(Program, Nothing)
                End If
            End If
        Next
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Pump()
    End Sub

    Function Press(ByVal box As Control, ByVal ch As Char) As KeyPressEventArgs
        Dim e As New KeyPressEventArgs(ch)
        Raise(box, "OnKeyPress", e)
        Return e
    End Function

    Sub Type(ByVal box As Control, ByVal text As String)
        For Each ch As Char In text
            Press(box, ch)
        Next
    End Sub

    Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Private Sub Raise(ByVal target As Object, ByVal name As String, ByVal e As EventArgs)
        target.GetType().GetMethod(name, Hidden, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>Runs the action; each message box it opens is closed, and its text returned.</summary>
    Function Answering(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            texts.Add(f.GetType().GetField("msgbox_text", Hidden).GetValue(f))
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Runs the action; the file dialog it opens is answered with the path and Open.</summary>
    Sub Choosing(ByVal dialog As FileDialog, ByVal path As String, ByVal action As Action)
        ' Mono's dialog opens in the folder it last saw, which may be gone or slow to list: start it
        ' in the file's own folder.
        dialog.InitialDirectory = IO.Path.GetDirectoryName(path)
        Dim chooser As New Timer With {.Interval = 50}
        AddHandler chooser.Tick, Sub()
                                     Dim shown As Form = GetType(CommonDialog).GetField("form", Hidden).GetValue(dialog)
                                     ' Tried on each tick while the dialog stays open: a click made while it
                                     ' is still settling can be missed.
                                     If shown IsNot Nothing AndAlso shown.Visible Then
                                         CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = path
                                         CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
                                     End If
                                 End Sub
        chooser.Start()
        Try
            action()
        Finally
            chooser.Stop()
            chooser.Dispose()
        End Try
    End Sub
End Module
