' A Windows Forms form whose timeloader helper turns the one-shot flag con into an alarm moment
' that falls time minutes after the current clock reading.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Dim CtlArray As New ArrayList
    Dim intX As Integer
    Dim intY As Integer
    Dim Xratio As Single
    Dim Yratio As Single
    Dim inc As Integer
    Dim j, k, l, p As Integer
    Dim typedChar() As Char

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button62 As System.Windows.Forms.Button

    Dim time As Integer
    Dim alarmTime As DateTime
    Dim con As Boolean

    Private Function timeloader()
        If (con = True) Then
            ' Clearing con makes later calls keep the first alarm; for example, time = 5 at 10:00
            ' fixes 10:05 until con is set again.
            con = False
            alarmTime = DateTime.Now.AddMinutes(time)
        End If
        Return 0
    End Function

End Class
