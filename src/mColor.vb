''' <summary>
''' Compares colours by packed ARGB value and converts Color to and from "#RRGGBB" text; pure red
''' gives "#FF0000", with alpha dropped.
''' </summary>
Module mColor

    Public Function Compare(ByVal Color1 As Color, ByVal Color2 As Color) As Boolean
        Return Color1.ToArgb() = Color2.ToArgb()
    End Function

    'text that ColorTranslator.FromHtml reads back
    Public Function GetHexColor(ByVal oColor As Color) As String
        Return "#" & oColor.R.ToString("X2") & oColor.G.ToString("X2") & oColor.B.ToString("X2")
    End Function

    Public Function AssignToAnotherControl(ByVal oColor As Color) As Color
        ' Rebuilding from the packed value keeps every channel, so Compare still reports the
        ' result equal to oColor.
        Return Color.FromArgb(oColor.ToArgb())
    End Function

    Public Function AssignColor(ByVal sColor As String) As Color
        Return ColorTranslator.FromHtml(sColor)
    End Function

End Module
