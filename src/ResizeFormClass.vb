''' <summary>
''' Fits the instruction slide that a form shows in its Panel1 to the panel: each text box of the
''' slide takes WidthPercent and HeightPercent of the panel's client area, so the slide fills the
''' same share of the panel at any screen size. Calling it again gives the same result.
''' </summary>
Public Class ResizeFormClass
    Public Shared Sub SubResize(ByVal F As Form, ByVal WidthPercent As Single, ByVal HeightPercent As Single)
        For Each panel As Control In F.Controls.Find("Panel1", True)
            For Each ctl As Control In panel.Controls
                If TypeOf ctl Is RichTextBox Then
                    ctl.Width = panel.ClientSize.Width * WidthPercent / 100
                    ctl.Height = panel.ClientSize.Height * HeightPercent / 100
                End If
            Next
        Next
    End Sub
End Class
