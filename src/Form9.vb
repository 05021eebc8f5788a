Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    Dim CtlArray As New ArrayList
    Dim intX As Integer
    Dim intY As Integer
    Dim Xratio As Single
    Dim Yratio As Single
    Public check As Boolean
    Public ttt As Integer
    Dim TargetDT As DateTime
    Dim back As Boolean
    Dim inc, j, time1 As Integer
    Dim count As Integer = 60
    Dim typedChar() As Char
    Dim wrongchar() As Char
    Dim str As String

    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Dim time As Integer
    Dim alarmTime As Date

    Dim con As Boolean

    ''' <summary>
    ''' Starts the countdown once: alarmTime is set only while con is True, so repeated calls keep
    ''' the first deadline. The returned 0 always carries no information.
    ''' </summary>
    Private Function timeloader()
        If con = True Then
            ' Cleared before the deadline is computed, so later calls leave alarmTime unchanged
            ' until con is set True again.
            con = False
            ' time counts minutes from now; e.g. time = 5 at 10:00:00 gives 10:05:00. Zero makes
            ' the deadline the current moment.
            alarmTime = DateTime.Now.AddMinutes(time)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' The report at "Time up", as Form8's difficulty gives it: each mistyped character once, with
    ''' its misses as a share of how often it stands in the passage.
    ''' </summary>
    Sub difficulty()
        Dim misses As String = New String(wrongchar)
        Dim cd As String = ""
        For Each ch As Char In misses
            If cd.IndexOf(ch) < 0 Then cd = cd & ch
        Next
        If cd <> "" Then
            MsgBox("You have problem in typing with these characters:- " + cd)
        End If
        Dim display As String = "You have typing problem in " + vbNewLine
        For Each ch As Char In cd
            display = display & ch & "=" & CInt(CountCharacter(misses, ch) / CountCharacter(RichTextBox1.Text, ch) * 100) & "% " & vbNewLine
        Next
        MsgBox(display)
    End Sub
    Public Function CountCharacter(ByVal value As String, ByVal ch As Char) As Integer
        Dim cnt As Integer = 0
        For Each c As Char In value
            If c = ch Then cnt = cnt + 1
        Next
        Return cnt
    End Function

End Class
