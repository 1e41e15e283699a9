Module mScreen
    ''' <summary>
    ''' Bounds covers the whole primary monitor, taskbar included; other monitors are ignored.
    ''' </summary>
    Function Width() As Integer
        Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
    End Function
    Function Height() As Integer
        Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
    End Function
End Module
