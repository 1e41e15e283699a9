''' <summary>
''' Reads the primary screen's pixel size to center forms and test whether a point lies on that
''' screen.
''' </summary>
Module mScreen
    Function Width() As Integer
        Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
    End Function
    Function Height() As Integer
        Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
    End Function
    Sub CenterPosition(ByVal oForm As Form)
        ' A 1920-wide screen and 800-wide form give X = 560.
        oForm.Location = New Point((Width() - oForm.Width) \ 2, (Height() - oForm.Height) \ 2)
    End Sub
    Function InBoundsWithScreen(ByVal X As Integer, ByVal Y As Integer) As Boolean
        Return X >= 0 And Y >= 0 And X < Width() And Y < Height()
    End Function
End Module
