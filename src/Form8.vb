' Form state for a timed countdown: timeloader sets alarmTime to now plus time minutes, but only
' when con is True, and it clears con first so later calls keep that deadline.
Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    Dim CtlArray As New ArrayList
    Dim intX As Integer
    Dim intY As Integer
    Dim Xratio As Single
    Dim Yratio As Single
    Public check As Boolean
    Public timeLimit As Integer
    Dim TargetDT As DateTime
    Dim inc, time1 As Integer
    Dim count As Integer = 60

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

    Dim time As Integer
    Dim alarmTime As DateTime
    Dim con As Boolean
    Private Function timeloader()
        If (con = True) Then
            con = False
            ' For example, time = 5 at 10:00 gives an alarmTime of 10:05.
            alarmTime = DateTime.Now.AddMinutes(time)
        End If

        ' The result is 0 whether or not the deadline was set.
        Return 0
    End Function
End Class
