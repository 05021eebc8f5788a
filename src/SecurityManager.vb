Imports System.Management

Class SecurityManager
    
    ''' <summary>
    ''' Holds the last CPU id read by GetSerial, and each call overwrites it.
    ''' </summary>
    Dim mac As String = ""

    Public Function GetSerial() As Long
        mac = GetCPUId()
        Dim li As Long = 0
        Dim counter As Integer = 1
        For Each c As Char In mac
            If Char.IsDigit(c) Then
                ' Each character doubles the total and adds its weight times twice its 1-based
                ' position: for "12", '1' gives 0+(0+1*2)=2, then '2' gives 2+(2+2*4)=12.
                li = li + (li + Integer.Parse(c) * (counter * 2))
            ElseIf Char.IsLetter(c) Then
                ' Upper-casing gives lowercase a–f the same weights as A–F (201–206); other
                ' letters add nothing but still advance the counter.
                Select Case c.ToString.ToUpper
                    Case "A"
                        li = li + (li + 201 * (counter * 2))
                    Case "B"
                        li = li + (li + 202 * (counter * 2))
                    Case "C"
                        li = li + (li + 203 * (counter * 2))
                    Case "D"
                        li = li + (li + 204 * (counter * 2))
                    Case "E"
                        li = li + (li + 205 * (counter * 2))
                    Case "F"
                        li = li + (li + 206 * (counter * 2))
                End Select
            End If
            counter += 1
        Next
        Return li
    End Function
    Public Function GetCPUId() As String
        Dim instance As String = String.Empty
        Dim cpuClass As System.Management.ManagementClass
        cpuClass = New ManagementClass("Win32_Processor")
        Dim objCol As ManagementObjectCollection = cpuClass.GetInstances
        Dim strInstance As ManagementObject
        For Each strInstance In objCol
            ' Only the first processor's ProcessorId is kept; with no instances the result stays
            ' empty and GetSerial returns 0.
            If instance = String.Empty Then instance = strInstance.Properties("ProcessorId").Value.ToString
        Next
        Return instance
    End Function

End Class
